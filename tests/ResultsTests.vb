''' <summary>Bolted joint results: what Form8_Load computes and draws for the M20 joint of Joint.TypeM20.</summary>
Public Class ResultsTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub

    ' M20 (d2 18,376, shank area 314,16), 8.8 with target stress 640 · 0,9 · 0,75 = 432, As 245.
    Private Const Yield As Double = 640.0 * 245
    Private Const Max As Double = 432.0 * 245
    ' Bolt: shank (lv = 80 − 46) and thread (lc = 40 − lv, area π·d2²/4) in series: Ad2·A0·E / (Ad2·lv + A0·lc).
    Private Shared ReadOnly Ad2 As Double = Math.PI * 18.376 * 18.376 / 4
    Private Shared ReadOnly Kb As Double = Math.Round(Ad2 * 314.16 * 210000 / (Ad2 * 34 + 314.16 * 6))
    ' Plate: E·(π·40²/4 − shank area) / 20; two plates in series.
    Private Shared ReadOnly Kp As Double = Math.Round(210000 * (Math.PI * 40 * 40 / 4 - 314.16) / 20)
    Private Shared ReadOnly Kj As Double = Math.Round(1 / (2 / Kp))
    ' Relaxation with the default class (RadioButton7) and 2 plates: Y1 + Y2 + 2·Y3.
    Private Const Relax7 As Double = 0.003 + 0.0025 + 2 * 0.0015

    ''' <summary>Torque = [F·µ·1,3·d/2 + F·(0,159·P + 0,578·d2·µ)] / 1000, µ 0,12 under the head and in the thread.</summary>
    Private Shared Function Torque(f As Double) As Double
        Return Math.Round((f * 0.12 * 1.3 * 10 + f * (0.159 * 2.5 + 0.578 * 18.376 * 0.12)) / 1000, 2)
    End Function

    ''' <summary>CALCULATE again on Form2 (closing the earlier Form8, so that its Load runs anew); returns Form8.</summary>
    Private Shared Function Results() As Form8
        Forms.Form8.Close()
        Assert.Empty(Calculate())
        Assert.True(Forms.Form8.Visible)
        Return Forms.Form8
    End Function

    Private Shared Sub Verdict(box As TextBox, ok As Boolean)
        Assert.StartsWith(If(ok, "OK:", "NOT OK:"), box.Text)
        Assert.Equal(If(ok, Drawing.Color.LightGreen, Drawing.Color.OrangeRed), box.BackColor)
    End Sub

    <Fact>
    Public Sub CalculateShowsForcesPressuresStiffnessStrategiesVerdictsAndDiagrams()
        TypeM20()
        Dim r = Results()
        ' Preloads: yield Rp·As, max target·As, min max / 1,6, strategy 1 their midpoint.
        Dim min = Max / 1.6, s1 = (Max + min) / 2
        Assert.Equal(Yield, CDbl(r.txtPrecaricoSnervamento.Text))
        Assert.Equal(Max, CDbl(r.txtPrecaricoMaxAmmissibile.Text))
        Assert.Equal(min, CDbl(r.txtPrecaricoMinAmmissibile.Text))
        Assert.Equal(s1, CDbl(r.txtPrecaricoSuggeritoStragegia1.Text))
        ' Forces: axial 20000 + slippage 0 + functional 10000, times 1,6; safety factor = max / that.
        Assert.Equal(30000.0, CDbl(r.txtPrecaricoMinApplicazione.Text))
        Assert.Equal(48000.0, CDbl(r.txtPrecaricoMaxApplicazione.Text))
        Assert.Equal(Max / 48000, CDbl(r.txtFattoreSicurezza.Text), 0.005)
        Verdict(r.TextBox25, True)

        ' Surface pressure = max preload / the smaller area at each face. Head: 392,5 − (380 − 314) = 326,5,
        ' rounded to even 326 (hole π·22²/4 = 380); plate ring π·40²/4 − 380 = 877; tapped hole 80 · 392,5.
        Dim g = r.DataGridView1
        Dim p As Double(,) = {{Math.Round(Max / 326, 2), Math.Round(Max / 877, 2)}, {Math.Round(Max / 877, 2), Math.Round(Max / 31400, 2)}}
        For row = 0 To 1
            Assert.Equal("Plate " & (row + 1), g(0, row).Value)
            Assert.Equal(p(row, 0), CDbl(g(2, row).Value))
            Assert.Equal(p(row, 1), CDbl(g(3, row).Value))
            ' Safety factor = Rm 470 / the larger face pressure.
            Assert.Equal(Math.Round(470 / Math.Max(p(row, 0), p(row, 1)), 2), CDbl(g(4, row).Value))
        Next
        Assert.Null(g(4, 2).Value)
        Verdict(r.TextBox53, True)

        ' Stiffness and thickness.
        Assert.Equal(40.0, CDbl(r.txtSpessoreTotaleGiunto.Text))
        Assert.Equal(Kb, CDbl(r.txtRigidezzaBullone.Text))
        Assert.Equal(Kp, CDbl(r.txtRigidezzaSez1.Text))
        Assert.Equal(Kp, CDbl(r.txtRigidezzaSez2.Text))
        Assert.Equal(0.0, CDbl(r.txtRigidezzaSez3.Text))
        Assert.Equal(Kj, CDbl(r.txtRigidezzaSezioni.Text))

        ' Compression and elongation = strategy 1 preload / stiffness (4 places).
        Dim dlS = Math.Round(s1 / Kj, 4), dlB = Math.Round(s1 / Kb, 4)
        Assert.Equal(dlS, CDbl(r.txtDeltaLSezioni.Text))
        Assert.Equal(dlB, CDbl(r.txtAllungamentoTotaleBullone.Text))
        Assert.Equal(dlB, CDbl(r.txtDeltaLBullone.Text))
        ' Strategy 1: alpha0 = bolt's share of the elongation; torque C1, its preload s1·alpha0, torque C1 / alpha0.
        Dim a0 = Math.Round(dlB / (dlB + dlS), 3)
        Assert.Equal((1 - a0) * 100, CDbl(r.txtFattoreCompensazione.Text), 0.000000001)
        Assert.Equal(Torque(s1), CDbl(r.txtCoppiaSerraggioC1.Text))
        Assert.Equal(Math.Round(s1 * a0, 2), CDbl(r.txtCaricoApplicatoCoppiaC1.Text))
        Dim c0 = Math.Round(Torque(s1) / a0, 2)
        Assert.Equal(c0, CDbl(r.txtCoppiaSerraggioStrategia1.Text))
        ' Strategy 2: alpha1 = dlB / (dlB + relaxation); preload and torque over alpha1. No angles at factor 1,6.
        Assert.Equal(Relax7, CDbl(r.txtRilassamentoBullone.Text), 0.000000001)
        Dim a1 = Math.Round(dlB / (dlB + Relax7), 2)
        Assert.Equal((1 - a1) * 100, CDbl(r.txtFattoreCompensazionePercento.Text), 0.000000001)
        Assert.Equal(Math.Round(s1 / a1, 2), CDbl(r.txtPrecaricoSuggeritoStragegia2.Text))
        Assert.Equal(Math.Round(c0 / a1, 2), CDbl(r.txtCoppiaSerraggioStrategia2.Text))
        Assert.Equal("0", r.txtAngoloApplicareStrategia1.Text)
        Assert.Equal("0", r.txtAngoloApplicareStrategia2.Text)

        ' Yield: max + C·F ≤ Rp·As; separation: (1 − C)·F ≤ min, with C = kb / (kb + kj).
        Dim c = Kb / (Kb + Kj)
        Assert.Equal(Math.Round(c, 3), CDbl(r.TextBox21.Text))
        Assert.True(Max + c * 20000 <= Yield AndAlso (1 - c) * 20000 <= min)
        Verdict(r.TextBox52, True)
        Verdict(r.TextBox54, True)

        ' Diagrams: bars on a 500 px baseline at 359 px for the max preload; scale labels at 25 % steps.
        Assert.Equal({"105840", "79380", "52920", "26460"}, {r.TextBox30.Text, r.TextBox35.Text, r.TextBox34.Text, r.TextBox40.Text})
        Assert.Equal(CInt(359 - min / (Max / 359)), r.RectangleShape1.Height)
        Assert.Equal(CInt(500 - 30000 / (Max / 359)), r.RectangleShape2.Top)
        Assert.Equal(CInt(30000 / (Max / 359)), r.RectangleShape2.Height)
        ' Yield preload at 400 px: max preload bar 400·max/yield + 30; required preload line at + 60.
        Assert.Equal(CInt(400 / Yield * Max + 30), r.RectangleShape10.Width)
        Assert.Equal(CInt(400 / Yield * 30000 + 60), r.LineShape18.X1)
        ' Force–elongation triangle split at 400·alpha0 + 50, top at 280·(1 − alpha0) + 20.
        Assert.Equal(CInt(400 * a0 + 50), r.LineShape22.X2)
        Assert.Equal(CInt(280 * (1 - a0) + 20), r.LineShape30.Y1)
        ' Tapped hole (RadioButton5): a 500 px block under the two 60 px plates (60 px per d: 60·20/20).
        Assert.Equal({150, 500, 90 + 60 + 60}, {r.RectangleShape23.Left, r.RectangleShape23.Width, r.RectangleShape23.Top})

        ' A prevailing torque of 5 N.m is added once to each strategy's torque.
        Forms.Form2.txtCoppiaPrevalicazione.Text = "5"
        r = Results()
        Assert.Equal(c0 + 5, CDbl(r.txtCoppiaSerraggioStrategia1.Text), 6)
        Assert.Equal(Math.Round(c0 / a1 + 5, 2), CDbl(r.txtCoppiaSerraggioStrategia2.Text), 6)
    End Sub

    <Fact>
    Public Sub ExitClosesTheResults()
        TypeM20()
        Dim r = Results()
        Click(r.Button9)
        Assert.False(r.Visible)
        Assert.True(Forms.Form2.Visible)
    End Sub

    <Fact>
    Public Sub ForcesDecideTheSafetyYieldAndSeparationVerdicts()
        Dim f = TypeM20()
        Dim min = Max / 1.6, c = Kb / (Kb + Kj)
        ' 56150 + 10000 = min: factor max / (min·1,6) = 1 exactly, which is NOT OK; separation and yield still OK.
        f.txtValoreForzaAssialeEsterna.Text = "56150"
        Dim r = Results()
        Assert.Equal(1.0, CDbl(r.txtFattoreSicurezza.Text))
        Verdict(r.TextBox25, False)
        Verdict(r.TextBox54, True)
        Verdict(r.TextBox52, True)
        ' The axial force bar grows with the force: 56150 N at max / 359 N per px.
        Assert.Equal(CInt(56150 / (Max / 359)), r.RectangleShape3.Height)
        Assert.Equal(CInt(500 - 56150 / (Max / 359)), r.RectangleShape3.Top)
        ' 100000 N: (1 − C)·F passes the min preload, so the joint separates; yield still OK.
        f.txtValoreForzaAssialeEsterna.Text = "100000"
        Assert.True((1 - c) * 100000 > min AndAlso Max + c * 100000 <= Yield)
        r = Results()
        Assert.Equal(Math.Round(Max / (110000 * 1.6), 2), CDbl(r.txtFattoreSicurezza.Text))
        Verdict(r.TextBox54, False)
        Verdict(r.TextBox52, True)
        ' 250000 N: max + C·F passes the yield preload.
        f.txtValoreForzaAssialeEsterna.Text = "250000"
        Assert.True(Max + c * 250000 > Yield)
        Verdict(Results().TextBox52, False)
    End Sub

    <Fact>
    Public Sub NutCounterpartAndLowRmChangeTheSurfacePressures()
        Dim f = TypeM20()
        ' A nut (RadioButton6) bears on the last plate over the head area less the hole excess: CInt(392,5) − 66 = 326.
        f.RadioButton6.Checked = True
        Dim r = Results()
        Dim face = Math.Round(Max / 326, 2)
        Assert.Equal(face, CDbl(r.DataGridView1(3, 1).Value))
        Assert.Equal(Math.Round(470 / face, 2), CDbl(r.DataGridView1(4, 1).Value))
        Verdict(r.TextBox53, True)
        ' The nut is drawn as wide as the head, 60·30/20 = 90 px, about the axis at 400.
        Assert.Equal({355, 90}, {r.RectangleShape23.Left, r.RectangleShape23.Width})
        ' Rm 300 under the head: 300 / 324,66 < 1, so the sections yield.
        f.DataGridView1.Rows(0).Cells(4).Value = "300"
        r = Results()
        Assert.Equal(Math.Round(300 / face, 2), CDbl(r.DataGridView1(4, 0).Value))
        Verdict(r.TextBox53, False)
        ' Seven sections: the sixth (π·41²/4 − shank 314,16 = 1006) bears on a wider seventh (1649), so the
        ' interface between them, face B of row 6, takes the sixth's area.
        For row = 2 To 5
            f.DataGridView1.Rows(row).SetValues("Plate " & (row + 1), If(row = 5, "41", "40"), "2", "210000", "470", "22")
        Next
        f.DataGridView1.Rows.Add("Plate 7", "50", "2", "210000", "470", "22")
        r = Results()
        Assert.Equal(Math.Round(Max / 1006, 2), CDbl(r.DataGridView1(3, 5).Value))
    End Sub

    <Fact>
    Public Sub EmbeddingClassAndPlateCountSetTheRelaxationOfStrategy2()
        Dim f = TypeM20()
        Dim s1 = (Max + Max / 1.6) / 2, dlB = Math.Round(s1 / Kb, 4)
        ' Relaxation = Y1 + Y2 + n·Y3 (mm) for n = 2 plates, the values Form2's radios name.
        For Each k In {(f.RadioButton8, 0.003 + 0.003 + 2 * 0.002), (f.RadioButton9, 0.003 + 0.003 + 2 * 0.002),
                       (f.RadioButton10, 0.003 + 0.0045 + 2 * 0.0025), (f.RadioButton11, 0.003 + 0.004 + 2 * 0.003),
                       (f.RadioButton12, 0.003 + 0.0065 + 2 * 0.0035)}
            k.Item1.Checked = True
            Dim r = Results()
            Assert.Equal(k.Item2, CDbl(r.txtRilassamentoBullone.Text), 0.000000001)
            Assert.Equal(Math.Round(s1 / Math.Round(dlB / (dlB + k.Item2), 2), 2), CDbl(r.txtPrecaricoSuggeritoStragegia2.Text))
        Next
        ' A third plate counts as a third interface: n = 3.
        f.DataGridView1.Rows(2).SetValues("Plate 3", "40", "20", "210000", "470", "22")
        Assert.Equal(0.003 + 0.0065 + 3 * 0.0035, CDbl(Results().txtRilassamentoBullone.Text), 0.000000001)
        ' A fourth section, 15,5 mm thick, adds its thickness to the clamped length.
        f.DataGridView1.Rows(3).SetValues("Washer", "40", "15,5", "210000", "470", "22")
        Assert.Equal(75.5, CDbl(Results().txtSpessoreTotaleGiunto.Text))
    End Sub

    <Fact>
    Public Sub AngleControlledFactorGivesAnglesAndAFifthOfTheTorques()
        Dim f = TypeM20()
        Pick(f.ListBox1, "Angle-controlled")
        Assert.Equal(1.25, CDbl(f.txtTighteningFactor.Text))
        Dim r = Results()
        Dim min = Max / 1.25, s1 = (Max + min) / 2
        Dim dlS = Math.Round(s1 / Kj, 4), dlB = Math.Round(s1 / Kb, 4)
        Dim a0 = Math.Round(dlB / (dlB + dlS), 3), a1 = Math.Round(dlB / (dlB + Relax7), 2)
        Dim c0 = Math.Round(Torque(s1) / a0, 2)
        ' Torques cut to 20 %; angle = 360° / P per mm of bolt plus joint elongation; strategy 2 angle / alpha1.
        Assert.Equal(c0 * 0.2, CDbl(r.txtCoppiaSerraggioStrategia1.Text), 0.000001)
        Assert.Equal(Math.Round(c0 / a1, 2) * 0.2, CDbl(r.txtCoppiaSerraggioStrategia2.Text), 0.000001)
        Dim angle = Math.Round(360 / 2.5 * (dlB + dlS), 2)
        Assert.Equal(angle, CDbl(r.txtAngoloApplicareStrategia1.Text))
        Assert.Equal(Math.Round(angle / a1, 2), CDbl(r.txtAngoloApplicareStrategia2.Text))
        ' The higher minimum preload shortens the preload bar's top part: 359 − min / (max / 359).
        Assert.Equal(CInt(359 - min / (Max / 359)), r.RectangleShape1.Height)
    End Sub

    <Fact>
    Public Sub NonNumericThicknessShowsTheMessageAndClosesTheResults()
        Dim f = TypeM20()
        f.DataGridView1.Rows(0).Cells(2).Value = "x"
        Assert.Equal({"You've entered invalid characters"}, Calculate())
        Assert.DoesNotContain(System.Windows.Forms.Application.OpenForms.Cast(Of Form)(), Function(w) TypeOf w Is Form8 AndAlso w.Visible)
    End Sub
End Class
