Public Class StartTests
    <Fact>
    Public Sub EachButtonOpensItsTool()
        Forms.Form1.Show()
        Click(Forms.Form1.Button2)
        Assert.True(Forms.Form11.Visible)
        Click(Forms.Form1.Button3)
        Assert.True(Forms.Form13.Visible)
        Forms.Form11.Close()
        Forms.Form13.Close()
        Forms.Form1.Close()
    End Sub
End Class
