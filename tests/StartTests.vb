''' <summary>
''' Opens the start form, then for each of four buttons clicks it, checks that its tool form is
''' visible, clicks that form's exit button and checks that the form is hidden again.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub EachButtonOpensItsToolAndEachToolsExitClosesIt()
        Forms.Form1.Show()
        Dim tools = {(Forms.Form1.Button1, CType(Forms.Form2, Form), Forms.Form2.Button9),
                     (Forms.Form1.Button2, Forms.Form11, Forms.Form11.Button3),
                     (Forms.Form1.Button3, Forms.Form13, Forms.Form13.Button9),
                     (Forms.Form1.Button4, Forms.Form20, Forms.Form20.Button4)}
        For Each t In tools
            Click(t.Item1)
            Assert.True(t.Item2.Visible)
            Click(t.Item3)
            Assert.False(t.Item2.Visible)
        Next
        Forms.Form1.Close()
    End Sub
End Class
