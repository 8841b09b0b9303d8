' Backs the bolt-input form. It derives two bolt dimensions from the bolt diameter, warns when a
' dot is typed into fields that expect a comma as decimal separator, opens other forms, switches
' tabs, and saves or loads every input as a fixed-layout text file. The save handler writes 53
' lines in a fixed order. PopulateTextBoxesFromFile reads them back only by line index and
' character position, so the two must change together. Section loaders fill one grid row from a
' small file in the custom-sections folder, using the same label-then-value layout.
Imports System.IO

Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Recomputes outer diameter and head contact area on every edit of the bolt diameter. The
    ''' current culture's decimal separator is replaced by a dot because Val only reads a dot and
    ''' stops at the first character it cannot parse. Empty or non-numeric text gives 0, so both
    ''' derived boxes then show 0.
    ''' </summary>
    Private Sub txtDiametroBullone_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDiametroBullone.TextChanged
        ' Outer diameter is 1.5 times the bolt diameter. For "10,5" under a comma locale, Val
        ' reads 10.5 and the box gets 15.75, converted back to text in the current culture.
        txtDiametroEsterno.Text = Val(Replace(txtDiametroBullone.Text, Globalization.NumberFormatInfo.CurrentInfo.NumberDecimalSeparator, ".")) * 1.5
        ' Area of the ring between radius 1.5d/2 and radius d/2, with 3.14 for pi, evaluated left
        ' to right. For d = 10 it is 7.5*7.5*3.14 − 5*5*3.14 = 176.625 − 78.5 = 98.125.
        txtAreaContattoSottoTesta.Text = Val(Replace(txtDiametroBullone.Text, Globalization.NumberFormatInfo.CurrentInfo.NumberDecimalSeparator, ".")) / 2 * 1.5 * (Val(Replace(txtDiametroBullone.Text, Globalization.NumberFormatInfo.CurrentInfo.NumberDecimalSeparator, ".")) / 2 * 1.5) * 3.14 - Val(Replace(txtDiametroBullone.Text, Globalization.NumberFormatInfo.CurrentInfo.NumberDecimalSeparator, ".")) / 2 * (Val(Replace(txtDiametroBullone.Text, Globalization.NumberFormatInfo.CurrentInfo.NumberDecimalSeparator, ".")) / 2) * 3.14
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ComboBox9_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ComboBox22_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub GroupBox9_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RadioButton6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton6.CheckedChanged

    End Sub

    Private Sub RadioButton5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.CheckedChanged

    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Form9, Form10, Form16 and Form24 are opened through VB's default form instances with
        ' Show, which is modeless, so this form stays usable while they are open.
        Form9.Show()
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Form10.Show()
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Me.Close()

    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub txtModuloElasticita_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtModuloElasticita.TextChanged
        ' InStr is 1-based and returns 0 when there is no dot, so a dot at any position raises the
        ' warning. Because this runs on TextChanged, the message comes back on every further edit
        ' while a dot remains. It also appears when loading a project writes a value with a dot.
        ' The ten handlers below follow the same pattern for their own fields.
        If InStr(txtModuloElasticita.Text, ".") > 0 Then
            MsgBox("Use , as decimal separator")
        End If
    End Sub

    Private Sub txtLunghezzaBullone_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLunghezzaBullone.TextChanged
        If InStr(txtLunghezzaBullone.Text, ".") > 0 Then
            MsgBox("Use , as decimal separator")

        End If
    End Sub

    Private Sub txtLunghezzaFilettatura_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLunghezzaFilettatura.TextChanged
        If InStr(txtLunghezzaFilettatura.Text, ".") > 0 Then
            MsgBox("Use , as decimal separator")
        End If
    End Sub

    Private Sub txtCoefficienteAttritoSottoTesta_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCoefficienteAttritoSottoTesta.TextChanged
        If InStr(txtCoefficienteAttritoSottoTesta.Text, ".") > 0 Then
            MsgBox("Use , as decimal separator")
        End If
    End Sub

    Private Sub txtCoefficienteAttritoFiletto_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCoefficienteAttritoFiletto.TextChanged
        If InStr(txtCoefficienteAttritoFiletto.Text, ".") > 0 Then
            MsgBox("Use , as decimal separator")
        End If
    End Sub

    Private Sub txtCoppiaPrevalicazione_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCoppiaPrevalicazione.TextChanged
        If InStr(txtCoppiaPrevalicazione.Text, ".") > 0 Then
            MsgBox("Use , as decimal separator")
        End If
    End Sub

    Private Sub txtValoreForzaAssialeEsterna_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtValoreForzaAssialeEsterna.TextChanged
        If InStr(txtValoreForzaAssialeEsterna.Text, ".") > 0 Then
            MsgBox("Use , as decimal separator")
        End If
    End Sub

    Private Sub txtPrecaricoPerMotiviFunzionali_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPrecaricoPerMotiviFunzionali.TextChanged
        If InStr(txtPrecaricoPerMotiviFunzionali.Text, ".") > 0 Then
            MsgBox("Use , as decimal separator")
        End If
    End Sub

    ''' <summary>
    ''' Values in this box and in txtValoreForzaTrasversaleApplicata are neither written by the save
    ''' handler nor read by the project loader, so they are not part of a project file.
    ''' </summary>
    Private Sub txtCoeffienteAttritoTraSuperfici_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCoeffienteAttritoTraSuperfici.TextChanged
        If InStr(txtCoeffienteAttritoTraSuperfici.Text, ".") > 0 Then
            MsgBox("Use , as decimal separator")
        End If
    End Sub

    Private Sub txtValoreForzaTrasversaleApplicata_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtValoreForzaTrasversaleApplicata.TextChanged
        If InStr(txtValoreForzaTrasversaleApplicata.Text, ".") > 0 Then
            MsgBox("Use , as decimal separator")
        End If
    End Sub

    Private Sub txtValorePrecaricoEvitareSlittamento_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtValorePrecaricoEvitareSlittamento.TextChanged
        If InStr(txtValorePrecaricoEvitareSlittamento.Text, ".") > 0 Then
            MsgBox("Use , as decimal separator")
        End If
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Form16.Show()
    End Sub

    Private Sub TableLayoutPanel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub

    Private Sub GroupBox4_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox4.Enter

    End Sub

    Private Sub RadioButton7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton7.CheckedChanged

    End Sub

    Private Sub RadioButton8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton8.CheckedChanged

    End Sub

    Private Sub RadioButton9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton9.CheckedChanged

    End Sub

    Private Sub RadioButton10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton10.CheckedChanged

    End Sub

    Private Sub RadioButton11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton11.CheckedChanged

    End Sub

    Private Sub RadioButton12_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton12.CheckedChanged

    End Sub

    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Form24.Show()
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub GroupBox20_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox20.Enter

    End Sub

    Private Sub Label50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label50.Click

    End Sub

    Private Sub Button12_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtDiametroEsterno_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDiametroEsterno.TextChanged

    End Sub

    Private Sub TextBox6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox6.TextChanged

    End Sub

    Private Sub TextBox3_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged

    End Sub

    Private Sub TextBox5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox5.TextChanged

    End Sub

    Private Sub Label33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label33.Click

    End Sub

    Private Sub TextBox8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox8.TextChanged

    End Sub

    Private Sub txtTighteningFactor_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTighteningFactor.TextChanged

    End Sub

    Private Sub Label18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label18.Click

    End Sub

    Private Sub Label10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label10.Click

    End Sub

    Private Sub Button12_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        ' Nothing is written unless the user confirms the dialog with OK. Cancelling leaves any
        ' existing file untouched.
        Dim saveFileDialog As New SaveFileDialog()
        ' Apri la cartella "projects" (si assume che sia nella stessa cartella dell'eseguibile)
        saveFileDialog.InitialDirectory = My.Computer.FileSystem.CurrentDirectory & "\projects\"
        ' Imposta il filtro dei file
        saveFileDialog.Filter = "Text Files (*.txt)|*.txt|All Files (*.*)|*.*"
        ' Imposta il titolo della finestra di dialogo
        saveFileDialog.Title = "Salva File di Testo"
        ' Restore the current directory after the dialog is closed
        saveFileDialog.RestoreDirectory = True
        ' Mostra la finestra di dialogo e controlla se l'utente ha premuto OK
        If saveFileDialog.ShowDialog() = DialogResult.OK Then
            Dim filePath As String = saveFileDialog.FileName


            ' StreamWriter with only a path creates the file or overwrites an existing one. Any
            ' exception while opening, writing or reading a grid row is caught below and reported
            ' in place of the success message.
            Try
                ' Creazione del file di testo e scrittura dei dati
                Using writer As New StreamWriter(filePath)

                    writer.WriteLine("Poject name:                        ")

                    ' The loader reads each value from where its label ends (character 37, 38 for a
                    ' thickness), so the label padding fixes where values start. Changing a label's
                    ' width shifts what the loader picks up.
                    writer.WriteLine("Bolt diameter:                      " & txtDiametroBullone.Text)
                    writer.WriteLine("Thread pitch:                       " & txtPassoFiletto.Text)
                    writer.WriteLine("Thread pitch diameter:              " & txtDiametroPrimitivo.Text)
                    writer.WriteLine("Thread root diameter                " & txtDiametroNocciolo.Text)
                    writer.WriteLine("Stress area:                        " & txtAreaResistente.Text)
                    writer.WriteLine("Shank area:                         " & AreaGambo.Text)

                    writer.WriteLine("Property class:                     " & txtClasseResistenza.Text)
                    writer.WriteLine("Min. tensile strenght:              " & txtLimiteRottura.Text)
                    writer.WriteLine("Min. yeld strenght:                 " & txtLimiteSnervamento.Text)
                    writer.WriteLine("Target stress value:                " & txtStressAmmissibile.Text)
                    writer.WriteLine("Bolt modulus of elasticity:         " & txtModuloElasticita.Text)
                    writer.WriteLine("Outer diameter:                     " & txtDiametroEsterno.Text)
                    writer.WriteLine("Head contact area:                  " & txtAreaContattoSottoTesta.Text)
                    writer.WriteLine("Bolt lenght:                        " & txtLunghezzaBullone.Text)
                    writer.WriteLine("Thread lenght:                      " & txtLunghezzaFilettatura.Text)

                    writer.WriteLine("Section 1 name:                     " & DataGridView1.Rows(0).Cells(0).Value)
                    writer.WriteLine("Section 1 outer diameter:           " & DataGridView1.Rows(0).Cells(1).Value)
                    writer.WriteLine("Section 1 Thickness:                 " & DataGridView1.Rows(0).Cells(2).Value)
                    writer.WriteLine("Section 1 modulus of elasticity:    " & DataGridView1.Rows(0).Cells(3).Value)
                    writer.WriteLine("Section 1 Rm:                       " & DataGridView1.Rows(0).Cells(4).Value)
                    writer.WriteLine("Section 1 internal diameter:        " & DataGridView1.Rows(0).Cells(5).Value)

                    writer.WriteLine("Section 2 name:                     " & DataGridView1.Rows(1).Cells(0).Value)
                    writer.WriteLine("Section 2 outer diameter:           " & DataGridView1.Rows(1).Cells(1).Value)
                    writer.WriteLine("Section 2 Thickness:                 " & DataGridView1.Rows(1).Cells(2).Value)
                    writer.WriteLine("Section 2 modulus of elasticity:    " & DataGridView1.Rows(1).Cells(3).Value)
                    writer.WriteLine("Section 2 Rm:                       " & DataGridView1.Rows(1).Cells(4).Value)
                    writer.WriteLine("Section 2 internal diameter:        " & DataGridView1.Rows(1).Cells(5).Value)

                    writer.WriteLine("Section 3 name:                     " & DataGridView1.Rows(2).Cells(0).Value)
                    writer.WriteLine("Section 3 outer diameter:           " & DataGridView1.Rows(2).Cells(1).Value)
                    writer.WriteLine("Section 3 Thickness:                 " & DataGridView1.Rows(2).Cells(2).Value)
                    writer.WriteLine("Section 3 modulus of elasticity:    " & DataGridView1.Rows(2).Cells(3).Value)
                    writer.WriteLine("Section 3 Rm:                       " & DataGridView1.Rows(2).Cells(4).Value)
                    writer.WriteLine("Section 3 internal diameter:        " & DataGridView1.Rows(2).Cells(5).Value)

                    writer.WriteLine("Section 4 name:                     " & DataGridView1.Rows(3).Cells(0).Value)
                    writer.WriteLine("Section 4 outer diameter:           " & DataGridView1.Rows(3).Cells(1).Value)
                    writer.WriteLine("Section 4 Thickness:                 " & DataGridView1.Rows(3).Cells(2).Value)
                    writer.WriteLine("Section 4 modulus of elasticity:    " & DataGridView1.Rows(3).Cells(3).Value)
                    writer.WriteLine("Section 4 Rm:                       " & DataGridView1.Rows(3).Cells(4).Value)
                    writer.WriteLine("Section 4 internal diameter:        " & DataGridView1.Rows(3).Cells(5).Value)

                    writer.WriteLine("Section 5 name:                     " & DataGridView1.Rows(4).Cells(0).Value)
                    writer.WriteLine("Section 5 outer diameter:           " & DataGridView1.Rows(4).Cells(1).Value)
                    writer.WriteLine("Section 5 Thickness:                 " & DataGridView1.Rows(4).Cells(2).Value)
                    writer.WriteLine("Section 5 modulus of elasticity:    " & DataGridView1.Rows(4).Cells(3).Value)
                    writer.WriteLine("Section 5 Rm:                       " & DataGridView1.Rows(4).Cells(4).Value)
                    writer.WriteLine("Section 5 internal diameter:        " & DataGridView1.Rows(4).Cells(5).Value)

                    ' These last seven lines, 46–52, bring the total to 53. That is exactly the
                    ' minimum the project loader checks for, so adding a line here needs a
                    ' matching read and a higher count there.
                    writer.WriteLine("Coeff. of friction - head:          " & txtCoefficienteAttritoSottoTesta.Text)
                    writer.WriteLine("Coeff. of friction - thread:        " & txtCoefficienteAttritoFiletto.Text)
                    writer.WriteLine("Prevailing torque:                  " & txtCoppiaPrevalicazione.Text)
                    writer.WriteLine("Tightening factor:                  " & txtTighteningFactor.Text)
                    writer.WriteLine("Axially applied force:              " & txtValoreForzaAssialeEsterna.Text)
                    writer.WriteLine("Residual clamp force:               " & txtPrecaricoPerMotiviFunzionali.Text)
                    writer.WriteLine("Clamp force to prevent slippage:    " & txtValorePrecaricoEvitareSlittamento.Text)

                End Using

                ' Reached only after the Using block has closed and flushed the file.
                MessageBox.Show("File successfully saved.", "OK!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Catch ex As Exception
                MessageBox.Show("An error occurred during the saving process: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
    End Sub


    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        Dim openFileDialog As New OpenFileDialog()

        ' Apri la cartella "projects" (si assume che sia nella stessa cartella dell'eseguibile)
        openFileDialog.InitialDirectory = My.Computer.FileSystem.CurrentDirectory & "\projects\"
        ' Any file can be chosen, not only .txt. The only validation is the line-count check in
        ' PopulateTextBoxesFromFile.
        openFileDialog.Filter = "All files (*.*)|*.*"
        openFileDialog.FilterIndex = 1
        ' CurrentDirectory is the process working directory. Restoring it after the dialog closes
        ' means later dialogs build their InitialDirectory from the same folder, not from wherever
        ' the user browsed.
        openFileDialog.RestoreDirectory = True

        If openFileDialog.ShowDialog() = DialogResult.OK Then
            Dim filePath As String = openFileDialog.FileName
            ' Runs only on OK. A cancelled dialog leaves every control as it was.
            PopulateTextBoxesFromFile(filePath)
        End If
    End Sub


    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub GroupBox11_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox11.Enter

    End Sub

    Private Sub GroupBox10_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox10.Enter

    End Sub

    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        ' Button19 and Button15 both select TabPage2, and Button17 and Button14 both select
        ' TabPage3. Button18 returns to TabPage1 and Button16 to TabPage4.
        TabControl1.SelectedTab = TabPage2
    End Sub

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        TabControl1.SelectedTab = TabPage1
    End Sub

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        TabControl1.SelectedTab = TabPage3
    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        TabControl1.SelectedTab = TabPage4
    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        TabControl1.SelectedTab = TabPage2
    End Sub

    Private Sub Button14_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        TabControl1.SelectedTab = TabPage3
    End Sub

    ''' <summary>
    ''' Restores a project written by Button12_Click_2 purely by line position, without checking
    ''' labels. A file whose lines are shifted fills the wrong controls without any error. Any file
    ''' with 53 or more lines passes the check, and lines after index 52 are ignored.
    ''' </summary>
    Private Sub PopulateTextBoxesFromFile(filePath As String)
        ' Leggi tutto il testo dal file
        Dim lines As String() = File.ReadAllLines(filePath)

        ' Assicurati che ci siano abbastanza righe nel file
        If lines.Length >= 53 Then
            ' Assegna il testo alle text box corrispondenti
            txtDiametroBullone.Text = Mid(lines(1), 37).Trim()
            ' Mid is 1-based and takes the rest of the line from position 37, right after the
            ' 36-character label (38 for the thickness labels); a shorter line yields empty text.
            txtPassoFiletto.Text = Mid(lines(2), 37).Trim()
            ' From here on, values are not trimmed, so any trailing spaces in the file stay in the
            ' controls.
            txtDiametroPrimitivo.Text = Mid(lines(3), 37)
            txtDiametroNocciolo.Text = Mid(lines(4), 37)
            txtAreaResistente.Text = Mid(lines(5), 37)
            AreaGambo.Text = Mid(lines(6), 37)
            txtClasseResistenza.Text = Mid(lines(7), 37)
            txtLimiteRottura.Text = Mid(lines(8), 37)
            txtLimiteSnervamento.Text = Mid(lines(9), 37)
            txtStressAmmissibile.Text = Mid(lines(10), 37)
            txtModuloElasticita.Text = Mid(lines(11), 37)
            ' Setting txtDiametroBullone above already recalculated these two boxes. Because they
            ' are assigned after it, the values from the file replace the recalculated ones.
            txtDiametroEsterno.Text = Mid(lines(12), 37)
            txtAreaContattoSottoTesta.Text = Mid(lines(13), 37)
            txtLunghezzaBullone.Text = Mid(lines(14), 37)
            txtLunghezzaFilettatura.Text = Mid(lines(15), 37)

            ' The grid must already have at least five rows for indexes 0–4.
            DataGridView1.Rows(0).Cells(0).Value = Mid(lines(16), 37)
            DataGridView1.Rows(0).Cells(1).Value = Mid(lines(17), 37)
            DataGridView1.Rows(0).Cells(2).Value = Mid(lines(18), 38)
            DataGridView1.Rows(0).Cells(3).Value = Mid(lines(19), 37)
            DataGridView1.Rows(0).Cells(4).Value = Mid(lines(20), 37)
            DataGridView1.Rows(0).Cells(5).Value = Mid(lines(21), 37)

            DataGridView1.Rows(1).Cells(0).Value = Mid(lines(22), 37)
            DataGridView1.Rows(1).Cells(1).Value = Mid(lines(23), 37)
            DataGridView1.Rows(1).Cells(2).Value = Mid(lines(24), 38)
            DataGridView1.Rows(1).Cells(3).Value = Mid(lines(25), 37)
            DataGridView1.Rows(1).Cells(4).Value = Mid(lines(26), 37)
            DataGridView1.Rows(1).Cells(5).Value = Mid(lines(27), 37)

            DataGridView1.Rows(2).Cells(0).Value = Mid(lines(28), 37)
            DataGridView1.Rows(2).Cells(1).Value = Mid(lines(29), 37)
            DataGridView1.Rows(2).Cells(2).Value = Mid(lines(30), 38)
            DataGridView1.Rows(2).Cells(3).Value = Mid(lines(31), 37)
            DataGridView1.Rows(2).Cells(4).Value = Mid(lines(32), 37)
            DataGridView1.Rows(2).Cells(5).Value = Mid(lines(33), 37)

            DataGridView1.Rows(3).Cells(0).Value = Mid(lines(34), 37)
            DataGridView1.Rows(3).Cells(1).Value = Mid(lines(35), 37)
            DataGridView1.Rows(3).Cells(2).Value = Mid(lines(36), 38)
            DataGridView1.Rows(3).Cells(3).Value = Mid(lines(37), 37)
            DataGridView1.Rows(3).Cells(4).Value = Mid(lines(38), 37)
            DataGridView1.Rows(3).Cells(5).Value = Mid(lines(39), 37)

            DataGridView1.Rows(4).Cells(0).Value = Mid(lines(40), 37)
            DataGridView1.Rows(4).Cells(1).Value = Mid(lines(41), 37)
            DataGridView1.Rows(4).Cells(2).Value = Mid(lines(42), 38)
            DataGridView1.Rows(4).Cells(3).Value = Mid(lines(43), 37)
            DataGridView1.Rows(4).Cells(4).Value = Mid(lines(44), 37)
            DataGridView1.Rows(4).Cells(5).Value = Mid(lines(45), 37)

            txtCoefficienteAttritoSottoTesta.Text = Mid(lines(46), 37)
            txtCoefficienteAttritoFiletto.Text = Mid(lines(47), 37)
            txtCoppiaPrevalicazione.Text = Mid(lines(48), 37)
            txtTighteningFactor.Text = Mid(lines(49), 37)
            txtValoreForzaAssialeEsterna.Text = Mid(lines(50), 37)
            txtPrecaricoPerMotiviFunzionali.Text = Mid(lines(51), 37)
            txtValorePrecaricoEvitareSlittamento.Text = Mid(lines(52), 37)
        Else
            ' Se il file non ha abbastanza righe, mostra un messaggio d'errore
            MessageBox.Show("This file doesn't work.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click
        ' Apri una finestra di dialogo per scegliere il file
        Dim openFileDialog As New OpenFileDialog()

        ' Apri la cartella "custom-sections" (si assume che sia nella stessa cartella dell'eseguibile)
        openFileDialog.InitialDirectory = My.Computer.FileSystem.CurrentDirectory & "\custom-sections\"
        ' Imposta il filtro dei file
        openFileDialog.Filter = "All files (*.*)|*.*"
        openFileDialog.FilterIndex = 1
        ' As in the project dialogs, the process current directory is put back afterwards, keeping
        ' the custom-sections path stable for the next dialog.
        openFileDialog.RestoreDirectory = True

        ' Mostra la finestra di dialogo e verifica se l'utente ha premuto OK
        If openFileDialog.ShowDialog() = DialogResult.OK Then
            ' Ottieni il percorso del file dalla finestra di dialogo
            Dim filePath As String = openFileDialog.FileName
            ' Fills grid row 0 from the chosen section file, leaving the other rows as they are.
            PopulateTextBoxesFromFile1(filePath)

        End If
    End Sub


    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        ' Apri una finestra di dialogo per scegliere il file
        Dim openFileDialog As New OpenFileDialog()

        ' Apri la cartella "custom-sections" (si assume che sia nella stessa cartella dell'eseguibile)
        openFileDialog.InitialDirectory = My.Computer.FileSystem.CurrentDirectory & "\custom-sections\"
        ' Imposta il filtro dei file
        openFileDialog.Filter = "All files (*.*)|*.*"
        openFileDialog.FilterIndex = 1
        openFileDialog.RestoreDirectory = True

        ' Mostra la finestra di dialogo e verifica se l'utente ha premuto OK
        If openFileDialog.ShowDialog() = DialogResult.OK Then
            ' Ottieni il percorso del file dalla finestra di dialogo
            Dim filePath As String = openFileDialog.FileName
            ' Uses the same dialog setup as Button24. Only the routine that receives the path
            ' differs.
            PopulateTextBoxesFromFile5(filePath)


        End If
    End Sub

    Private Sub PopulateTextBoxesFromFile1(filePath As String)
        ' Leggi tutto il testo dal file
        Dim lines As String() = File.ReadAllLines(filePath)

        ' Assicurati che ci siano abbastanza righe nel file
        If lines.Length >= 7 Then
            ' Assegna il testo alle celle corrispondenti
            DataGridView1.Rows(0).Cells(0).Value = Mid(lines(1), 36, 24)
            ' Mid with a length takes at most that many characters from position 36: 24 for the
            ' name above, 12 for each number here, so longer values are cut. A 40-character line
            ' gives positions 36 to 40. A line shorter than 36 characters gives empty text.
            DataGridView1.Rows(0).Cells(1).Value = Mid(lines(2), 36, 12)
            DataGridView1.Rows(0).Cells(2).Value = Mid(lines(3), 36, 12)
            DataGridView1.Rows(0).Cells(3).Value = Mid(lines(4), 36, 12)
            DataGridView1.Rows(0).Cells(4).Value = Mid(lines(5), 36, 12)
            DataGridView1.Rows(0).Cells(5).Value = Mid(lines(6), 36, 12)
        Else
            ' Se il file non ha abbastanza righe, mostra un messaggio d'errore
            MessageBox.Show("This file doesn't work.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    ''' <summary>
    ''' Same seven-line layout and character limits as PopulateTextBoxesFromFile1, but writes grid
    ''' row 1.
    ''' </summary>
    Private Sub PopulateTextBoxesFromFile2(filePath As String)
        ' Leggi tutto il testo dal file
        Dim lines As String() = File.ReadAllLines(filePath)

        ' Assicurati che ci siano abbastanza righe nel file
        If lines.Length >= 7 Then
            ' Assegna il testo alle celle corrispondenti
            DataGridView1.Rows(1).Cells(0).Value = Mid(lines(1), 36, 24)
            ' Numeric cells take up to 12 characters starting at position 36, the same as row 0.
            DataGridView1.Rows(1).Cells(1).Value = Mid(lines(2), 36, 12)
            DataGridView1.Rows(1).Cells(2).Value = Mid(lines(3), 36, 12)
            DataGridView1.Rows(1).Cells(3).Value = Mid(lines(4), 36, 12)
            DataGridView1.Rows(1).Cells(4).Value = Mid(lines(5), 36, 12)
            DataGridView1.Rows(1).Cells(5).Value = Mid(lines(6), 36, 12)
        Else
            ' Se il file non ha abbastanza righe, mostra un messaggio d'errore
            MessageBox.Show("This file doesn't work.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    ''' <summary>
    ''' Same seven-line layout and character limits as PopulateTextBoxesFromFile1, but writes grid
    ''' row 2.
    ''' </summary>
    Private Sub PopulateTextBoxesFromFile3(filePath As String)
        ' Leggi tutto il testo dal file
        Dim lines As String() = File.ReadAllLines(filePath)

        ' Assicurati che ci siano abbastanza righe nel file
        If lines.Length >= 7 Then
            ' Assegna il testo alle celle corrispondenti
            DataGridView1.Rows(2).Cells(0).Value = Mid(lines(1), 36, 24)
            ' A file with fewer than seven lines leaves row 2 unchanged and shows the error
            ' message instead.
            DataGridView1.Rows(2).Cells(1).Value = Mid(lines(2), 36, 12)
            DataGridView1.Rows(2).Cells(2).Value = Mid(lines(3), 36, 12)
            DataGridView1.Rows(2).Cells(3).Value = Mid(lines(4), 36, 12)
            DataGridView1.Rows(2).Cells(4).Value = Mid(lines(5), 36, 12)
            DataGridView1.Rows(2).Cells(5).Value = Mid(lines(6), 36, 12)
        Else
            ' Se il file non ha abbastanza righe, mostra un messaggio d'errore
            MessageBox.Show("This file doesn't work.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub


End Class
