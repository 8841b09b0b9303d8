''' <summary>Bolted joint analysis: Form2's inputs and its windows, CALCULATE and the Lite check.</summary>
Public Class BoltedJointTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub

    <Fact>
    Public Sub CalculateOpensTheResultsOfAnM20()
        Dim f = TypeM20()
        Assert.Equal("20", f.txtDiametroBullone.Text)
        Assert.Empty(Calculate())
        Assert.True(Forms.Form8.Visible)
    End Sub
End Class
