''' <summary>Ideal bolt calculator: Form13 with the clamp-force window Form14.</summary>
Public Class IdealBoltTests
    Implements IDisposable

    ''' <summary>
    ''' The Form13 instance that every test drives. xUnit builds a new test class for each test, so
    ''' the constructor shows the form before each test and Dispose closes it afterwards.
    ''' </summary>
    Private ReadOnly f As Form13

    Public Sub New()
        f = Forms.Form13
        f.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Form14 is closed as well as Form13 because a test can leave it visible, as the
        ' rejected-entry test does.
        Forms.Form14.Close()
        f.Close()
    End Sub

    Private Function Sizes() As String()
        ' Trimmed result boxes in a fixed order, so each test can compare all three sizes in one
        ' array assertion.
        Return {f.txtBulloneSuggeritoPerClasse8.Text.Trim(), f.txtBulloneSuggeritoPerClasse10.Text.Trim(), f.txtBulloneSuggeritoPerClasse12.Text.Trim()}
    End Function

    <Fact>
    Public Sub ClampForceWindowHandsItsResultBack()
        ' Button1 opens Form14. Its Button1 must write the clamp force back into Form13 and hide
        ' the window. The expected 30000 equals 12000 / (0,2 · 2).
        Click(f.Button1)
        Dim w = Forms.Form14
        Assert.True(w.Visible)
        w.txtValoreForzaTrasversaleApplicata.Text = "12000"
        w.txtCoeffienteAttritoTraSuperfici.Text = "0,2"
        w.txtNumeroSuperficiContatto.Text = "2"
        Click(w.Button1)
        Assert.Equal(30000.0, CDbl(f.txtValorePrecaricoAntiSlittamento.Text))
        Assert.False(w.Visible)
    End Sub

    <Fact>
    Public Sub ClampForceWindowRejectsInvalidCharacters()
        Click(f.Button1)
        Dim w = Forms.Form14
        w.txtValoreForzaTrasversaleApplicata.Text = "x"
        w.txtCoeffienteAttritoTraSuperfici.Text = "0,2"
        w.txtNumeroSuperficiContatto.Text = "2"
        ' A rejected entry shows exactly one message, and the window stays visible with no value
        ' handed back.
        Assert.Equal({"You've entered invalid characters"}, Messages(Sub() Click(w.Button1)))
        Assert.True(w.Visible)
        ' The dot message comes from the text change alone, before any click.
        Assert.Equal({"Use , as decimal separator"}, Messages(Sub() w.txtCoeffienteAttritoTraSuperfici.Text = "0.2"))
    End Sub

    <Fact>
    Public Sub CalculateGivesTheSmallestSizePerClassPassingOverStarredRows()
        f.txtValoreForzaAssialeEsterna.Text = "10000"
        ' The first calculation must run without a message. Its sizes also depend on the starting
        ' values of the two other load boxes.
        Assert.Empty(Messages(Sub() Click(f.Button2)))
        Assert.Equal({"M8", "M6", "M5"}, Sizes())
        ' 15682 N needs 36,30 mm2 in 8.8: M8's 36,6 mm2 is enough.
        f.txtValoreForzaAssialeEsterna.Text = "15682"
        Click(f.Button2)
        Assert.Equal("M8", Sizes()(0))
        ' The loads keep their decimals: 15809,97 N needs 36,60 mm2 (rounded), which M8 does not exceed.
        f.txtValoreForzaAssialeEsterna.Text = "15807,99"
        f.txtPrecaricoPerMotiviFunzionali.Text = "0,99"
        f.txtValorePrecaricoAntiSlittamento.Text = "0,99"
        Click(f.Button2)
        Assert.Equal("M10", Sizes()(0))
        ' 100000 N: 10.9 needs over 164,6 mm2, which M18 (192, marked '*') has; M20 follows.
        f.txtValoreForzaAssialeEsterna.Text = "60000"
        ' 60000 + 30000 + 10000 = 100000 N, the total the comment above works from.
        f.txtPrecaricoPerMotiviFunzionali.Text = "30000"
        f.txtValorePrecaricoAntiSlittamento.Text = "10000"
        Click(f.Button2)
        Assert.Equal({"M20", "M20", "M16"}, Sizes())
        ' 1000000 N needs more than M36's 817 mm2 in every class: no size, not the last one.
        f.txtValoreForzaAssialeEsterna.Text = "960000"
        Click(f.Button2)
        Assert.Equal({"", "", ""}, Sizes())
    End Sub

    <Fact>
    Public Sub WrongInputGivesTheCodesMessages()
        ' Each negative box gets its own message. The earlier box is reset to 0 first, so exactly
        ' one message is shown each time.
        f.txtValoreForzaAssialeEsterna.Text = "-1"
        Assert.Equal({"Insert a proper external force value"}, Messages(Sub() Click(f.Button2)))
        f.txtValoreForzaAssialeEsterna.Text = "0"
        f.txtPrecaricoPerMotiviFunzionali.Text = "-1"
        Assert.Equal({"Insert a proper preload required for functional reasons value"}, Messages(Sub() Click(f.Button2)))
        f.txtPrecaricoPerMotiviFunzionali.Text = "0"
        f.txtValorePrecaricoAntiSlittamento.Text = "-1"
        Assert.Equal({"Insert a proper clamp force required to prevent slippage value"}, Messages(Sub() Click(f.Button2)))
        Assert.Equal({"Use , as decimal separator"}, Messages(Sub() f.txtValorePrecaricoAntiSlittamento.Text = "1.5"))
        f.txtValorePrecaricoAntiSlittamento.Text = "abc"
        Assert.Equal({"You've entered invalid characters"}, Messages(Sub() Click(f.Button2)))
        ' Failed input leaves the result boxes unfilled.
        Assert.Equal("", f.txtBulloneSuggeritoPerClasse8.Text)

        ' Without the size table the calculation says why it stopped.
        f.txtValorePrecaricoAntiSlittamento.Text = "0"
        ' The calculation is expected to find Iso-724.txt through the current directory, so it is
        ' moved to the temp folder. The Finally restores it so later tests still find the table.
        Dim folder = Environment.CurrentDirectory
        Environment.CurrentDirectory = IO.Path.GetTempPath()
        Try
            Assert.Contains("Iso-724.txt", Assert.Single(Messages(Sub() Click(f.Button2))))
        Finally
            Environment.CurrentDirectory = folder
        End Try
    End Sub
End Class
