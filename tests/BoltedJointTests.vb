''' <summary>Bolted joint analysis: Form2's inputs and its windows, CALCULATE's checks and the Lite check.</summary>
Public Class BoltedJointTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of this class for each test and disposes it afterwards, so
    ''' CloseAll runs after every test here.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub

    <Fact>
    Public Sub Form2OpensWithTheTighteningMethodsAndTheSectionGrid()
        Dim f = Forms.Form2
        f.Show()
        ' Ten tightening methods are listed, and the grid starts with five named section rows,
        ' read back from column 0.
        Assert.Equal(10, f.ListBox1.Items.Count)
        Assert.Equal({"Section 1", "Section 2", "Section 3", "Section 4", "Section 5"},
                     Enumerable.Range(0, 5).Select(Function(r) CStr(f.DataGridView1.Rows(r).Cells(0).Value)))
        Pick(f.ListBox1, "Angle-controlled")
        ' Picking a method fills in its tightening factor: 1,25 for the angle-controlled one.
        Assert.Equal("1,25", f.txtTighteningFactor.Text)
        ' The table's ',' decimals hold where the culture's separator is '.'.
        Dim culture = Threading.Thread.CurrentThread.CurrentCulture
        ' Under en-US, CDbl reads ',' as a group separator, so a box holding "1,6" would give 16;
        ' the assert passes only if the box's text reads as 1.6 in that culture.
        Threading.Thread.CurrentThread.CurrentCulture = Globalization.CultureInfo.GetCultureInfo("en-US")
        Try
            Pick(f.ListBox1, "Torque wrench or precision nut runner")
            Assert.Equal(1.6, CDbl(f.txtTighteningFactor.Text))
        Finally
            ' Finally puts the culture back even when the assert fails, because the other tests
            ' compare texts written with ',' decimals.
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try
    End Sub

    <Fact>
    Public Sub SelectionWindowsFillForm2AndCalculateOpensTheResults()
        Dim f = TypeM20()
        ' These are the M20 coarse values: pitch 2,5, stress area 245 mm², and shank area π·10² =
        ' 314,16 mm² for the 20 mm diameter.
        Assert.Equal({"20", "2,5", "245", "18,376", "16,933", "314,16"},
                     {f.txtDiametroBullone.Text, f.txtPassoFiletto.Text, f.txtAreaResistente.Text, f.txtDiametroPrimitivo.Text, f.txtDiametroNocciolo.Text, f.AreaGambo.Text})
        ' Target stress = Rp x 0,9 x safety factor 0,75 = 640 x 0,9 x 0,75.
        Assert.Equal({"8.8", "800", "640", "432"}, {f.txtClasseResistenza.Text, f.txtLimiteRottura.Text, f.txtLimiteSnervamento.Text, f.txtStressAmmissibile.Text})
        Assert.Equal({"0,12", "0,12", "1,6"}, {f.txtCoefficienteAttritoSottoTesta.Text, f.txtCoefficienteAttritoFiletto.Text, f.txtTighteningFactor.Text})
        ' Calculate gives back the messages it showed; an empty list means every input passed and
        ' Form8 opens with the results.
        Assert.Empty(Calculate())
        Assert.True(Forms.Form8.Visible)
        ' Button9 closes the results window again, leaving it hidden.
        Click(Forms.Form8.Button9)
        Assert.False(Forms.Form8.Visible)
    End Sub

    <Fact>
    Public Sub AnsiListGivesTheInchBoltInMillimetres()
        Dim f = Forms.Form2
        f.Show()
        Click(f.Button5)
        ' With RadioButton2 checked, Form3's list offers the UNC size picked below.
        Forms.Form3.RadioButton2.Checked = True
        Pick(Forms.Form3.ListBox1, "1/4-20UNC")
        Click(Forms.Form3.Button1)
        ' 1/4 in is 6,35 mm, and 20 threads per inch give a pitch of 25,4 / 20 = 1,27 mm; the
        ' stress area comes back as 20,53 mm².
        Assert.Equal({"6,35", "1,27", "20,53"}, {f.txtDiametroBullone.Text, f.txtPassoFiletto.Text, f.txtAreaResistente.Text})
    End Sub

    <Fact>
    Public Sub HeadTypeAndDiameterGiveTheOuterDiameterAndHeadArea()
        Dim f = Forms.Form2
        f.Show()
        ' Ring between k x d and d, pi taken as 3,14: d = 20, k = 1,5 gives 15^2 x 3,14 - 10^2 x 3,14.
        f.txtDiametroBullone.Text = "20"
        Assert.Equal(30.0, CDbl(f.txtDiametroEsterno.Text))
        ' 15² × 3,14 = 706,5 and 10² × 3,14 = 314, so the area is 392,5, checked to six decimals.
        Assert.Equal(392.5, CDbl(f.txtAreaContattoSottoTesta.Text), 6)
        f.RadioButton3.Checked = True
        ' RadioButton3 gives 37,4 mm for d = 20, a factor of 1,87, and its area subtracts the same
        ' inner 10² × 3,14 = 314.
        Assert.Equal(37.4, CDbl(f.txtDiametroEsterno.Text), 6)
        Assert.Equal(18.7 * 18.7 * 3.14 - 314, CDbl(f.txtAreaContattoSottoTesta.Text), 6)
        f.RadioButton2.Checked = True
        ' RadioButton2 gives the same 1,5 × d as the hexagon for this diameter.
        Assert.Equal(30.0, CDbl(f.txtDiametroEsterno.Text))
        ' A 1/2" bolt, 12,7 mm: 19,05 and 9,525^2 x 3,14 - 6,35^2 x 3,14, on typing it and on picking the hexagon head again.
        Dim hexagon = Sub()
                          Assert.Equal(19.05, CDbl(f.txtDiametroEsterno.Text), 6)
                          ' 9,525² × 3,14 ≈ 284,88 minus 6,35² × 3,14 ≈ 126,61 gives about 158,27,
                          ' hence the two-decimal tolerance.
                          Assert.Equal(158.27, CDbl(f.txtAreaContattoSottoTesta.Text), 2)
                      End Sub
        f.txtDiametroBullone.Text = "12,7"
        hexagon()
        f.RadioButton3.Checked = True
        ' Switching to RadioButton3 and back checks that picking the hexagon recomputes from the
        ' typed diameter instead of keeping the last head's values.
        f.RadioButton1.Checked = True
        hexagon()
        f.txtDiametroBullone.Text = ""
        Assert.Equal({"0", "0"}, {f.txtDiametroEsterno.Text, f.txtAreaContattoSottoTesta.Text})
        ' Each head type takes an empty diameter as 0, as the hexagon does.
        For Each head In {f.RadioButton2, f.RadioButton3}
            head.Checked = True
            Assert.Equal({"0", "0"}, {f.txtDiametroEsterno.Text, f.txtAreaContattoSottoTesta.Text})
        Next
    End Sub

    <Fact>
    Public Sub ClampForceAgainstSlippage()
        Dim f = Forms.Form2
        f.Show()
        ' Transverse force / friction between the surfaces / contact surfaces.
        f.txtValoreForzaTrasversaleApplicata.Text = "12000"
        f.txtCoeffienteAttritoTraSuperfici.Text = "0,2"
        f.txtNumeroSuperficiContatto.Text = "2"
        Click(f.Button4)
        ' 12000 / (0,2 × 2) = 30000 N.
        Assert.Equal(30000.0, CDbl(f.txtValorePrecaricoEvitareSlittamento.Text))
        f.txtNumeroSuperficiContatto.Text = "two"
        Assert.Equal({"You've entered invalid characters"}, Messages(Sub() Click(f.Button4)))
        ' The ',' check fires as the text changes, before any button is clicked.
        Assert.Equal({"Use , as decimal separator"}, Messages(Sub() f.txtCoeffienteAttritoTraSuperfici.Text = "0.2"))
    End Sub

    <Fact>
    Public Sub LiteVersionOnlyCalculatesAnM20()
        Dim f = TypeM20()
        f.txtDiametroBullone.Text = "12"
        ' A 12 mm diameter is refused with this message, and the results window stays closed.
        Assert.Equal({"You are using the Lite version. Please select an M20 bolt or activate the PRO License."}, Calculate())
        Assert.False(Forms.Form8.Visible)
    End Sub

    <Fact>
    Public Sub CalculateChecksItsInputs()
        Dim f = TypeM20()
        Dim expect =
            Sub(box As TextBox, text As String, message As String)
                ' Each case changes one box of the valid M20 input and then puts it back, so only
                ' that box's check can fire and the next case starts from valid input again.
                Dim kept = box.Text
                box.Text = text
                Assert.Equal({message}, Calculate())
                box.Text = kept
            End Sub
        expect(f.txtDiametroBullone, "0", "Insert the bolt diameter")
        expect(f.txtClasseResistenza, "", "insert the bolt property class")
        expect(f.txtLunghezzaFilettatura, "", "Insert the bolt thread length")
        expect(f.txtCoppiaPrevalicazione, "", "Insert the prevailing torque (digit 0 if not present)")
        ' A modulus of 1000000 is refused as out of range, as are 1,2 and 0 for the two friction
        ' coefficients and -1 for the two forces.
        expect(f.txtModuloElasticita, "1000000", "Insert a proper bolt modulus of elasticity value")
        expect(f.txtLunghezzaBullone, "0", "Insert a proper bolt length value")
        expect(f.txtCoefficienteAttritoSottoTesta, "1,2", "Insert a proper coefficient of friction under the head value")
        expect(f.txtCoefficienteAttritoFiletto, "0", "Insert a proper coefficient of friction in the threads value")
        expect(f.txtValoreForzaAssialeEsterna, "-1", "Insert a proper external force value")
        expect(f.TextBox14, "-1", "Insert a proper lower limit of the dynamic force value")
        ' Non-numeric text in a box whose range checks would otherwise pass gives the
        ' invalid-characters message instead.
        expect(f.txtLunghezzaBullone, "eighty", "You've entered invalid characters")
        Assert.False(Forms.Form8.Visible)
    End Sub

    <Fact>
    Public Sub PropertyClassWindowChecksTheSafetyFactor()
        Dim f = Forms.Form2
        f.Show()
        Click(f.Button2)
        Dim w = Forms.Form4
        Pick(w.ListBox1, "10.9")
        ' A safety factor of 1,2 is refused, while 1 is accepted below.
        w.txtCoefficienteSicurezza.Text = "1,2"
        Assert.Equal({"Insert a proper safety factor value"}, Messages(Sub() Click(w.Button1)))
        Assert.Equal({"Use , as decimal separator"}, Messages(Sub() w.txtCoefficienteSicurezza.Text = "0.5"))
        w.txtCoefficienteSicurezza.Text = "half"
        Assert.Equal({"You've entered invalid characters"}, Messages(Sub() Click(w.Button1)))
        ' The refused attempts leave Form2's class box empty; it is filled only when Button1
        ' accepts the input.
        Assert.Equal("", f.txtClasseResistenza.Text)
        w.txtCoefficienteSicurezza.Text = "1"
        Click(w.Button1)
        ' 10.9 gives Rm 1000 and Rp 900; the target stress is 900 × 0,9 × 1 = 810.
        Assert.Equal({"10.9", "1000", "900", "810"}, {f.txtClasseResistenza.Text, f.txtLimiteRottura.Text, f.txtLimiteSnervamento.Text, f.txtStressAmmissibile.Text})
    End Sub

    <Fact>
    Public Sub HelpButtonsShowTheirTextsAndTheOtherWindowsOpen()
        Dim f = Forms.Form2
        f.Show()
        For Each help In {f.Button31, f.Button32, f.Button33, f.Button34, f.Button35}
            Dim shown = Messages(Sub() Click(help))
            Assert.Single(shown)
            ' Each help button shows exactly one message, longer than 60 characters.
            Assert.True(shown(0).Length > 60)
        Next
        ' Casting the first form to Form makes the array's tuples (Button, Form), so the other
        ' forms fit in it.
        Dim windows = {(f.Button7, CType(Forms.Form5, Form)), (f.Button1, Forms.Form9), (f.Button8, Forms.Form10),
                       (f.Button10, Forms.Form16), (f.Button11, Forms.Form24), (f.Button25, Forms.Form26)}
        For Each w In windows
            Click(w.Item1)
            Assert.True(w.Item2.Visible)
        Next
    End Sub
End Class
