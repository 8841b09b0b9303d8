' Runs two bolted-joint checks on one form and draws each result with line and rectangle shapes.
' The Button3 handler takes the preload in TextBox48 and works out the stiffness ratio Crigidezza,
' the alternating and mean forces and their stresses. It then forms a Goodman ratio and grades it
' against the stress concentration factor in a colored verdict box. The Button5 handler turns a
' temperature change and expansion coefficients into an extension difference, multiplies it by Kt
' and checks the resulting bolt load against the yield and required preloads. Its first and third
' options reuse the Crigidezza left by the last fatigue run, and they write TextBox48, which the
' next fatigue run reads as its preload. The RadioButton2 handler prepares the second thermal
' option by zeroing and locking the layer coefficients.
Partial Public Class Form8
    Inherits System.Windows.Forms.Form

    Private Sub NumericUpDown1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown1.ValueChanged

    End Sub

    Private Sub GroupBox2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox2.Enter

    End Sub

    Private Sub Label60_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label60.Click

    End Sub

    Private Sub txtPrecaricoMinBullone_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPrecaricoMinBullone.TextChanged

    End Sub

    Private Sub Label57_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label57.Click

    End Sub

    Private Sub Label58_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label58.Click

    End Sub

    Private Sub txtPrecaricoMaxBullone_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPrecaricoMaxBullone.TextChanged

    End Sub

    Private Sub Label59_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label59.Click

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label62_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label62.Click

    End Sub

    Private Sub TextBox35_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox35.TextChanged

    End Sub

    Private Sub TextBox40_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox40.TextChanged

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub Label1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TabPage4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage4.Click

    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Me.Close()
    End Sub

    Private Sub TextBox53_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox53.TextChanged

    End Sub

    Private Sub GroupBox5_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox5.Enter

    End Sub

    Private Sub LineShape27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LineShape27.Click

    End Sub

    ''' <summary>
    ''' Handles Button2.Click, so this is the method that runs for Button2; Show opens the default
    ''' instance of Form25 without blocking, so this form stays usable.
    ''' </summary>
    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        'our system
        Form25.Show()
    End Sub

    Private Sub TextBox25_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox25.TextChanged

    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub TextBox16_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox16.TextChanged

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Any runtime error jumps to L1, but only error 13, raised when text cannot convert to a
        ' number, gets a message there. A normal run also falls through to L1 with Err.Number at
        ' 0.
        On Error GoTo L1

        ' The blank checks come first, so an empty box gets its own message instead of the generic
        ' invalid-characters message that a failed conversion would produce below.
        If TextBox13.Text = "" Then
            MsgBox("insert the endurance limit")
            Exit Sub
        End If

        If TextBox14.Text = "" Then
            MsgBox("Insert the stress concentration factor")
            Exit Sub
        End If

        ' Comparing Text with a number converts the text to Double under late binding, so these
        ' are numeric range checks: the endurance limit must be above 0 and at most 9999.
        If TextBox13.Text > 9999 Or TextBox13.Text <= 0 Then
            MsgBox("Insert a proper endurance limit value")
            Exit Sub
        End If

        ' The stress concentration factor must lie in (0, 9]; it is also the threshold the
        ' computed ratio is graded against below.
        If TextBox14.Text > 9 Or TextBox14.Text <= 0 Then
            MsgBox("Insert a proper stress concentration factor value")
            Exit Sub
        End If

        ' The force and stress block runs only when TextBox48 holds a preload; otherwise
        ' Crigidezza and the stress values keep what the previous run left, since none of them is
        ' declared in this method.
        If TextBox48.Text <> "" Then
            '-----------------------------------------------------------------------------------------------------------------------------------
            Crigidezza = txtRigidezzaBullone.Text / (CDbl(txtRigidezzaBullone.Text) + CDbl(txtRigidezzaSezioni.Text))

            ' Crigidezza is the bolt stiffness divided by the sum of bolt and section stiffness,
            ' so positive inputs keep it between 0 and 1. Fa is half the bolt share of the
            ' difference between the external load and TextBox17.
            Fa = Crigidezza * (txtValoreForzaAssialeEsterna.Text - TextBox17.Text) / 2

            ' CDbl is needed here: "+" between two texts would join them. The subtraction above
            ' converts its operands to numbers by itself. Example: C 0.2, external load 10000,
            ' TextBox17 0 and preload 20000 give Fa 1000 and Fmean 21000.
            Fmean = Crigidezza * (CDbl(txtValoreForzaAssialeEsterna.Text) + CDbl(TextBox17.Text)) / 2 + CDbl(TextBox48.Text)
            MsgBox(TextBox48.Text)

            ' Dividing by the resisting area turns forces into stresses; an area of 100 with the
            ' example forces gives Sigmaa 10, Sigmamean 210 and SigmaFi 200. SigmaRottura takes
            ' the ultimate strength.
            Sigmaa = Fa / txtAreaResistente.Text
            Sigmamean = Fmean / txtAreaResistente.Text
            SigmaFi = TextBox48.Text / txtAreaResistente.Text
            SigmaRottura = txtLimiteRottura.Text

            ' Slope is how far the mean stress rises above the preload stress per unit of
            ' alternating stress: (210 − 200) / 10 = 1. A zero Sigmaa gives an infinite or NaN
            ' Double, not an error.
            Slope = (Sigmamean - SigmaFi) / Sigmaa

            'output

            TextBox21.Text = System.Math.Round(Crigidezza, 3)
            ' Results go out as rounded text: the ratio to three decimals, forces to whole units,
            ' stresses to two decimals.
            TextBox20.Text = System.Math.Round(Fa, 0)
            TextBox19.Text = System.Math.Round(Fmean, 0)
            TextBox15.Text = System.Math.Round(Sigmaa, 2)
            TextBox16.Text = System.Math.Round(Sigmamean, 2)
            TextBox18.Text = System.Math.Round(SigmaFi, 2)
            '----------------------------------------------------------------------------------------------------------------------------
        End If

        '----------------------------------------------------------------------------------------------------------------------------
        'GOODMAN (if force >0)
        Dim SeGoodman As Double

        ' SeGoodman starts at 0 and stays there when TextBox17 is negative, because neither branch
        ' below runs; 0 then falls into the last, orange-red verdict.
        Dim Se As Double


        Se = TextBox13.Text

        If TextBox17.Text = 0 Then
            ' With TextBox17 at zero the ratio is Se(Su − σFi) / (Su·σa + Se(σm − σFi)); Se 50, Su
            ' 800 and the example stresses give 30000 / 8500 ≈ 3.53.
            SeGoodman = TextBox13.Text * (SigmaRottura - SigmaFi) / (SigmaRottura * Sigmaa + TextBox13.Text * (Sigmamean - SigmaFi))

        ElseIf TextBox17.Text > 0 Then
            Dim GoodmanFactor As Double
            ' This branch uses Slope instead of σm − σFi but yields the same ratio, since Slope·σa
            ' equals that difference: (1 − 200/800) / (1/50 + 1/800) ≈ 35.29, and dividing by σa
            ' 10 gives 3.53 again.
            GoodmanFactor = (1 - SigmaFi / SigmaRottura) / (1 / Se + Slope / SigmaRottura)
            SeGoodman = GoodmanFactor / Sigmaa

        End If

        TextBox23.Text = TextBox14.Text
        ' TextBox23 mirrors the factor so the verdict compares two boxes, using the rounded ratio.
        ' Above the factor is infinite life (green), from just over 1 up to the factor is finite
        ' life (yellow), and 1 or less is failure (orange-red). For example, 3.53 against a factor
        ' of 3 is green.
        TextBox22.Text = System.Math.Round(SeGoodman, 2)


        '-----------------------------------------------------------------------------------------------------------------------------


        If CDbl(TextBox22.Text) > CDbl(TextBox23.Text) Then
            TextBox24.Text = "OK: Based on the entered data the fastener should not sustain fatigue failure. Infinite life is expected."
            TextBox24.BackColor = System.Drawing.Color.LightGreen
        ElseIf CDbl(TextBox22.Text) <= CDbl(TextBox23.Text) And TextBox22.Text > 1 Then
            TextBox24.Text = "NOT OK: Based on the entered data the fastener should fail due to fatigue after a certain number of cycles."
            TextBox24.BackColor = System.Drawing.Color.Yellow
        ElseIf TextBox22.Text <= 1 Then
            TextBox24.Text = "NOT OK: Based on the entered data the fastener fail due to fatigue. You could select a different bolt or modify the preload and external load paramenters."
            TextBox24.BackColor = System.Drawing.Color.OrangeRed

        End If

        Dim Ytickmaxpos As Double
        Dim Xtickmaxpos As Double
        Dim PixYpos As Integer
        Dim PixXpos As Integer

        ' The diagram maps Se onto 170 pixels vertically and SigmaRottura onto 500 pixels
        ' horizontally; each tick value is the stress per pixel.
        PixXpos = 500
        PixYpos = 170

        Ytickmaxpos = Se / PixYpos
        Xtickmaxpos = SigmaRottura / PixXpos

        ' LineShape10 drops vertically from the working point to the baseline at y 270, and screen
        ' y grows downward. With Su 800 there are 1.6 per pixel, so σm 210 sits at x ≈ 131; with
        ' Se 50 there are about 0.294 per pixel, so σa 10 rises 34 pixels to y 236.
        LineShape10.X1 = Sigmamean / Xtickmaxpos
        LineShape10.X2 = Sigmamean / Xtickmaxpos
        LineShape10.Y1 = 270 - Sigmaa / Ytickmaxpos
        LineShape10.Y2 = 270

        ' LineShape11 runs horizontally from the axis at x 30 to the same point, marking the
        ' alternating stress level.
        LineShape11.X1 = 30
        LineShape11.X2 = Sigmamean / Xtickmaxpos
        LineShape11.Y1 = 270 - Sigmaa / Ytickmaxpos
        LineShape11.Y2 = 270 - Sigmaa / Ytickmaxpos

