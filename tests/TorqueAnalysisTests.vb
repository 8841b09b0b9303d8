''' <summary>Torque analysis: Form11 with the friction database Form12.</summary>
Public Class TorqueAnalysisTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit makes a new instance of this class for each test, so each test gets the form that the
    ''' constructor shows and Dispose closes.
    ''' </summary>
    Private ReadOnly f As Form11

    Public Sub New()
        f = Forms.Form11
        f.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The friction database is closed before Form11 so that a window opened through Button1
        ' does not outlive the test.
        Forms.Form12.Close()
        f.Close()
    End Sub

    Private Sub PickM20And88()
        ' Entries are matched after Trim, so padded list items still match; if no item matches,
        ' FindIndex gives -1, which clears the selection.
        f.ListBox1.SelectedIndex = f.ListBox1.Items.Cast(Of String)().ToList().FindIndex(Function(s) s.Trim() = "M20")
        f.ListBox2.SelectedIndex = f.ListBox2.Items.Cast(Of String)().ToList().FindIndex(Function(s) s.Trim() = "8.8")
    End Sub

    <Fact>
    Public Sub CalculateGivesYieldForcePreloadAndTorqueOfAnM20()
        ' After Show, the bolt list holds 17 entries and the class list 9.
        Assert.Equal(17, f.ListBox1.Items.Count)
        Assert.Equal(9, f.ListBox2.Items.Count)
        PickM20And88()
        Assert.Equal("M20", f.txtDescrizioneSceltaBullone.Text)
        ' Picking M20 and 8.8 fills the stress area and the yield strength (8 x 8 x 10 = 640)
        ' without a click.
        Assert.Equal(245.0, CDbl(f.txtAreaResistente.Text))
        Assert.Equal(640.0, CDbl(f.txtLimiteSnervamento.Text))
        f.txtCoefficienteAttritoSottoTesta.Text = "0,12"
        f.txtCoefficienteAttritoFiletto.Text = "0,12"

        Assert.Empty(Messages(Sub() Click(f.Button2)))

        ' Yield preload is area x yield, 245 x 640 = 156800; the admissible maximum is 0,675 of
        ' it, 105840.
        Assert.Equal(156800.0, CDbl(f.txtPrecaricoSnervamento.Text))
        Assert.Equal(105840.0, CDbl(f.txtPrecaricoMaxAmmissibile.Text))
        ' Head term F x 0,12 x 1,3 x 10 plus thread term F x (0,159 x 2,5 + 0,578 x 18,376 x
        ' 0,12), divided by 1000, gives 342,08.
        Dim torque = (105840 * 0.12 * 1.3 * 10 + 105840 * (0.159 * 2.5 + 0.578 * 18.376 * 0.12)) / 1000
        Assert.Equal(Math.Round(torque, 2), CDbl(f.txtCoppiaSerraggioSuggerita.Text))
    End Sub

    <Fact>
    Public Sub FrictionDatabaseSendsTheChosenCoefficientsBack()
        Click(f.Button1)
        Dim db = Forms.Form12
        Assert.True(db.Visible)
        ' The mean (0,14 + 0,10) / 2 is compared to six places because the averaged double need
        ' not be exactly 0,12.
        db.ListBox1.SelectedIndex = 2 ' steel / steel, lightly oiled: 0,14 - 0,10
        Assert.Equal(0.14, CDbl(db.txtCoefficienteAttritoTestaMax.Text))
        Assert.Equal(0.12, CDbl(db.txtCoefficienteAttritoTestaMedio.Text), 6)
        Assert.Equal(0.1, CDbl(db.txtCoefficienteAttritoTestaMin.Text))
        ' RadioButton3 takes the minimum under the head and RadioButton4 the maximum in the
        ' threads, as the check after the next pair shows.
        db.RadioButton3.Checked = True
        db.ListBox2.SelectedIndex = 0 ' steel / steel, bright, dry: 0,18 - 0,12
        db.RadioButton4.Checked = True
        ' Another pair keeps the checked option: its minimum under the head, its maximum in the threads.
        db.ListBox1.SelectedIndex = 3 ' phosphated and oiled: 0,16 - 0,12
        db.ListBox2.SelectedIndex = 4 ' zinc-plated, dry: 0,20 - 0,12
        Assert.Equal({"0,12", "0,2"}, {db.txtCoefficienteAttritoSottoTesta.Text, db.txtCoefficienteAttritoFiletto.Text})
        ' With the first pairs back, Button1 copies 0,1 and 0,18 into Form11 and hides the
        ' database.
        db.ListBox1.SelectedIndex = 2
        db.ListBox2.SelectedIndex = 0
        Click(db.Button1)
        Assert.False(db.Visible)
        Assert.Equal("0,1", f.txtCoefficienteAttritoSottoTesta.Text)
        Assert.Equal("0,18", f.txtCoefficienteAttritoFiletto.Text)
    End Sub

    <Fact>
    Public Sub WrongInputGivesTheCodesMessages()
        ' Only the first failing check reports, so each step corrects one input to reach the next
        ' message.
        Assert.Equal({"inserire il diametro del bullone"}, Messages(Sub() Click(f.Button2)))
        PickM20And88()
        Assert.Equal({"inserire il coefficiente di attrito nella filettatura"}, Messages(Sub() Click(f.Button2)))
        f.txtCoefficienteAttritoFiletto.Text = "0,12"
        Assert.Equal({"inserire il coefficiente di attrito sotto testa"}, Messages(Sub() Click(f.Button2)))
        f.txtCoefficienteAttritoSottoTesta.Text = "1,5"
        Assert.Equal({"Insert a proper coefficient of friction under the head value"}, Messages(Sub() Click(f.Button2)))
        f.txtCoefficienteAttritoSottoTesta.Text = "0,12"
        f.txtCoefficienteAttritoFiletto.Text = "0"
        Assert.Equal({"Insert a proper coefficient of friction in the threads value"}, Messages(Sub() Click(f.Button2)))
        f.txtCoefficienteAttritoFiletto.Text = "0,12"
        f.txtCoefficienteSicurezza.Text = "1,2"
        Assert.Equal({"Insert a proper safety factor value"}, Messages(Sub() Click(f.Button2)))
        f.txtCoefficienteSicurezza.Text = ""
        Assert.Equal({"inserire il coefficiente di sicurezza"}, Messages(Sub() Click(f.Button2)))
        ' Setting a point in the text already raises the message, before any click.
        Assert.Equal({"Usare virgola come separatore decimali"}, Messages(Sub() f.txtCoefficienteSicurezza.Text = "0.75"))
        f.txtCoefficienteSicurezza.Text = "abc"
        Assert.Equal({"Hai inserito caratteri non validi"}, Messages(Sub() Click(f.Button2)))
        Assert.Equal("", f.txtPrecaricoMaxAmmissibile.Text)
    End Sub
End Class
