' Computes and displays a bolted-joint check from the values in Form2's text boxes, radio buttons
' and layer grid, all inside one Load handler with a single error trap. The steps run in a fixed
' order: copy the inputs, derive the preload limits and the safety factor, build the bolt and
' per-layer stiffness, fill a per-layer stress and safety-factor grid, derive elongations,
' tightening torques and angles, and then position and size the line and rectangle shapes of three
' diagrams. Many later steps read back the text written by earlier ones, so reordering them
' changes the results. The handler also sets class-level values such as Crigidezza, Fa, Fmean, Kt
' and Pyeldx. Any run-time failure shows a message and closes the form.
Partial Public Class Form8
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once when the form loads. Its inputs come from the default Form2 instance, so Form2
    ''' must already hold its entries and grid rows before this form is shown.
    ''' </summary>
    Private Sub Form8_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any run-time error from here on skips the rest of the method, shows a message and closes
        ' the form.
        On Error GoTo Err


        ' The inputs are copied into this form's own text boxes, and the formulas below read these
        ' local copies. CDbl parses with the current culture, and text it cannot parse raises
        ' error 13, which lands in the handler.
        txtDiametroBullone.Text = Form2.txtDiametroBullone.Text
        txtPassoFiletto.Text = Form2.txtPassoFiletto.Text
        txtDiametroPrimitivo.Text = Form2.txtDiametroPrimitivo.Text
        txtDiametroNocciolo.Text = Form2.txtDiametroNocciolo.Text
        txtAreaResistente.Text = Form2.txtAreaResistente.Text
        txtClasseResistenza.Text = Form2.txtClasseResistenza.Text
        txtLimiteRottura.Text = Form2.txtLimiteRottura.Text
        txtLimiteSnervamento.Text = Form2.txtLimiteSnervamento.Text
        txtStressAmmissibile.Text = Form2.txtStressAmmissibile.Text
        txtModuloElasticita.Text = Form2.txtModuloElasticita.Text
        txtTighteningFactor.Text = Form2.txtTighteningFactor.Text
        txtCoefficienteAttritoSottoTesta.Text = Form2.txtCoefficienteAttritoSottoTesta.Text
        txtCoefficienteAttritoFiletto.Text = Form2.txtCoefficienteAttritoFiletto.Text

        ' Yield preload is yield stress times stress area. The upper admissible preload is
        ' allowable stress times stress area, and the lower is that divided by the tightening
        ' factor. The suggested preload is their unrounded mean. Example: 600 on 84.3 gives 50580;
        ' with a factor of 1.6 the lower bound is 31612.5 and the suggestion is 41096.25.
        txtPrecaricoSnervamento.Text = Math.Round(CDbl(txtLimiteSnervamento.Text) * CDbl(txtAreaResistente.Text), 2)
        txtPrecaricoMaxAmmissibile.Text = Math.Round(CDbl(txtStressAmmissibile.Text) * CDbl(txtAreaResistente.Text), 2)
        txtPrecaricoMinAmmissibile.Text = Math.Round(CDbl(txtPrecaricoMaxAmmissibile.Text) / CDbl(txtTighteningFactor.Text), 2)
        txtPrecaricoSuggeritoStragegia1.Text = (CDbl(txtPrecaricoMaxAmmissibile.Text) + CDbl(txtPrecaricoMinAmmissibile.Text)) / 2

        ' These are the load inputs. TextBox17 takes Form2.TextBox14, which is later paired with
        ' the external axial force to form the alternating and mean forces.
        txtValorePrecaricoAntiSlittamento.Text = Form2.txtValorePrecaricoEvitareSlittamento.Text
        txtValoreForzaTaglioEsterna.Text = Form2.txtValoreForzaTrasversaleApplicata.Text
        TextBox17.Text = Form2.TextBox14.Text
        txtValoreForzaAssialeEsterna.Text = Form2.txtValoreForzaAssialeEsterna.Text
        txtPrecaricoPerMotiviFunzionali.Text = Form2.txtPrecaricoPerMotiviFunzionali.Text

        ' The bolt-side limits repeat the admissible-preload formulas on the same inputs, so the
        ' two pairs hold equal values.
        txtPrecaricoMaxBullone.Text = Math.Round(CDbl(txtStressAmmissibile.Text) * CDbl(txtAreaResistente.Text), 2)
        txtPrecaricoMinBullone.Text = Math.Round(CDbl(txtPrecaricoMaxAmmissibile.Text) / CDbl(txtTighteningFactor.Text), 2)

        ' The minimum preload the application needs is the sum of the external axial force, the
        ' anti-slip preload and the functional preload. The maximum it may see is that sum times
        ' the tightening factor, and the safety factor divides the bolt's upper preload by it.
        ' Example: 10000 + 15000 + 0 = 25000, times 1.6 gives 40000, and 50580 / 40000 rounds to
        ' 1.26.
        txtPrecaricoMinApplicazione.Text = Math.Round(CDbl(txtValoreForzaAssialeEsterna.Text) + CDbl(txtValorePrecaricoAntiSlittamento.Text) + CDbl(txtPrecaricoPerMotiviFunzionali.Text), 2)
        txtPrecaricoMaxApplicazione.Text = Math.Round(CDbl(txtPrecaricoMinApplicazione.Text) * CDbl(txtTighteningFactor.Text), 2)
        txtFattoreSicurezza.Text = Math.Round(CDbl(txtPrecaricoMaxBullone.Text) / CDbl(txtPrecaricoMaxApplicazione.Text), 2)
        ' The required and bolt preloads are shown again in other boxes. The later comparisons,
        ' stress chain and bar widths read these copies rather than the originals.
        txtPrecaricoRichiestoApplicazione.Text = txtPrecaricoMinApplicazione.Text

        txtPrecaricoMaxNelBullone.Text = txtPrecaricoMaxBullone.Text
        txtPrecaricoMinNelBullone.Text = txtPrecaricoMinBullone.Text

        ' These are the axis labels of the preload bar chart at full, half, three quarters and one
        ' quarter of the upper bolt preload, rounded to whole numbers. With 50580 they read 50580,
        ' 25290, 37935 and 12645.
        TextBox30.Text = Math.Round(CDbl(txtPrecaricoMaxBullone.Text) * 1)
        TextBox34.Text = Math.Round(CDbl(txtPrecaricoMaxBullone.Text) * 0.5)
        TextBox35.Text = Math.Round(CDbl(txtPrecaricoMaxBullone.Text) * 0.75)
        TextBox40.Text = Math.Round(CDbl(txtPrecaricoMaxBullone.Text) * 0.25)


        ' The maximum preload bar is 359 px tall, which sets the newtons per pixel. Example: 50580
        ' / 359 = 140.9, and 30000 N is drawn as 213 px.
        Dim PreEl As Integer = 359

        ' Every bar uses the same scale, taken from the upper bolt preload. Val turns unparseable
        ' text into 0, which gives a zero-height bar instead of an error.
        Dim newtonPerPixel As Double = Val(txtPrecaricoMaxBullone.Text) / PreEl
        Dim PreMint As Double = Val(txtPrecaricoMinBullone.Text) / newtonPerPixel
        ' Shape 1 covers only the part of the 359 px column above the lower bolt preload. At 140.9
        ' N per px, 31612.5 N is about 224 px, which leaves a height of about 135.
        RectangleShape1.Height = PreEl - PreMint
        Dim PreAppMin As Double = Val(txtPrecaricoMinApplicazione.Text) / newtonPerPixel
        ' Bars 2 to 6 stand on a baseline at y = 500: Top is 500 minus the height, so taller bars
        ' start higher. Example: 25000 N at 140.9 N per px is about 177 px tall, with its top at
        ' about 323.
        RectangleShape2.Top = 500 - PreAppMin
        RectangleShape2.Height = PreAppMin
        Dim Fape As Double = Val(txtValoreForzaAssialeEsterna.Text) / newtonPerPixel
        RectangleShape3.Top = 500 - Fape
        RectangleShape3.Height = Fape
        Dim Precap As Double = Val(txtValorePrecaricoAntiSlittamento.Text) / newtonPerPixel
        RectangleShape4.Top = 500 - Precap
        RectangleShape4.Height = Precap
        Dim Fepb As Double = 0 / newtonPerPixel
        RectangleShape5.Top = 500 - Fepb
        RectangleShape5.Height = Fepb
        Dim Prefm As Double = Val(txtPrecaricoPerMotiviFunzionali.Text) / newtonPerPixel
        RectangleShape6.Top = 500 - Prefm
        RectangleShape6.Height = Prefm

        If txtPrecaricoMinNelBullone.Text <= txtPrecaricoRichiestoApplicazione.Text Then
            RectangleShape1.BackColor = Color.FromArgb(0, 0, 0)
        End If
        If txtPrecaricoMinNelBullone.Text > txtPrecaricoRichiestoApplicazione.Text Then
            RectangleShape1.BackColor = Color.FromArgb(0, 0, 0)


        End If





        ' The result grid has 5 columns and 7 rows, one for each of the first seven rows of
        ' Form2.DataGridView1. It is read-only, so only the code below fills it.
        DataGridView1.ColumnCount = 5
        DataGridView1.RowCount = 7

        DataGridView1.Columns.Item(0).HeaderText = "Description"
        DataGridView1.Columns.Item(1).HeaderText = "Rm (N/mm2)"
        DataGridView1.Columns.Item(2).HeaderText = "Stress face A (N/mm2)"
        DataGridView1.Columns.Item(3).HeaderText = "Stress face B (N/mm2)"
        DataGridView1.Columns.Item(4).HeaderText = "Safety factor"
        DataGridView1.ReadOnly = True

        ' Row 5 text is drawn in white, and rows 5 and 6 turn white when selected.
        DataGridView1.Rows.Item(5).DefaultCellStyle.ForeColor = Color.White
        DataGridView1.Rows.Item(5).DefaultCellStyle.SelectionBackColor = Color.White
        DataGridView1.Rows.Item(6).DefaultCellStyle.SelectionBackColor = Color.White


        ' The two branches split at exactly 1, so a factor of 1.00 counts as NOT OK. Any numeric
        ' value sets one of the two messages.
        If CDbl(txtFattoreSicurezza.Text) > 1 Then
            TextBox25.Text = "OK: Based on the entered data the minimum preload expected in the bolt is greater than the sum of the forces acting in the joint."
            TextBox25.BackColor = Color.LightGreen
        ElseIf CDbl(txtFattoreSicurezza.Text) <= 1 Then
            TextBox25.Text = "NOT OK: Based on the entered data the minimum preload expected in the bolt is less than the sum of the forces acting in the joint. We recommend to increase the bolt property class, increase the bolt diameter or use a more accurate tightening method."
            TextBox25.BackColor = Color.OrangeRed
        End If

        ' Total joint thickness is the sum of column 2 over Form2 rows 0 to 5. Rows 0 to 2 go
        ' through CDbl and must hold numbers. Rows 3 to 5 go through Val, which accepts only "."
        ' as the decimal point and yields 0 for non-numeric text, so the current decimal separator
        ' is replaced by "." first. Example in a comma locale: 10, 8, 5 and "2,5" give 25.5.
        txtSpessoreTotaleGiunto.Text = CDbl(Form2.DataGridView1.Rows.Item(0).Cells(2).Value) + CDbl(Form2.DataGridView1.Rows.Item(1).Cells(2).Value) + CDbl(Form2.DataGridView1.Rows.Item(2).Cells(2).Value) + Val(Replace(Form2.DataGridView1.Rows.Item(3).Cells(2).Value, Globalization.NumberFormatInfo.CurrentInfo.NumberDecimalSeparator, ".")) + Val(Replace(Form2.DataGridView1.Rows.Item(4).Cells(2).Value, Globalization.NumberFormatInfo.CurrentInfo.NumberDecimalSeparator, ".")) + Val(Replace(Form2.DataGridView1.Rows.Item(5).Cells(2).Value, Globalization.NumberFormatInfo.CurrentInfo.NumberDecimalSeparator, "."))
        ' L is read back from the text box, so it passes through the current culture's number
        ' format in both directions.
        Dim L As Double = CDbl(txtSpessoreTotaleGiunto.Text)

        ' Area is the circle of Form2's pitch-diameter entry and A0 is Form2's shank area. lv is
        ' the bolt length minus the thread length, and lc is the rest of the clamped length, L -
        ' lv.
        Dim Area As Double = CDbl(Form2.txtDiametroPrimitivo.Text) * CDbl(Form2.txtDiametroPrimitivo.Text) * Math.PI / 4
        Dim A0 As Double = CDbl(Form2.AreaGambo.Text)

        Dim lv As Double = CDbl(Form2.txtLunghezzaBullone.Text) - CDbl(Form2.txtLunghezzaFilettatura.Text)
        Dim lc As Double = L - lv


        ' Bolt stiffness is two springs in series, the shank (A0 over lv) and the threaded part
        ' (Area over lc), with one modulus. A·A0·E / (A·lv + A0·lc) equals 1 / (lv/(A0·E) +
        ' lc/(A·E)). Example: A 63.99, A0 78.54, E 210000, lv 20 and lc 10 give about 511000.
        txtRigidezzaBullone.Text = Math.Round(Area * A0 * CDbl(Form2.txtModuloElasticita.Text) / (Area * lv + A0 * lc))

        ' Each Form2 row supplies whole numbers from columns 1 to 4. Assigning to Integer rounds
        ' half to even, so 12.5 becomes 12 and 13.5 becomes 14, and non-numeric text raises error
        ' 13.
        Dim a1 As Integer = Form2.DataGridView1.Rows.Item(0).Cells(1).Value
        Dim b1 As Integer = Form2.DataGridView1.Rows.Item(0).Cells(2).Value
        Dim c1 As Integer = Form2.DataGridView1.Rows.Item(0).Cells(3).Value
        Dim d1 As Integer = Form2.DataGridView1.Rows.Item(0).Cells(4).Value


        ' Layer stiffness is chosen by three cases. Columns 2 and 3 both zero mark an unused row,
        ' with stiffness and compliance 0. A zero column 1 uses column 3 times 8 times the shank
        ' area over column 2. Otherwise it uses column 3 times the ring area π·a²/4 minus the
        ' shank area, over column 2. Ks keeps 1/k for the series sum. Example: a 20, b 10, c
        ' 210000 and shank 78.54 give about 4948020.
        Dim Ks1 As Double
        If c1 = 0 And b1 = 0 Then
            txtRigidezzaSez1.Text = 0
            Ks1 = 0
        ElseIf a1 = 0 Then
            txtRigidezzaSez1.Text = Math.Round((c1 * 8) * CDbl(Form2.AreaGambo.Text) / b1)
            Ks1 = 1 / CDbl(txtRigidezzaSez1.Text)
        Else
            txtRigidezzaSez1.Text = Math.Round((c1 * (a1 * a1 * Math.PI / 4 - Val(Replace(Form2.AreaGambo.Text, Globalization.NumberFormatInfo.CurrentInfo.NumberDecimalSeparator, ".")))) / b1)
            Ks1 = 1 / CDbl(txtRigidezzaSez1.Text)

        End If

        ' Rows 1 to 5 repeat the same three-case rule with their own columns, each writing its own
        ' stiffness box and compliance.
        Dim a2 As Integer = Form2.DataGridView1.Rows.Item(1).Cells(1).Value
        Dim b2 As Integer = Form2.DataGridView1.Rows.Item(1).Cells(2).Value
        Dim c2 As Integer = Form2.DataGridView1.Rows.Item(1).Cells(3).Value
        Dim d2 As Integer = Form2.DataGridView1.Rows.Item(1).Cells(4).Value

        Dim Ks2 As Double
        If c2 = 0 And b2 = 0 Then
            txtRigidezzaSez2.Text = 0
            Ks2 = 0
        ElseIf a2 = 0 Then
            txtRigidezzaSez2.Text = Math.Round((c2 * 8) * CDbl(Form2.AreaGambo.Text) / b2)
            Ks2 = 1 / CDbl(txtRigidezzaSez2.Text)
        Else
            txtRigidezzaSez2.Text = Math.Round((c2 * (a2 * a2 * Math.PI / 4 - Val(Replace(Form2.AreaGambo.Text, Globalization.NumberFormatInfo.CurrentInfo.NumberDecimalSeparator, ".")))) / b2)
            Ks2 = 1 / CDbl(txtRigidezzaSez2.Text)

        End If

        Dim a3 As Integer = Form2.DataGridView1.Rows.Item(2).Cells(1).Value
        Dim b3 As Integer = Form2.DataGridView1.Rows.Item(2).Cells(2).Value
        Dim c3 As Integer = Form2.DataGridView1.Rows.Item(2).Cells(3).Value
        Dim d3 As Integer = Form2.DataGridView1.Rows.Item(2).Cells(4).Value

        Dim Ks3 As Double
        If c3 = 0 And b3 = 0 Then
            txtRigidezzaSez3.Text = 0
            Ks3 = 0
        ElseIf a3 = 0 Then
            txtRigidezzaSez3.Text = Math.Round((c3 * 8) * CDbl(Form2.AreaGambo.Text) / b3)
            Ks3 = 1 / CDbl(txtRigidezzaSez3.Text)
        Else
            txtRigidezzaSez3.Text = Math.Round((c3 * (a3 * a3 * Math.PI / 4 - Val(Replace(Form2.AreaGambo.Text, Globalization.NumberFormatInfo.CurrentInfo.NumberDecimalSeparator, ".")))) / b3)
            Ks3 = 1 / CDbl(txtRigidezzaSez3.Text)

        End If


        Dim a4 As Integer = Form2.DataGridView1.Rows.Item(3).Cells(1).Value
        Dim b4 As Integer = Form2.DataGridView1.Rows.Item(3).Cells(2).Value
        Dim c4 As Integer = Form2.DataGridView1.Rows.Item(3).Cells(3).Value
        Dim d4 As Integer = Form2.DataGridView1.Rows.Item(3).Cells(4).Value


        Dim Ks4 As Double
        If c4 = 0 And b4 = 0 Then
            txtRigidezzaSez4.Text = 0
            Ks4 = 0
        ElseIf a4 = 0 Then
            txtRigidezzaSez4.Text = Math.Round((c4 * 8) * CDbl(Form2.AreaGambo.Text) / b4)
            Ks4 = 1 / CDbl(txtRigidezzaSez4.Text)
        Else
            txtRigidezzaSez4.Text = Math.Round((c4 * (a4 * a4 * Math.PI / 4 - Val(Replace(Form2.AreaGambo.Text, Globalization.NumberFormatInfo.CurrentInfo.NumberDecimalSeparator, ".")))) / b4)
            Ks4 = 1 / CDbl(txtRigidezzaSez4.Text)

        End If


        Dim a5 As Integer = Form2.DataGridView1.Rows.Item(4).Cells(1).Value
        Dim b5 As Integer = Form2.DataGridView1.Rows.Item(4).Cells(2).Value
        Dim c5 As Integer = Form2.DataGridView1.Rows.Item(4).Cells(3).Value
        Dim d5 As Integer = Form2.DataGridView1.Rows.Item(4).Cells(4).Value

        Dim Ks5 As Double
        If c5 = 0 And b5 = 0 Then
            txtRigidezzaSez5.Text = 0
            Ks5 = 0
        ElseIf a5 = 0 Then
            txtRigidezzaSez5.Text = Math.Round((c5 * 8) * CDbl(Form2.AreaGambo.Text) / b5)
            Ks5 = 1 / CDbl(txtRigidezzaSez5.Text)
        Else
            txtRigidezzaSez5.Text = Math.Round((c5 * (a5 * a5 * Math.PI / 4 - Val(Replace(Form2.AreaGambo.Text, Globalization.NumberFormatInfo.CurrentInfo.NumberDecimalSeparator, ".")))) / b5)
            Ks5 = 1 / CDbl(txtRigidezzaSez5.Text)

        End If

        Dim a6 As Integer = Form2.DataGridView1.Rows.Item(5).Cells(1).Value
        Dim b6 As Integer = Form2.DataGridView1.Rows.Item(5).Cells(2).Value
        Dim c6 As Integer = Form2.DataGridView1.Rows.Item(5).Cells(3).Value
        Dim d6 As Integer = Form2.DataGridView1.Rows.Item(5).Cells(4).Value

        Dim Ks6 As Double
        If c6 = 0 And b6 = 0 Then
            txtRigidezzaSez6.Text = 0
            Ks6 = 0
        ElseIf a6 = 0 Then
            txtRigidezzaSez6.Text = Math.Round((c6 * 8) * CDbl(Form2.AreaGambo.Text) / b6)
            Ks6 = 1 / CDbl(txtRigidezzaSez6.Text)
        Else
            txtRigidezzaSez6.Text = Math.Round((c6 * (a6 * a6 * Math.PI / 4 - Val(Replace(Form2.AreaGambo.Text, Globalization.NumberFormatInfo.CurrentInfo.NumberDecimalSeparator, ".")))) / b6)
            Ks6 = 1 / CDbl(txtRigidezzaSez6.Text)

        End If

        Dim a7 As Integer = Form2.DataGridView1.Rows.Item(6).Cells(1).Value
        Dim b7 As Integer = Form2.DataGridView1.Rows.Item(6).Cells(2).Value
        Dim c7 As Integer = Form2.DataGridView1.Rows.Item(6).Cells(3).Value
        Dim d7 As Integer = Form2.DataGridView1.Rows.Item(6).Cells(4).Value
        Dim Ks7 As Double
        If c7 = 0 And b7 = 0 Then

            Ks7 = 0
        ElseIf a7 = 0 Then

            Ks7 = 1 / CDbl(txtRigidezzaSez6.Text)
        Else

            Ks7 = 1 / CDbl(txtRigidezzaSez6.Text)

        End If
        ' The layers act as springs in series, so total stiffness is 1 over the summed compliances
        ' of rows 0 to 5; unused rows add 0. Example: layers of 4948020 and 2474010 have
        ' compliances in the ratio 1 to 2, giving 4948020 / 3 = 1649340.
        txtRigidezzaSezioni.Text = Math.Round(1 / (Ks1 + Ks2 + Ks3 + Ks4 + Ks5 + Ks6))

        ' Columns 0 and 1 of the result grid take each Form2 row's column 0 text and its column 4
        ' value. The result grid shows that value under the Rm header, and the safety factors
        ' divide it.
        DataGridView1.Rows.Item(0).Cells(0).Value = Form2.DataGridView1.Rows.Item(0).Cells(0).Value
        DataGridView1.Rows.Item(1).Cells(0).Value = Form2.DataGridView1.Rows.Item(1).Cells(0).Value
        DataGridView1.Rows.Item(2).Cells(0).Value = Form2.DataGridView1.Rows.Item(2).Cells(0).Value
        DataGridView1.Rows.Item(3).Cells(0).Value = Form2.DataGridView1.Rows.Item(3).Cells(0).Value
        DataGridView1.Rows.Item(4).Cells(0).Value = Form2.DataGridView1.Rows.Item(4).Cells(0).Value
        DataGridView1.Rows.Item(5).Cells(0).Value = Form2.DataGridView1.Rows.Item(5).Cells(0).Value
        DataGridView1.Rows.Item(6).Cells(0).Value = Form2.DataGridView1.Rows.Item(6).Cells(0).Value

        DataGridView1.Rows.Item(0).Cells(1).Value = Form2.DataGridView1.Rows.Item(0).Cells(4).Value
        DataGridView1.Rows.Item(1).Cells(1).Value = Form2.DataGridView1.Rows.Item(1).Cells(4).Value
        DataGridView1.Rows.Item(2).Cells(1).Value = Form2.DataGridView1.Rows.Item(2).Cells(4).Value
        DataGridView1.Rows.Item(3).Cells(1).Value = Form2.DataGridView1.Rows.Item(3).Cells(4).Value
        DataGridView1.Rows.Item(4).Cells(1).Value = Form2.DataGridView1.Rows.Item(4).Cells(4).Value
        DataGridView1.Rows.Item(5).Cells(1).Value = Form2.DataGridView1.Rows.Item(5).Cells(4).Value
        DataGridView1.Rows.Item(6).Cells(1).Value = Form2.DataGridView1.Rows.Item(6).Cells(4).Value


        ' Ap0 to Ap4 are circle areas from column 5 of Form2 rows 0 to 4, rounded to whole
        ' numbers. The multiplication runs on the raw cell values before Val sees the product.
        ' Example: 11 gives 95.03, rounded to 95.
        Dim Ap0 As Double = Math.Round(Val(Form2.DataGridView1.Rows.Item(0).Cells(5).Value * Form2.DataGridView1.Rows.Item(0).Cells(5).Value * Math.PI / 4))
        Dim Ap1 As Double = Math.Round(Val(Form2.DataGridView1.Rows.Item(1).Cells(5).Value * Form2.DataGridView1.Rows.Item(1).Cells(5).Value * Math.PI / 4))
        Dim Ap2 As Double = Math.Round(Val(Form2.DataGridView1.Rows.Item(2).Cells(5).Value * Form2.DataGridView1.Rows.Item(2).Cells(5).Value * Math.PI / 4))
        Dim Ap3 As Double = Math.Round(Val(Form2.DataGridView1.Rows.Item(3).Cells(5).Value * Form2.DataGridView1.Rows.Item(3).Cells(5).Value * Math.PI / 4))
        Dim Ap4 As Double = Math.Round(Val(Form2.DataGridView1.Rows.Item(4).Cells(5).Value * Form2.DataGridView1.Rows.Item(4).Cells(5).Value * Math.PI / 4))


        ' These are the head-side contact areas. Aa1 is the head contact area less the excess of
        ' hole Ap0 over the shank area. Aa2 is the head contact area itself, rounded by the
        ' Integer type, and Aa3 is eighty times it, so the RadioButton5 case divides by a much
        ' larger area. Example: contact 120, Ap0 95 and shank 78.54 give Aa1 = round(103.54) =
        ' 104.
        Dim Aa1 As Integer = Math.Round(CDbl(Form2.txtAreaContattoSottoTesta.Text) - (Ap0 - Val(Form2.AreaGambo.Text)))
        Dim Aa2 As Integer = CDbl(Form2.txtAreaContattoSottoTesta.Text)
        Dim Aa3 As Integer = Math.Round(80 * CDbl(Form2.txtAreaContattoSottoTesta.Text))

        Dim A11 As Integer
        Dim A12 As Integer
        Dim A13 As Integer
        Dim A14 As Integer
        Dim A15 As Integer
        Dim A16 As Integer
        Dim A17 As Integer


        ' This is the bearing area of each layer. An unused row gives 0, and a zero column 1 gives
        ' 79 times the shank area. Otherwise it is the ring between the column 1 diameter and that
        ' row's hole area; rows 5 and 6 subtract the shank area instead. Example: a1 = 20 and Ap0
        ' = 95 give round(314.16 - 95) = 219.
        If c1 = 0 And b1 = 0 Then
            A11 = 0
        ElseIf a1 = 0 Then
            A11 = Math.Round(80 * CDbl(Form2.AreaGambo.Text) - Val(Form2.AreaGambo.Text))
        Else
            A11 = Math.Round(a1 * a1 * Math.PI / 4 - Ap0)
        End If

        If c2 = 0 And b2 = 0 Then
            A12 = 0
        ElseIf a2 = 0 Then
            A12 = Math.Round(80 * CDbl(Form2.AreaGambo.Text) - Val(Form2.AreaGambo.Text))
        Else
            A12 = Math.Round(a2 * a2 * Math.PI / 4 - Ap1)
        End If

        If c3 = 0 And b3 = 0 Then
            A13 = 0
        ElseIf a3 = 0 Then
            A13 = Math.Round(80 * CDbl(Form2.AreaGambo.Text) - Val(Form2.AreaGambo.Text))
        Else
            A13 = Math.Round(a3 * a3 * Math.PI / 4 - Ap2)
        End If

        If c4 = 0 And b4 = 0 Then
            A14 = 0
        ElseIf a4 = 0 Then
            A14 = Math.Round(80 * CDbl(Form2.AreaGambo.Text) - Val(Form2.AreaGambo.Text))
        Else
            A14 = Math.Round(a4 * a4 * Math.PI / 4 - Ap3)
        End If

        If c5 = 0 And b5 = 0 Then
            A15 = 0
        ElseIf a5 = 0 Then
            A15 = Math.Round(80 * CDbl(Form2.AreaGambo.Text) - Val(Form2.AreaGambo.Text))
        Else
            A15 = Math.Round(a5 * a5 * Math.PI / 4 - Ap4)
        End If


        If c6 = 0 And b6 = 0 Then
            A16 = 0

        ElseIf a6 = 0 Then
            A16 = Math.Round(80 * CDbl(Form2.AreaGambo.Text) - Val(Form2.AreaGambo.Text))
        Else

            A16 = Math.Round(a6 * a6 * Math.PI / 4 - Val(Form2.AreaGambo.Text))
        End If

        If c7 = 0 And b7 = 0 Then
            A17 = 0
        ElseIf a7 = 0 Then
            A17 = Math.Round(80 * CDbl(Form2.AreaGambo.Text) - Val(Form2.AreaGambo.Text))
        Else
            A17 = Math.Round(a7 * a7 * Math.PI / 4 - Val(Form2.AreaGambo.Text))
        End If

        ' This While runs at most once: the unconditional Exit While at its end closes it, and the
        ' earlier Exit While statements end the chain at the last layer. The guard compares the
        ' preload text with 0, so a zero upper preload skips the whole block.
        While txtPrecaricoMaxNelBullone.Text > 0

            ' Face A of the first layer carries the upper preload over the smaller of Aa1 and A11;
            ' an unused first layer gets 0. Example: A11 = 219 and Aa1 = 104 give 50580 / 104 =
            ' 486.35.
            If Aa1 < A11 Then
                DataGridView1.Rows.Item(0).Cells(2).Value = Math.Round(CDbl(txtPrecaricoMaxNelBullone.Text) / Aa1, 2)
            ElseIf Aa1 >= A11 And A11 > 0 Then
                DataGridView1.Rows.Item(0).Cells(2).Value = Math.Round(CDbl(txtPrecaricoMaxNelBullone.Text) / A11, 2)
            ElseIf A11 = 0 Then
                DataGridView1.Rows.Item(0).Cells(2).Value = 0
            End If


            ' Each interface between two layers uses the smaller of their bearing areas. The same
            ' stress goes to face B of the upper row and face A of the next, so both faces of one
            ' contact stay equal. When the next area is 0, this row is the last layer: face B uses
            ' Aa2 less the hole excess if RadioButton6 is checked, or Aa3 if RadioButton5 is, and
            ' the chain stops. Example: 50580 / 219 = 230.96.
            If A11 < A12 Then
                DataGridView1.Rows.Item(0).Cells(3).Value = Math.Round(CDbl(txtPrecaricoMaxNelBullone.Text) / A11, 2)

                DataGridView1.Rows.Item(1).Cells(2).Value = DataGridView1.Rows.Item(0).Cells(3).Value
            ElseIf A11 >= A12 And A12 > 0 Then
                DataGridView1.Rows.Item(0).Cells(3).Value = Math.Round(CDbl(txtPrecaricoMaxNelBullone.Text) / A12, 2)

                DataGridView1.Rows.Item(1).Cells(2).Value = DataGridView1.Rows.Item(0).Cells(3).Value
            ElseIf A12 = 0 And Form2.RadioButton6.Checked = True Then
                DataGridView1.Rows.Item(0).Cells(3).Value = Math.Round(CDbl(txtPrecaricoMaxNelBullone.Text) / (Aa2 - (Ap0 - Val(Form2.AreaGambo.Text))), 2)
                Exit While
            ElseIf A12 = 0 And Form2.RadioButton5.Checked = True Then
                DataGridView1.Rows.Item(0).Cells(3).Value = Math.Round(CDbl(txtPrecaricoMaxNelBullone.Text) / Aa3, 2)
                Exit While
            End If

            ' A zero face B on the previous row zeroes both faces of this row, so rows after an
            ' unused row stay 0. The following blocks repeat this pattern one row lower each time.
            If DataGridView1.Rows.Item(0).Cells(3).Value = 0 Then
                DataGridView1.Rows.Item(1).Cells(2).Value = 0
                DataGridView1.Rows.Item(1).Cells(3).Value = 0
            ElseIf A12 < A13 Then
                DataGridView1.Rows.Item(1).Cells(3).Value = Math.Round(CDbl(txtPrecaricoMaxNelBullone.Text) / A12, 2)

                DataGridView1.Rows.Item(2).Cells(2).Value = DataGridView1.Rows.Item(1).Cells(3).Value
            ElseIf A12 >= A13 And A13 > 0 Then
                DataGridView1.Rows.Item(1).Cells(3).Value = Math.Round(CDbl(txtPrecaricoMaxNelBullone.Text) / A13, 2)

                DataGridView1.Rows.Item(2).Cells(2).Value = DataGridView1.Rows.Item(1).Cells(3).Value
            ElseIf A13 = 0 And Form2.RadioButton6.Checked = True Then
                DataGridView1.Rows.Item(1).Cells(3).Value = Math.Round(CDbl(txtPrecaricoMaxNelBullone.Text) / (Aa2 - (Ap1 - Val(Form2.AreaGambo.Text))), 2)
                Exit While
            ElseIf A13 = 0 And Form2.RadioButton5.Checked = True Then
                DataGridView1.Rows.Item(1).Cells(3).Value = Math.Round(CDbl(txtPrecaricoMaxNelBullone.Text) / Aa3, 2)
                Exit While
            End If

            If DataGridView1.Rows.Item(1).Cells(3).Value = 0 Then
                DataGridView1.Rows.Item(2).Cells(2).Value = 0
                DataGridView1.Rows.Item(2).Cells(3).Value = 0
            ElseIf A13 < A14 Then
                DataGridView1.Rows.Item(2).Cells(3).Value = Math.Round(CDbl(txtPrecaricoMaxNelBullone.Text) / A13, 2)

                DataGridView1.Rows.Item(3).Cells(2).Value = DataGridView1.Rows.Item(2).Cells(3).Value
            ElseIf A13 >= A14 And A14 > 0 Then
                DataGridView1.Rows.Item(2).Cells(3).Value = Math.Round(CDbl(txtPrecaricoMaxNelBullone.Text) / A14, 2)

                DataGridView1.Rows.Item(3).Cells(2).Value = DataGridView1.Rows.Item(2).Cells(3).Value
            ElseIf A14 = 0 And Form2.RadioButton6.Checked = True Then
                DataGridView1.Rows.Item(2).Cells(3).Value = Math.Round(CDbl(txtPrecaricoMaxNelBullone.Text) / (Aa2 - (Ap2 - Val(Form2.AreaGambo.Text))), 2)

                Exit While
            ElseIf A14 = 0 And Form2.RadioButton5.Checked = True Then
                DataGridView1.Rows.Item(2).Cells(3).Value = Math.Round(CDbl(txtPrecaricoMaxNelBullone.Text) / Aa3, 2)

                Exit While
            End If

            If DataGridView1.Rows.Item(2).Cells(3).Value = 0 Then
                DataGridView1.Rows.Item(3).Cells(2).Value = 0
                DataGridView1.Rows.Item(3).Cells(3).Value = 0
            ElseIf A14 < A15 Then
                DataGridView1.Rows.Item(3).Cells(3).Value = Math.Round(CDbl(txtPrecaricoMaxNelBullone.Text) / A14, 2)

                DataGridView1.Rows.Item(4).Cells(2).Value = DataGridView1.Rows.Item(3).Cells(3).Value
            ElseIf A14 >= A15 And A15 > 0 Then
                DataGridView1.Rows.Item(3).Cells(3).Value = Math.Round(CDbl(txtPrecaricoMaxNelBullone.Text) / A15, 2)

                DataGridView1.Rows.Item(4).Cells(2).Value = DataGridView1.Rows.Item(3).Cells(3).Value
            ElseIf A15 = 0 And Form2.RadioButton6.Checked = True Then
                DataGridView1.Rows.Item(3).Cells(3).Value = Math.Round(CDbl(txtPrecaricoMaxNelBullone.Text) / (Aa2 - (Ap3 - Val(Form2.AreaGambo.Text))), 2)

                Exit While
            ElseIf A15 = 0 And Form2.RadioButton5.Checked = True Then
                DataGridView1.Rows.Item(3).Cells(3).Value = Math.Round(CDbl(txtPrecaricoMaxNelBullone.Text) / Aa3, 2)

                Exit While
            End If


            If DataGridView1.Rows.Item(3).Cells(3).Value = 0 Then
                DataGridView1.Rows.Item(4).Cells(2).Value = 0
                DataGridView1.Rows.Item(4).Cells(3).Value = 0
            ElseIf A15 < A16 Then
                DataGridView1.Rows.Item(4).Cells(3).Value = Math.Round(CDbl(txtPrecaricoMaxNelBullone.Text) / A15, 2)

                DataGridView1.Rows.Item(5).Cells(2).Value = DataGridView1.Rows.Item(4).Cells(3).Value
            ElseIf A15 >= A16 And A16 > 0 Then
                DataGridView1.Rows.Item(4).Cells(3).Value = Math.Round(CDbl(txtPrecaricoMaxNelBullone.Text) / A16, 2)

                DataGridView1.Rows.Item(5).Cells(2).Value = DataGridView1.Rows.Item(4).Cells(3).Value
            ElseIf A16 = 0 And Form2.RadioButton6.Checked = True Then
                DataGridView1.Rows.Item(4).Cells(3).Value = Math.Round(CDbl(txtPrecaricoMaxNelBullone.Text) / (Aa2 - (Ap4 - Val(Form2.AreaGambo.Text))), 2)

                Exit While
            ElseIf A16 = 0 And Form2.RadioButton5.Checked = True Then
                DataGridView1.Rows.Item(4).Cells(3).Value = Math.Round(CDbl(txtPrecaricoMaxNelBullone.Text) / Aa3, 2)

                Exit While
            End If
            If DataGridView1.Rows.Item(4).Cells(3).Value = 0 Then
                DataGridView1.Rows.Item(5).Cells(2).Value = 0
                DataGridView1.Rows.Item(5).Cells(3).Value = 0
            ElseIf A16 < A17 Then
                DataGridView1.Rows.Item(5).Cells(3).Value = Math.Round(CDbl(txtPrecaricoMaxNelBullone.Text) / A16, 2)

                DataGridView1.Rows.Item(6).Cells(2).Value = DataGridView1.Rows.Item(5).Cells(3).Value
            ElseIf A16 >= A17 And A17 > 0 Then
                DataGridView1.Rows.Item(5).Cells(3).Value = Math.Round(CDbl(txtPrecaricoMaxNelBullone.Text) / A17, 2)

                DataGridView1.Rows.Item(6).Cells(2).Value = DataGridView1.Rows.Item(5).Cells(3).Value
            ElseIf A17 = 0 And Form2.RadioButton6.Checked = True Then
                DataGridView1.Rows.Item(5).Cells(3).Value = Math.Round(CDbl(txtPrecaricoMaxNelBullone.Text) / Aa2, 2)

                Exit While
            ElseIf A17 = 0 And Form2.RadioButton5.Checked = True Then
                DataGridView1.Rows.Item(5).Cells(3).Value = Math.Round(CDbl(txtPrecaricoMaxNelBullone.Text) / Aa3, 2)

                Exit While
            End If
            Exit While
        End While

        ' The second single-pass While fills the safety-factor column with Rm from column 1
        ' divided by the larger of the row's two face stresses. It stops at the first row whose Rm
        ' in Form2 is 0, leaving later rows blank. Example: Rm 800 with faces 486.35 and 230.96
        ' gives 800 / 486.35 = 1.64.
        While txtPrecaricoMaxNelBullone.Text > 0

            If Form2.DataGridView1.Rows.Item(0).Cells(4).Value = 0 Then
                Exit While
            ElseIf DataGridView1.Rows.Item(0).Cells(2).Value > DataGridView1.Rows.Item(0).Cells(3).Value Then
                DataGridView1.Rows.Item(0).Cells(4).Value = Math.Round(DataGridView1.Rows.Item(0).Cells(1).Value / DataGridView1.Rows.Item(0).Cells(2).Value, 2)

            ElseIf DataGridView1.Rows.Item(0).Cells(2).Value <= DataGridView1.Rows.Item(0).Cells(3).Value Then
                DataGridView1.Rows.Item(0).Cells(4).Value = Math.Round(DataGridView1.Rows.Item(0).Cells(1).Value / DataGridView1.Rows.Item(0).Cells(3).Value, 2)
            End If


            If Form2.DataGridView1.Rows.Item(1).Cells(4).Value = 0 Then
                Exit While
            ElseIf DataGridView1.Rows.Item(1).Cells(2).Value > DataGridView1.Rows.Item(1).Cells(3).Value Then
                DataGridView1.Rows.Item(1).Cells(4).Value = Math.Round(DataGridView1.Rows.Item(1).Cells(1).Value / DataGridView1.Rows.Item(1).Cells(2).Value, 2)
            ElseIf DataGridView1.Rows.Item(1).Cells(2).Value <= DataGridView1.Rows.Item(1).Cells(3).Value Then
                DataGridView1.Rows.Item(1).Cells(4).Value = Math.Round(DataGridView1.Rows.Item(1).Cells(1).Value / DataGridView1.Rows.Item(1).Cells(3).Value, 2)
            ElseIf Form2.DataGridView1.Rows.Item(1).Cells(4).Value = 0 Then
                Exit While
            End If

            If Form2.DataGridView1.Rows.Item(2).Cells(4).Value = 0 Then
                Exit While
            ElseIf DataGridView1.Rows.Item(2).Cells(2).Value > DataGridView1.Rows.Item(2).Cells(3).Value Then
                DataGridView1.Rows.Item(2).Cells(4).Value = Math.Round(DataGridView1.Rows.Item(2).Cells(1).Value / DataGridView1.Rows.Item(2).Cells(2).Value, 2)
            ElseIf DataGridView1.Rows.Item(2).Cells(2).Value <= DataGridView1.Rows.Item(2).Cells(3).Value Then
                DataGridView1.Rows.Item(2).Cells(4).Value = Math.Round(DataGridView1.Rows.Item(2).Cells(1).Value / DataGridView1.Rows.Item(2).Cells(3).Value, 2)
            ElseIf Form2.DataGridView1.Rows.Item(2).Cells(4).Value = 0 Then
                Exit While
            End If

            If Form2.DataGridView1.Rows.Item(3).Cells(4).Value = 0 Then
                Exit While
            ElseIf DataGridView1.Rows.Item(3).Cells(2).Value > DataGridView1.Rows.Item(3).Cells(3).Value Then
                DataGridView1.Rows.Item(3).Cells(4).Value = Math.Round(DataGridView1.Rows.Item(3).Cells(1).Value / DataGridView1.Rows.Item(3).Cells(2).Value, 2)
            ElseIf DataGridView1.Rows.Item(3).Cells(2).Value <= DataGridView1.Rows.Item(3).Cells(3).Value Then
                DataGridView1.Rows.Item(3).Cells(4).Value = Math.Round(DataGridView1.Rows.Item(3).Cells(1).Value / DataGridView1.Rows.Item(3).Cells(3).Value, 2)
            ElseIf Form2.DataGridView1.Rows.Item(3).Cells(4).Value = 0 Then
                Exit While
            End If

            If Form2.DataGridView1.Rows.Item(4).Cells(4).Value = 0 Then
                Exit While
            ElseIf DataGridView1.Rows.Item(4).Cells(2).Value > DataGridView1.Rows.Item(4).Cells(3).Value Then
                DataGridView1.Rows.Item(4).Cells(4).Value = Math.Round(DataGridView1.Rows.Item(4).Cells(1).Value / DataGridView1.Rows.Item(4).Cells(2).Value, 2)
            ElseIf DataGridView1.Rows.Item(4).Cells(2).Value <= DataGridView1.Rows.Item(4).Cells(3).Value Then
                DataGridView1.Rows.Item(4).Cells(4).Value = Math.Round(DataGridView1.Rows.Item(4).Cells(1).Value / DataGridView1.Rows.Item(4).Cells(3).Value, 2)
            ElseIf Form2.DataGridView1.Rows.Item(4).Cells(4).Value = 0 Then
                Exit While
            End If

            If Form2.DataGridView1.Rows.Item(5).Cells(4).Value = 0 Then
                Exit While
            ElseIf DataGridView1.Rows.Item(5).Cells(2).Value > DataGridView1.Rows.Item(5).Cells(3).Value Then
                DataGridView1.Rows.Item(5).Cells(4).Value = Math.Round(DataGridView1.Rows.Item(5).Cells(1).Value / DataGridView1.Rows.Item(5).Cells(2).Value, 2)
            ElseIf DataGridView1.Rows.Item(5).Cells(2).Value <= DataGridView1.Rows.Item(5).Cells(3).Value Then
                DataGridView1.Rows.Item(5).Cells(4).Value = Math.Round(DataGridView1.Rows.Item(5).Cells(1).Value / DataGridView1.Rows.Item(5).Cells(3).Value, 2)
            ElseIf Form2.DataGridView1.Rows.Item(5).Cells(4).Value = 0 Then
                Exit While

            End If
            Exit While
        End While

        txtLunghezzaBullone.Text = Form2.txtLunghezzaBullone.Text
        ' These are the deflections under the suggested preload: the joint shortens by preload
        ' over joint stiffness and the bolt stretches by preload over bolt stiffness, both to 4
        ' decimals. Example: 41096.25 / 511000 ≈ 0.0804 and 41096.25 / 1649340 ≈ 0.0249.
        txtDeltaLSezioni.Text = Math.Round(CDbl(txtPrecaricoSuggeritoStragegia1.Text) / CDbl(txtRigidezzaSezioni.Text), 4)
        Dim DlB As Double = Math.Round(CDbl(txtPrecaricoSuggeritoStragegia1.Text) / CDbl(txtRigidezzaBullone.Text), 4)
        Dim DlS As Double = CDbl(txtDeltaLSezioni.Text)
        txtDeltaLBullone.Text = DlB
        ' TextBox61 repeats the suggested preload, and the total bolt elongation shown later is
        ' the same bolt stretch DlB.
        TextBox61.Text = txtPrecaricoSuggeritoStragegia1.Text

        ' alpha0 is the bolt's share of the total deflection. With 0.0804 and 0.0249 it is 0.0804
        ' / 0.1053 = 0.764, and the compensation box then shows 23.6.
        Dim alpha0 As Double = Math.Round(DlB / (DlB + DlS), 3)

        txtFattoreCompensazione.Text = Math.Round((1 - alpha0) * 100, 3)


        ' This is the torque for the suggested preload: the head friction term F·μhead·1.3·d/2
        ' plus the thread term F·(0.159·P + 0.578·d2·μthread), divided by 1000 and rounded to 2
        ' decimals. Example: F 41096.25, both μ 0.12, d 10, P 1.5 and d2 9.026 give (32055.1 +
        ' 35529.5) / 1000 = 67.58.
        Dim v As Double = Math.Round((CDbl(txtPrecaricoSuggeritoStragegia1.Text) * CDbl(txtCoefficienteAttritoSottoTesta.Text) * 1.3 * (CDbl(txtDiametroBullone.Text) / 2) + (Val(txtPrecaricoSuggeritoStragegia1.Text) * (0.159 * CDbl(txtPassoFiletto.Text) + 0.578 * CDbl(txtDiametroPrimitivo.Text) * CDbl(txtCoefficienteAttritoFiletto.Text)))) / 1000, 2)
        ' The C1 torque adds Form2's prevailing torque once. The applied-load box shows the
        ' suggested preload times alpha0, about 31397.5 in the example.
        txtCoppiaSerraggioC1.Text = Math.Round(v + CDbl(Form2.txtCoppiaPrevalicazione.Text), 2)
        txtCaricoApplicatoCoppiaC1.Text = Math.Round(CDbl(txtPrecaricoSuggeritoStragegia1.Text) * alpha0, 2)
        ' C0 scales the torque by 1/alpha0, so 67.58 / 0.764 = 88.46. The strategy 1 torque adds
        ' the prevailing torque to it without rounding.
        Dim C0 As Double = Math.Round(v / alpha0, 2)
        txtCoppiaSerraggioStrategia1.Text = C0 + CDbl(Form2.txtCoppiaPrevalicazione.Text)


        ' Y1, Y2 and Y3 come from whichever of RadioButton7 to RadioButton12 is checked. A later
        ' If block wins if several are checked, and with none checked all three stay 0. Y3 is
        ' multiplied by the layer count below.
        Dim Y1 As Double
        Dim Y2 As Double
        Dim Y3 As Double

        If Form2.RadioButton7.Checked = True Then
            Y1 = 0.003
            Y2 = 0.0025
            Y3 = 0.0015
        End If

        If Form2.RadioButton8.Checked = True Then
            Y1 = 0.003
            Y2 = 0.003
            Y3 = 0.002
        End If
        If Form2.RadioButton9.Checked = True Then
            Y1 = 0.003
            Y2 = 0.003
            Y3 = 0.002
        End If
        If Form2.RadioButton10.Checked = True Then
            Y1 = 0.003
            Y2 = 0.0045
            Y3 = 0.0025
        End If
        If Form2.RadioButton11.Checked = True Then
            Y1 = 0.003
            Y2 = 0.004
            Y3 = 0.003
        End If
        If Form2.RadioButton12.Checked = True Then
            Y1 = 0.003
            Y2 = 0.0065
            Y3 = 0.0035
        End If


        ' The angles stay 0 unless the tightening-factor branch below sets them.
        txtAngoloApplicareStrategia1.Text = 0

        txtAllungamentoTotaleBullone.Text = DlB
        ' a counts the leading Form2 rows with a positive column 3 value, stopping at the first 0,
        ' up to 6. Trace with values 5, 5, 5, 0: a goes 1, 2, 3, then exits at the zero row with a
        ' = 3. A zero first row gives 0.
        Dim a As Integer = 0

        Do
            If Form2.DataGridView1.Rows.Item(a).Cells(3).Value > 0 Then
                a = a + 1
            End If

            If Form2.DataGridView1.Rows.Item(a).Cells(3).Value = 0 Then

                Exit Do
            End If
            a = a + 1

        Loop While a <= 5

        ' Settlement is Y1 + Y2 + a·Y3. With RadioButton7 and three layers it is 0.003 + 0.0025 +
        ' 3 · 0.0015 = 0.01.
        txtRilassamentoBullone.Text = Y1 + Y2 + (a * Y3)

        Dim DlR As Double = CDbl(txtRilassamentoBullone.Text)

        ' alpha1 rounds to 2 decimals, unlike alpha0: 0.0804 / (0.0804 + 0.01) = 0.889, which
        ' becomes 0.89. The strategy 2 preload and torque are the strategy 1 values divided by
        ' alpha1, for example 41096.25 / 0.89 = 46175.56.
        Dim alpha1 As Double = Math.Round(DlB / (DlB + DlR), 2)
        txtFattoreCompensazionePercento.Text = Math.Round((1 - alpha1) * 100, 3)
        txtPrecaricoSuggeritoStragegia2.Text = Math.Round(CDbl(txtPrecaricoSuggeritoStragegia1.Text) / alpha1, 2)
        ' The strategy 1 torque without its prevailing torque is scaled; the prevailing torque is
        ' added once.
        txtCoppiaSerraggioStrategia2.Text = Math.Round(C0 / alpha1 + CDbl(Form2.txtCoppiaPrevalicazione.Text), 2)
        txtAngoloApplicareStrategia2.Text = 0


        ' Only a tightening factor of exactly 1.25 switches to torque plus angle. Both torques
        ' drop to 20%, and the angle is 360° per pitch times the combined deflection: 360 / 1.5 ·
        ' (0.0804 + 0.0249) = 25.27°. That angle is then divided by alpha1 for strategy 2, giving
        ' 28.39°.
        If CDbl(txtTighteningFactor.Text) = 1.25 Then
            txtCoppiaSerraggioStrategia1.Text = CDbl(txtCoppiaSerraggioStrategia1.Text) * 0.2
            txtCoppiaSerraggioStrategia2.Text = CDbl(txtCoppiaSerraggioStrategia2.Text) * 0.2
            txtAngoloApplicareStrategia1.Text = Math.Round(360 / CDbl(txtPassoFiletto.Text) * (DlB + DlS), 2)
            txtAngoloApplicareStrategia2.Text = Math.Round(CDbl(txtAngoloApplicareStrategia1.Text) / alpha1, 2)
        End If

        ' This checks the safety factors of rows 0 to 5 in order. The first 0 (past the filled
        ' rows) gives OK, and the first value below 1 gives NOT OK. If neither occurs, TextBox53
        ' keeps its previous text.
        Dim ad As Integer = 0
        Do
            If DataGridView1.Rows.Item(ad).Cells(4).Value = 0 Then
                TextBox53.Text = "OK: Based on the entered data no loss of preload will occur due to yielding of the sections around the contact areas."
                TextBox53.BackColor = Color.LightGreen
                Exit Do
            ElseIf DataGridView1.Rows.Item(ad).Cells(4).Value < 1 Then
                TextBox53.Text = "NOT OK: Based on the entered data the preload acting in the joint will cause yielding on at least one of the sections, resulting in a large preload loss. We recommend to increase the contact area in the points where the factor of safety is lower than 1 (for example: introduction of washers to increase the contact area and Rm)."
                TextBox53.BackColor = Color.OrangeRed


                Exit Do

            End If
            ad = ad + 1
        Loop While ad <= 5




        ' In the joint diagram, a 400 px base from x = 50 to 450 is split at 400·alpha0 + 50, and
        ' the upper horizontal line sits at y = 280·(1 - alpha0) + 20 above the baseline at 300.
        ' Example: alpha0 0.764 puts the split at about 356 and that line at about 86.
        LineShape22.X1 = 50
        LineShape22.X2 = 400 * alpha0 + 50
        LineShape22.Y1 = 300
        LineShape22.Y2 = 300

        LineShape23.X1 = 400 * alpha0 + 50
        LineShape23.X2 = 450
        LineShape23.Y1 = 300
        LineShape23.Y2 = 300
        LineShape28.X1 = 450
        LineShape28.X2 = 400 * alpha0 + 50
        LineShape28.Y1 = 300
        LineShape28.Y2 = 280 * (1 - alpha0) + 20
        LineShape29.X1 = 400 * alpha0 + 50
        LineShape29.X2 = 400 * alpha0 + 50
        LineShape29.Y1 = 300
        LineShape29.Y2 = 280 * (1 - alpha0) + 20
        LineShape30.X1 = 50
        LineShape30.X2 = 450
        LineShape30.Y1 = 280 * (1 - alpha0) + 20
        LineShape30.Y2 = 280 * (1 - alpha0) + 20
        ' Crigidezza is the bolt's stiffness share kb / (kb + kj). The alternating force is that
        ' share of half the difference of the two axial loads, and the mean force is that share of
        ' half their sum plus the upper bolt preload; each becomes a stress over the stress area.
        ' Example: share 0.2, loads 10000 and 0, preload 50580, area 84.3 give Fa 1000, Fmean
        ' 51580, stresses 11.86 and 611.86, SigmaFi 600 and Slope 1.
        Crigidezza = CDbl(txtRigidezzaBullone.Text) / (CDbl(txtRigidezzaBullone.Text) + CDbl(txtRigidezzaSezioni.Text))
        Fa = Crigidezza * (CDbl(txtValoreForzaAssialeEsterna.Text) - CDbl(TextBox17.Text)) / 2
        Fmean = Crigidezza * (CDbl(txtValoreForzaAssialeEsterna.Text) + CDbl(TextBox17.Text)) / 2 + CDbl(txtPrecaricoMaxBullone.Text)
        Sigmaa = Fa / CDbl(txtAreaResistente.Text)
        Sigmamean = Fmean / CDbl(txtAreaResistente.Text)
        SigmaFi = CDbl(txtPrecaricoMaxBullone.Text) / CDbl(txtAreaResistente.Text)
        SigmaRottura = CDbl(txtLimiteRottura.Text)
        Slope = (Sigmamean - SigmaFi) / Sigmaa

        TextBox21.Text = Math.Round(Crigidezza, 3)
        TextBox20.Text = Math.Round(Fa, 0)
        TextBox19.Text = Math.Round(Fmean, 0)
        TextBox15.Text = Math.Round(Sigmaa, 2)
        TextBox16.Text = Math.Round(Sigmamean, 2)
        TextBox18.Text = Math.Round(SigmaFi, 2)

        ' Both spin boxes span -250 to 550 and start at 20.
        NumericUpDown1.Minimum = -250
        NumericUpDown1.Maximum = 550
        NumericUpDown1.Value = 20
        NumericUpDown2.Minimum = -250
        NumericUpDown2.Maximum = 550
        NumericUpDown2.Value = 20
        TextBox37.Text = txtClasseResistenza.Text

        ' The names of the first five layers are copied into label text boxes.
        TextBox28.Text = DataGridView1.Rows.Item(0).Cells(0).Value
        TextBox29.Text = DataGridView1.Rows.Item(1).Cells(0).Value
        TextBox31.Text = DataGridView1.Rows.Item(2).Cells(0).Value
        TextBox32.Text = DataGridView1.Rows.Item(3).Cells(0).Value
        TextBox36.Text = DataGridView1.Rows.Item(4).Cells(0).Value

        ' Kt is the bolt and joint stiffness in series. Pyeldx maps the yield preload to 400 px:
        ' the marker line is offset by 60 px and the bars by 30 px. Example: a yield preload of
        ' 63225 gives 0.006327 px per N, so a required preload of 25000 sits at about 218.
        Kt = CDbl(txtRigidezzaBullone.Text) * CDbl(txtRigidezzaSezioni.Text) / (CDbl(txtRigidezzaBullone.Text) + CDbl(txtRigidezzaSezioni.Text))
        Pyeldx = 400 / Val(txtPrecaricoSnervamento.Text)

        LineShape16.X1 = 460
        LineShape16.X2 = 460
        LineShape18.X1 = Pyeldx * Val(txtPrecaricoRichiestoApplicazione.Text) + 60
        LineShape18.X2 = Pyeldx * Val(txtPrecaricoRichiestoApplicazione.Text) + 60
        RectangleShape8.Width = Pyeldx * Val(txtPrecaricoMinNelBullone.Text) + 30
        RectangleShape10.Width = Pyeldx * Val(txtPrecaricoMaxNelBullone.Text) + 30
        RectangleShape7.Width = Pyeldx * (Val(txtPrecaricoMinNelBullone.Text) + (Val(txtValoreForzaAssialeEsterna.Text) * Crigidezza)) + 30
        RectangleShape9.Width = Pyeldx * (Val(txtPrecaricoMaxNelBullone.Text) + (Val(txtValoreForzaAssialeEsterna.Text) * Crigidezza)) + 30

        ' This is the bolt yield check: the upper admissible preload plus the bolt's share of the
        ' axial force must not exceed the yield preload. 50580 + 0.2 · 10000 = 52580 against 63225
        ' passes.
        If CDbl(txtValoreForzaAssialeEsterna.Text) * Crigidezza + CDbl(txtPrecaricoMaxAmmissibile.Text) <= CDbl(txtPrecaricoSnervamento.Text) Then
            TextBox52.Text = "OK: Based on the entered data the total preload expected in the bolt (after the application of the external axial load) is lower than the direct force that would yield the fastener."
            TextBox52.BackColor = Color.LightGreen
        ElseIf CDbl(txtValoreForzaAssialeEsterna.Text) * Crigidezza + CDbl(txtPrecaricoMaxAmmissibile.Text) > CDbl(txtPrecaricoSnervamento.Text) Then
            TextBox52.Text = "NOT OK: Based on the entered data the total preload expected in the bolt (after the application of the external axial load) is greater than the direct force that would yield the fastener. You may need to decrease the bolt preload using a lower safety factor in the property class selection form increasing the gap from the target stress value and the minimum yield stregth."
            TextBox52.BackColor = Color.OrangeRed
        End If
        ' This is the separation check: the joint's share (1 - Crigidezza) of the axial force must
        ' not exceed the lower admissible preload. 0.8 · 10000 = 8000 against 31612.5 passes.
        If CDbl(txtValoreForzaAssialeEsterna.Text) * (1 - Crigidezza) <= CDbl(txtPrecaricoMinAmmissibile.Text) Then
            TextBox54.Text = "OK: Based on the entered data joint separation is not expected."
            TextBox54.BackColor = Color.LightGreen
        ElseIf CDbl(txtValoreForzaAssialeEsterna.Text) * (1 - Crigidezza) > CDbl(txtPrecaricoMinAmmissibile.Text) Then
            TextBox54.Text = "NOT OK: Based on the entered data joint separation is expected. You may need to increase the bolt preload."
            TextBox54.BackColor = Color.OrangeRed
        End If

        Dim Sp1 As Double = CDbl(Form2.DataGridView1.Rows.Item(0).Cells(2).Value)
        Dim Sp2 As Double = CDbl(Form2.DataGridView1.Rows.Item(1).Cells(2).Value)
        Dim Sp3 As Double = CDbl(Form2.DataGridView1.Rows.Item(2).Cells(2).Value)
        Dim Sp4 As Double = CDbl(Form2.DataGridView1.Rows.Item(3).Cells(2).Value)
        Dim Sp5 As Double = CDbl(Form2.DataGridView1.Rows.Item(4).Cells(2).Value)

        ' xa is the radial gap from the bolt to the column 5 diameter, and xs is the gap to the
        ' column 1 diameter, both as half-differences. Example: d 10, hole 11 and outer 20 give xa
        ' 0.5 and xs 5.
        Dim xa1 As Double = (Form2.DataGridView1.Rows.Item(0).Cells(5).Value / 2) - (CDbl(txtDiametroBullone.Text) / 2)
        Dim xa2 As Double = (Form2.DataGridView1.Rows.Item(1).Cells(5).Value / 2) - (CDbl(txtDiametroBullone.Text) / 2)
        Dim xa3 As Double = (Form2.DataGridView1.Rows.Item(2).Cells(5).Value / 2) - (CDbl(txtDiametroBullone.Text) / 2)
        Dim xa4 As Double = (Form2.DataGridView1.Rows.Item(3).Cells(5).Value / 2) - (CDbl(txtDiametroBullone.Text) / 2)
        Dim xa5 As Double = (Form2.DataGridView1.Rows.Item(4).Cells(5).Value / 2) - (CDbl(txtDiametroBullone.Text) / 2)

        Dim xs1 As Double = (Form2.DataGridView1.Rows.Item(0).Cells(1).Value / 2) - (CDbl(txtDiametroBullone.Text) / 2)
        Dim xs2 As Double = (Form2.DataGridView1.Rows.Item(1).Cells(1).Value / 2) - (CDbl(txtDiametroBullone.Text) / 2)
        Dim xs3 As Double = (Form2.DataGridView1.Rows.Item(2).Cells(1).Value / 2) - (CDbl(txtDiametroBullone.Text) / 2)
        Dim xs4 As Double = (Form2.DataGridView1.Rows.Item(3).Cells(1).Value / 2) - (CDbl(txtDiametroBullone.Text) / 2)
        Dim xs5 As Double = (Form2.DataGridView1.Rows.Item(4).Cells(1).Value / 2) - (CDbl(txtDiametroBullone.Text) / 2)


        ' The cross-section drawing uses 60 px per bolt diameter, so every length is scaled by 60
        ' / d. With d = 10, a layer of 8 is 48 px tall, xs 5 is 30 px and xa 0.5 is 3 px. The
        ' Integer variables round half to even.
        Dim Ppf As Double = 60 * (CDbl(Form2.txtDiametroEsterno.Text) / CDbl(txtDiametroBullone.Text))
        Dim H As Double = 60 * (CDbl(txtLunghezzaBullone.Text) / CDbl(txtDiametroBullone.Text))
        Dim LvPx As Double = 60 * ((CDbl(txtLunghezzaBullone.Text) - CDbl(Form2.txtLunghezzaFilettatura.Text)) / CDbl(txtDiametroBullone.Text))
        Dim Hf As Double = 60 * (CDbl(Form2.txtLunghezzaFilettatura.Text) / CDbl(txtDiametroBullone.Text))

        Dim Sp11 As Integer = 60 * (Sp1 / CDbl(txtDiametroBullone.Text))
        Dim Sp22 As Integer = 60 * (Sp2 / CDbl(txtDiametroBullone.Text))
        Dim Sp33 As Integer = 60 * (Sp3 / CDbl(txtDiametroBullone.Text))
        Dim Sp44 As Integer = 60 * (Sp4 / CDbl(txtDiametroBullone.Text))
        Dim Sp55 As Integer = 60 * (Sp5 / CDbl(txtDiametroBullone.Text))

        Dim xs11 As Double = 60 * (xs1 / CDbl(txtDiametroBullone.Text))
        Dim xs22 As Double = 60 * (xs2 / CDbl(txtDiametroBullone.Text))
        Dim xs33 As Double = 60 * (xs3 / CDbl(txtDiametroBullone.Text))
        Dim xs44 As Double = 60 * (xs4 / CDbl(txtDiametroBullone.Text))
        Dim xs55 As Double = 60 * (xs5 / CDbl(txtDiametroBullone.Text))


        Dim xa11 As Integer = 60 * (xa1 / CDbl(txtDiametroBullone.Text))
        Dim xa22 As Integer = 60 * (xa2 / CDbl(txtDiametroBullone.Text))
        Dim xa33 As Integer = 60 * (xa3 / CDbl(txtDiametroBullone.Text))
        Dim xa44 As Integer = 60 * (xa4 / CDbl(txtDiametroBullone.Text))
        Dim xa55 As Integer = 60 * (xa5 / CDbl(txtDiametroBullone.Text))


        ' Each layer is drawn as two rectangles on either side of the bolt, whose threaded part is
        ' drawn at x = 370 to 430, 60 px centred on 400.
        RectangleShape11.Height = H
        RectangleShape12.Height = Sp11
        RectangleShape13.Height = Sp11
        RectangleShape14.Height = Sp22
        RectangleShape15.Height = Sp22
        RectangleShape16.Height = Sp33
        RectangleShape17.Height = Sp33
        RectangleShape18.Height = Sp44
        RectangleShape19.Height = Sp44
        RectangleShape20.Height = Sp55
        RectangleShape21.Height = Sp55
        RectangleShape22.Width = Ppf
        RectangleShape22.Left = 400 - (Ppf / 2)


        ' The part below the last layer starts at y = 90 plus the stacked layer heights. With
        ' RadioButton5 it is 500 px wide and 200 px tall; with RadioButton6 it takes the scaled
        ' Form2.txtDiametroEsterno width, centred on 400.
        If Form2.RadioButton5.Checked = True Then
            RectangleShape23.Top = 90 + Sp11 + Sp22 + Sp33 + Sp44 + Sp55
            RectangleShape23.Width = 500
            RectangleShape23.Left = 150
            RectangleShape23.Height = 200
        ElseIf Form2.RadioButton6.Checked = True Then
            RectangleShape23.Top = 90 + Sp11 + Sp22 + Sp33 + Sp44 + Sp55
            RectangleShape23.Width = Ppf
            RectangleShape23.Left = 400 - (Ppf / 2)
        End If

        ' The threaded length is drawn from the end of the shank, at 90 + LvPx, with height Hf.
        RectangleShape24.Top = 90 + LvPx
        RectangleShape24.Width = 60
        RectangleShape24.Left = 370
        RectangleShape24.Height = Hf


        ' When xs > 0, each rectangle is xs - xa wide: the left one ends at the hole edge 370 - xa
        ' and the right one starts at 430 + xa. When xs < 0 (a zero column 1 makes xs equal to
        ' -d/2), fixed extents are used: the left from 100 and the right 270 px wide. Example: xs
        ' 30 px and xa 3 px give left at 340, width 27 and right at 433. When xs is exactly 0,
        ' neither branch runs.
        RectangleShape12.Top = 90
        If xs1 > 0 Then
            RectangleShape12.Left = 370 - xs11
            RectangleShape12.Width = xs11 - xa11
        ElseIf xs1 < 0 Then
            RectangleShape12.Left = 100
            RectangleShape12.Width = (300 + (xs11 - xa11))
        End If


        RectangleShape13.Top = 90
        If xs1 > 0 Then
            RectangleShape13.Left = 430 + xa11
            RectangleShape13.Width = xs11 - xa11
        ElseIf xs1 < 0 Then
            RectangleShape13.Left = 430 + xa11
            RectangleShape13.Width = 270
        End If

        ' A zero column 5 in the next Form2 row ends the drawing, so later layer rectangles keep
        ' their earlier positions. Nothing but layer drawing follows, so Exit Sub skips only that.
        If Form2.DataGridView1.Rows.Item(1).Cells(5).Value = 0 Then
            Exit Sub
        End If


        ' Each further layer starts below the ones above it, offset by the sum of their pixel
        ' heights.
        RectangleShape14.Top = 90 + Sp11

        If xs2 > 0 Then
            RectangleShape14.Left = 370 - xs22
            RectangleShape14.Width = xs22 - xa22
        ElseIf xs2 < 0 Then
            RectangleShape14.Left = 100
            RectangleShape14.Width = (300 + (xs22 - xa22))
        End If

        RectangleShape15.Top = 90 + Sp11

        If xs2 > 0 Then
            RectangleShape15.Left = 430 + xa22
            RectangleShape15.Width = xs22 - xa22
        ElseIf xs2 < 0 Then
            RectangleShape15.Left = 430 + xa22
            RectangleShape15.Width = 270
        End If


        If Form2.DataGridView1.Rows.Item(2).Cells(5).Value = 0 Then
            Exit Sub
        End If

        RectangleShape16.Top = 90 + Sp11 + Sp22

        If xs3 > 0 Then
            RectangleShape16.Left = 370 - xs33
            RectangleShape16.Width = xs33 - xa33
        ElseIf xs3 < 0 Then
            RectangleShape16.Left = 100
            RectangleShape16.Width = (300 + (xs33 - xa33))
        End If

        RectangleShape17.Top = 90 + Sp11 + Sp22

        If xs3 > 0 Then
            RectangleShape17.Left = 430 + xa33
            RectangleShape17.Width = xs33 - xa33
        ElseIf xs3 < 0 Then
            RectangleShape17.Left = 430 + xa33
            RectangleShape17.Width = 270
        End If

        If Form2.DataGridView1.Rows.Item(3).Cells(5).Value = 0 Then
            Exit Sub
        End If


        RectangleShape18.Top = 90 + Sp11 + Sp22 + Sp33

        If xs4 > 0 Then
            RectangleShape18.Left = 370 - xs44
            RectangleShape18.Width = xs44 - xa44
        ElseIf xs4 < 0 Then
            RectangleShape18.Left = 100
            RectangleShape18.Width = (300 + (xs44 - xa44))
        End If

        RectangleShape19.Top = 90 + Sp11 + Sp22 + Sp33

        If xs4 > 0 Then
            RectangleShape19.Left = 430 + xa44
            RectangleShape19.Width = xs44 - xa44
        ElseIf xs4 < 0 Then
            RectangleShape19.Left = 430 + xa44
            RectangleShape19.Width = 270
        End If

        If Form2.DataGridView1.Rows.Item(4).Cells(5).Value = 0 Then
            Exit Sub
        End If


        RectangleShape20.Top = 90 + Sp11 + Sp22 + Sp33 + Sp44

        If xs5 > 0 Then
            RectangleShape20.Left = 370 - xs55
            RectangleShape20.Width = xs55 - xa55
        ElseIf xs5 < 0 Then
            RectangleShape20.Left = 100
            RectangleShape20.Width = (300 + (xs55 - xa55))
        End If

        RectangleShape21.Top = 90 + Sp11 + Sp22 + Sp33 + Sp44

        If xs5 > 0 Then
            RectangleShape21.Left = 430 + xa55
            RectangleShape21.Width = xs55 - xa55
        ElseIf xs5 < 0 Then
            RectangleShape21.Left = 430 + xa55
            RectangleShape21.Width = 270
        End If




        ' Keeps the normal path from running into the error handler.
        Exit Sub
Err:
        ' Error 13 is a type mismatch, for example CDbl on non-numeric text. Any other error shows
        ' its description. After the message the form closes.
        If Err.Number = 13 Then
            MsgBox("You've entered invalid characters")
        Else
            MsgBox(Err.Description)
        End If
        Me.Close()


    End Sub
End Class