' Reached after an error and at the end of a normal run alike; any error number other than 13 ends
' the handler with no message.
L1:
        If Err.Number = 13 Then
            MsgBox("You've entered invalid characters")
        End If
    End Sub

    Private Sub TextBox28_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TabPage8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage8.Click

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        ' Same error scheme as the fatigue handler: text that cannot convert anywhere below lands
        ' at L1 with error 13.
        On Error GoTo L1

        ' Each of the six expansion coefficients, TextBox46 for the joint block included, must
        ' convert and lie within 0 to 1; an empty box fails conversion and reports invalid
        ' characters.
        If TextBox41.Text > 1 Or TextBox41.Text < 0 Then
            MsgBox("Insert the proper thermal expantion values")
            Exit Sub
        End If
        If TextBox42.Text > 1 Or TextBox42.Text < 0 Then
            MsgBox("Insert the proper thermal expantion values") : Exit Sub
        End If
        If TextBox43.Text > 1 Or TextBox43.Text < 0 Then
            MsgBox("Insert the proper thermal expantion values")
            Exit Sub
        End If
        If TextBox44.Text > 1 Or TextBox44.Text < 0 Then
            MsgBox("Insert the proper thermal expantion values")
            Exit Sub
        End If
        If TextBox45.Text > 1 Or TextBox45.Text < 0 Then
            MsgBox("Insert the proper thermal expantion values")
            Exit Sub
        End If
        If TextBox46.Text > 1 Or TextBox46.Text < 0 Then
            MsgBox("Insert the proper thermal expantion values")
            Exit Sub
        End If

        Dim Tfinal As Double
        Dim Tinitial As Double
        Dim inimin As Double
        Dim inimax As Double
        Dim extendjoint As Double
        Dim extend1 As Double
        Dim extend2 As Double
        Dim extend3 As Double
        Dim extend4 As Double
        Dim extend5 As Double
        Dim addextend As Double
        Dim totLs As Double

        ' The temperatures come from the two spin boxes, so Tfinal − Tinitial may be negative,
        ' which flips the sign of every extension.
        Tfinal = NumericUpDown1.Value
        Tinitial = NumericUpDown2.Value

        ' Each layer extension is coefficient × ΔT × the length in column 2 of rows 0 to 4 of
        ' Form2's grid, so that grid needs five rows or an index error ends the handler silently.
        ' For example, with ΔT 100, two layers of 10 at 0.000012 give 0.024, the joint at 0.000011
        ' over 20 gives 0.022, and totLs is 0.002.
        If RadioButton1.Checked Then 'prendere coifficiente dati d'ingresso

            '------------delta blocco
            extendjoint = TextBox46.Text * (Tfinal - Tinitial) * txtSpessoreTotaleGiunto.Text
            ' ----delta 1
            extend1 = TextBox41.Text * (Tfinal - Tinitial) * Form2.DataGridView1.Rows(0).Cells(2).Value
            '----- delta 2
            extend2 = TextBox42.Text * (Tfinal - Tinitial) * Form2.DataGridView1.Rows(1).Cells(2).Value
            '----- delta 3
            extend3 = TextBox43.Text * (Tfinal - Tinitial) * Form2.DataGridView1.Rows(2).Cells(2).Value
            '---- delta 4
            extend4 = TextBox44.Text * (Tfinal - Tinitial) * Form2.DataGridView1.Rows(3).Cells(2).Value
            '---- delta 5
            extend5 = TextBox45.Text * (Tfinal - Tinitial) * Form2.DataGridView1.Rows(4).Cells(2).Value

            '----- added extension;   sum 
            addextend = extend1 + extend2 + extend3 + extend4 + extend5
            ' Added extension plus extension on the total joint difference   ;  sommo delle delta
            totLs = addextend - extendjoint    '; delta totale


            'delta F

            TextBox47.Text = System.Math.Round(Kt * (totLs), 2) 'DELTA F


            'systems load
            If Kt * totLs > 0 Then 'carico maggiore 0 muovo a destra ; se delta f è >0

                ' A positive Kt × totLs is added to the maximum preload plus the external load
                ' share Crigidezza × load, for example 20000 + 10000 × 0.2 + 500 = 22500.
                ' Crigidezza is set only by the fatigue handler, so its last value is used.
                inimax = txtPrecaricoMaxNelBullone.Text + txtValoreForzaAssialeEsterna.Text * Crigidezza + Kt * totLs
                TextBox48.Text = System.Math.Round(inimax, 2)
                ' Reaching the yield preload is NOT OK. Below it, the OK text asks for a fatigue
                ' rerun, because TextBox48 now holds the changed load that the fatigue handler
                ' reads.
                If inimax >= txtPrecaricoSnervamento.Text Then
                    TextBox49.Text = "NOT OK: The thermal expansion of the joint will increase the preload in the bolt resulting in the exceed of the yelding point."
                    TextBox49.BackColor = System.Drawing.Color.OrangeRed

                ElseIf inimax < txtPrecaricoSnervamento.Text Then
                    TextBox49.Text = "OK: The thermal expansion of the joint will not cause overloading problems in the bolt. Evaluate if the increased bolt preload is too close to the yelding point. " + vbNewLine + "(Yelding point: " + txtPrecaricoSnervamento.Text + " N). CHANGES IN THE PRELOAD WILL AFFECT FATIGUE LIFE, PLEASE RUN AGAIN THE FATIGUE ANALYSIS IF NEEDED."
                    TextBox49.BackColor = System.Drawing.Color.LightGreen

                End If
            End If

            ' Zero or negative Kt × totLs starts from the minimum preload instead and is checked
            ' against the required preload, for example 15000 + 2000 − 500 = 16500 against 16000
            ' is OK. The two Ifs are exclusive, so exactly one writes TextBox48 and TextBox49.
            If Kt * totLs <= 0 Then

                inimin = txtPrecaricoMinNelBullone.Text + txtValoreForzaAssialeEsterna.Text * Crigidezza + Kt * totLs
                TextBox48.Text = System.Math.Round(inimin, 2)
                If inimin >= txtPrecaricoRichiestoApplicazione.Text Then
                    TextBox49.Text = "OK: The thermal expansion of the joint will not cause joint issues due to reduction in the bolt preload."
                    TextBox49.BackColor = System.Drawing.Color.LightGreen

                ElseIf inimin < txtPrecaricoRichiestoApplicazione.Text Then
                    TextBox49.Text = "NOT OK: The thermal expansion of the joint will reduce the preload causing possible bolt self-loosening."
                    TextBox49.BackColor = System.Drawing.Color.OrangeRed

                End If
            End If

            'DIAGRAM


            RectangleShape7.Width = Pyeldx * (Val(txtPrecaricoMinNelBullone.Text) + Val(txtValoreForzaAssialeEsterna.Text) * Crigidezza + Val(TextBox47.Text)) + 30
            ' Bars 7 (above) and 9 redo the minimum and maximum sums with Val, which returns 0 for
            ' text it cannot parse. Each sum uses the rounded ΔF from TextBox47, is scaled by
            ' Pyeldx and gets a 30 pixel offset.
            RectangleShape9.Width = Pyeldx * (Val(txtPrecaricoMaxNelBullone.Text) + Val(txtValoreForzaAssialeEsterna.Text) * Crigidezza + Val(TextBox47.Text)) + 30
        ElseIf RadioButton2.Checked Then

            '----------strategy 1
            extendjoint = TextBox46.Text * (Tfinal - Tinitial) * txtSpessoreTotaleGiunto.Text
            ' ----delta 1
            extend1 = TextBox41.Text
            '----- delta 2
            extend2 = TextBox42.Text
            '----- delta 3
            extend3 = TextBox43.Text
            '---- delta 4
            extend4 = TextBox44.Text
            '---- delta 5
            extend5 = TextBox45.Text


            '----- added extension;   sum 
            addextend = extend1 + extend2 + extend3 + extend4 + extend5
            ' Added extension plus extension on the total joint difference   ;  sommo delle delta
            totLs = addextend - extendjoint    '; delta totale


            'delta F

            TextBox47.Text = System.Math.Round(Kt * (totLs), 2) 'DELTA Fi

            ' In option 2 the five layer entries are added raw, not multiplied by ΔT or a length;
            ' the RadioButton2 handler sets them to 0 and locks them, so totLs is normally minus
            ' the joint term. TextBox48 gets Kt × totLs alone, with no starting preload.
            TextBox48.Text = System.Math.Round(Kt * (totLs), 2)

            ' At or above yield is NOT OK, strictly between the required preload and yield is OK,
            ' and below the required preload is NOT OK. A value exactly equal to the required
            ' preload matches no branch, so TextBox49 keeps its earlier text and color.
            If Kt * totLs >= txtPrecaricoSnervamento.Text Then
                TextBox49.Text = "NOT OK: The tensioning induced by thermal expansion of the bolt will increase the preload resulting in the exceed of the yielding point."
                TextBox49.BackColor = System.Drawing.Color.OrangeRed
            ElseIf Kt * totLs < txtPrecaricoSnervamento.Text And Kt * totLs > txtPrecaricoRichiestoApplicazione.Text Then
                TextBox49.Text = "OK: The tensioning induced by thermal expansion of the bolt it's correctly applied. Evaluate if the increased bolt preload is too close to the minimum required preload or to the yielding point. " + vbNewLine + "(Yielding point: " + txtPrecaricoSnervamento.Text + " N)"
                TextBox49.BackColor = System.Drawing.Color.LightGreen
            ElseIf Kt * totLs < txtPrecaricoRichiestoApplicazione.Text Then
                TextBox49.Text = "NOT OK: The tensioning induced by thermal expansion of the bolt will not increase sufficiently the preload."
                TextBox49.BackColor = System.Drawing.Color.OrangeRed

            End If

            'DIAGRAM

            RectangleShape8.Width = Pyeldx * (Val(txtPrecaricoSuggeritoStragegia1.Text) * 0.1) + 30
            ' Bars 8 and 10 show 10% of the suggested preload, so 20000 gives Pyeldx × 2000 + 30;
            ' bars 7 and 9 show the thermal ΔF from TextBox47.
            RectangleShape10.Width = Pyeldx * (Val(txtPrecaricoSuggeritoStragegia1.Text) * 0.1) + 30
            RectangleShape7.Width = Pyeldx * Val(TextBox47.Text) + 30
            RectangleShape9.Width = Pyeldx * Val(TextBox47.Text) + 30

        ElseIf RadioButton3.Checked Then

            ' Option 3 repeats option 1 step for step: layer lengths come from Form2's grid, and
            ' the sign of Kt × totLs chooses between the maximum-preload check against yield and
            ' the minimum-preload check against the required preload.
            extendjoint = TextBox46.Text * (Tfinal - Tinitial) * txtSpessoreTotaleGiunto.Text
            ' ----delta 1
            extend1 = TextBox41.Text * (Tfinal - Tinitial) * Form2.DataGridView1.Rows(0).Cells(2).Value
            '----- delta 2
            extend2 = TextBox42.Text * (Tfinal - Tinitial) * Form2.DataGridView1.Rows(1).Cells(2).Value
            '----- delta 3
            extend3 = TextBox43.Text * (Tfinal - Tinitial) * Form2.DataGridView1.Rows(2).Cells(2).Value
            '---- delta 4
            extend4 = TextBox44.Text * (Tfinal - Tinitial) * Form2.DataGridView1.Rows(3).Cells(2).Value
            '---- delta 5
            extend5 = TextBox45.Text * (Tfinal - Tinitial) * Form2.DataGridView1.Rows(4).Cells(2).Value

            '----- added extension;   sum 
            addextend = extend1 + extend2 + extend3 + extend4 + extend5
            ' Added extension plus extension on the total joint difference   ;  sommo delle delta
            totLs = addextend - extendjoint    '; delta totale


            'delta F

            TextBox47.Text = System.Math.Round(Kt * (totLs), 2) 'DELTA F


            'systems load
            If Kt * totLs > 0 Then 'carico maggiore 0 muovo a destra ; se delta f è >0

                inimax = txtPrecaricoMaxNelBullone.Text + txtValoreForzaAssialeEsterna.Text * Crigidezza + Kt * totLs
                TextBox48.Text = System.Math.Round(inimax, 2)
                If inimax >= txtPrecaricoSnervamento.Text Then
                    TextBox49.Text = "NOT OK: The thermal expansion of the joint will increase the preload in the bolt resulting in the exceed of the yelding point."
                    TextBox49.BackColor = System.Drawing.Color.OrangeRed

                ElseIf inimax < txtPrecaricoSnervamento.Text Then
                    TextBox49.Text = "OK: The thermal expansion of the joint will not cause overloading problems in the bolt. Evaluate if the increased bolt preload is too close to the yelding point. " + vbNewLine + "(Yelding point: " + txtPrecaricoSnervamento.Text + " N). CHANGES IN THE PRELOAD WILL AFFECT FATIGUE LIFE, PLEASE RUN AGAIN THE FATIGUE ANALYSIS IF NEEDED."
                    TextBox49.BackColor = System.Drawing.Color.LightGreen

                End If
            End If

            If Kt * totLs <= 0 Then

                inimin = txtPrecaricoMinNelBullone.Text + txtValoreForzaAssialeEsterna.Text * Crigidezza + Kt * totLs
                TextBox48.Text = System.Math.Round(inimin, 2)
                If inimin >= txtPrecaricoRichiestoApplicazione.Text Then
                    TextBox49.Text = "OK: The thermal expansion of the joint will not cause joint issues due to reduction in the bolt preload."
                    TextBox49.BackColor = System.Drawing.Color.LightGreen

                ElseIf inimin < txtPrecaricoRichiestoApplicazione.Text Then
                    TextBox49.Text = "NOT OK: The thermal expansion of the joint will reduce the preload causing possible bolt self-loosening."
                    TextBox49.BackColor = System.Drawing.Color.OrangeRed

                End If
            End If

            'DIAGRAM


            RectangleShape7.Width = Pyeldx * (Val(txtPrecaricoMinNelBullone.Text) + Val(txtValoreForzaAssialeEsterna.Text) * Crigidezza + Val(TextBox47.Text)) + 30
            RectangleShape9.Width = Pyeldx * (Val(txtPrecaricoMaxNelBullone.Text) + Val(txtValoreForzaAssialeEsterna.Text) * Crigidezza + Val(TextBox47.Text)) + 30

        End If
' If no option is checked, only the validation above has run, and nothing is written before the
' handler reaches here.
L1:
        If Err.Number = 13 Then
            MsgBox("You've entered invalid characters")
        End If

    End Sub

    Private Sub Label157_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label157.Click

    End Sub

    ''' <summary>
    ''' CheckedChanged fires both when the option is set and when it is cleared; only setting it
    ''' acts, and nothing here restores the boxes or buttons on clearing.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged

        If RadioButton2.Checked Then

            ' Assigning 0 to Text stores "0", so the option-2 sum of raw layer entries starts at
            ' zero; the entries are then locked, while the joint coefficient in TextBox46 stays
            ' editable.
            TextBox41.Text = 0
            TextBox42.Text = 0
            TextBox43.Text = 0
            TextBox44.Text = 0
            TextBox45.Text = 0
            TextBox46.Text = 0

            TextBox41.ReadOnly = True
            TextBox42.ReadOnly = True
            TextBox43.ReadOnly = True
            TextBox44.ReadOnly = True
            TextBox45.ReadOnly = True
            TextBox46.ReadOnly = False

            ' While this option is set, Button8 is enabled and Buttons 10 to 14 are disabled.
            Button8.Enabled = True
            Button10.Enabled = False
            Button11.Enabled = False
            Button12.Enabled = False
            Button13.Enabled = False
            Button14.Enabled = False

            ' All four bars start at 10% of the suggested preload, the width that Button5 later
            ' keeps for bars 8 and 10 in this option.
            RectangleShape8.Width = Pyeldx * (Val(txtPrecaricoSuggeritoStragegia1.Text) * 0.1) + 30
            RectangleShape10.Width = Pyeldx * (Val(txtPrecaricoSuggeritoStragegia1.Text) * 0.1) + 30
            RectangleShape7.Width = Pyeldx * (Val(txtPrecaricoSuggeritoStragegia1.Text) * 0.1) + 30
            RectangleShape9.Width = Pyeldx * (Val(txtPrecaricoSuggeritoStragegia1.Text) * 0.1) + 30

        End If

    End Sub
End Class
