Imports System.IO
Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents Button31 As System.Windows.Forms.Button
    Friend WithEvents Button32 As System.Windows.Forms.Button
    Friend WithEvents Button33 As System.Windows.Forms.Button
    Friend WithEvents Button34 As System.Windows.Forms.Button
    Friend WithEvents Button35 As System.Windows.Forms.Button

    ''' <summary>
    ''' Reads the input two characters at a time, looks each pair up in decryptionMap and joins the
    ''' results in order, so 20 input characters give 20 lookups of 10 pairs. An odd-length input
    ''' makes the last Substring call run past the end.
    ''' </summary>
    Public Function DecryptDate(ByVal encryptedString As String) As String
        Dim returnString As String = ""
        For index = 0 To encryptedString.Length - 1 Step 2
            Dim currSubstring As String = encryptedString.Substring(index, 2)
            returnString += CStr(decryptionMap(currSubstring))
        Next
        Return returnString
    End Function


    ''' <summary>
    ''' Reads the three text boxes as Doubles in the current culture, so non-numeric text raises a
    ''' type mismatch (error 13), which Button4_Click catches. Double division by zero gives
    ''' Infinity, not an error. For example, a force of 1000, a friction coefficient of 0.2 and 2
    ''' contact surfaces give 1000 / 0.2 / 2 = 2500.
    ''' </summary>
    Private Sub CalcolaETextbox39()
        Dim finalvalue3 As Double

        finalvalue3 = txtValoreForzaTrasversaleApplicata.Text / txtCoeffienteAttritoTraSuperfici.Text / txtNumeroSuperficiContatto.Text

        txtValorePrecaricoEvitareSlittamento.Text = finalvalue3
    End Sub

    Private Sub txtPassoFiletto_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPassoFiletto.TextChanged

    End Sub
    Private Sub ADOBindingSource_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' The handler label is also reached by falling through after a successful calculation.
        ' Err.Number is then 0 and no message appears.
        On Error GoTo Err_Handler

        CalcolaETextbox39()
Err_Handler:
        If Err.Number = 13 Then

            MsgBox("You've entered invalid characters")
        End If
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub ComboBox7_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Fills the tightening-factor list from tf.txt under the current directory. It also sets up
    ''' the six-column section grid with its fixed rows.
    ''' </summary>
    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        '_____________________Corpo per lista di tighteningfactor

        Dim tf_file As String = My.Computer.FileSystem.CurrentDirectory + _
                          "\database\virgola\tf.txt"

        Dim record As String
        Dim testo As String
        Using sr As StreamReader = New StreamReader(tf_file)
            ' The first line is read and discarded, so the file's first line never becomes a list
            ' item. List index 0 is therefore the second line of the file, which
            ' ListBox1_SelectedIndexChanged relies on.
            record = sr.ReadLine()

            While sr.EndOfStream = False

                record = sr.ReadLine()

                ' Every data line must be at least 137 characters long, or Substring throws. No
                ' handler catches that error here.
                testo = record.Substring(0, 137)
                ListBox1.Items.Add(testo)


            End While
        End Using

        Me.DataGridView1.ColumnCount = 6
        Me.DataGridView1.Columns.Item(0).HeaderText = "Description"
        Me.DataGridView1.Columns.Item(1).HeaderText = "External diameter (mm)"
        Me.DataGridView1.Columns.Item(2).HeaderText = "Thickness (mm)"
        Me.DataGridView1.Columns.Item(3).HeaderText = "Young's Modulus (N/mm2)"
        Me.DataGridView1.Columns.Item(4).HeaderText = "Yield strenght (N/mm2)"
        Me.DataGridView1.Columns.Item(5).HeaderText = "Internal diameter (mm)"
        ' Five editable sections are added, then a "-" row, giving rows 0 to 5. Rows(6) exists
        ' only if the grid shows its new-row entry after these six rows.
        Me.DataGridView1.Rows.Add("Section 1", "0", "0", "0", "0", "0")
        Me.DataGridView1.Rows.Add("Section 2", "0", "0", "0", "0", "0")
        Me.DataGridView1.Rows.Add("Section 3", "0", "0", "0", "0", "0")
        Me.DataGridView1.Rows.Add("Section 4", "0", "0", "0", "0", "0")
        Me.DataGridView1.Rows.Add("Section 5", "0", "0", "0", "0", "0")
        Me.DataGridView1.Rows.Add("-", "0", "0", "0", "0", "0")

        Me.DataGridView1.Rows(5).ReadOnly = True
        Me.DataGridView1.Rows(6).ReadOnly = True
        ' White text on row 5 hides its values. White selection colour on rows 5 and 6 keeps them
        ' from looking selected.
        Me.DataGridView1.Rows(5).DefaultCellStyle.ForeColor = Color.White
        Me.DataGridView1.Rows(5).DefaultCellStyle.SelectionBackColor = Color.White
        Me.DataGridView1.Rows(6).DefaultCellStyle.SelectionBackColor = Color.White


        ' Turning off sorting keeps the rows in their fixed positions, so Rows(5) and Rows(6) stay
        ' the rows styled above.
        For Each column As DataGridViewColumn In DataGridView1.Columns
            column.SortMode = DataGridViewColumnSortMode.NotSortable
        Next

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' The default form instance is used, so repeated clicks reuse the same Form3 rather than
        ' creating new ones. The same applies to Form4, Form5 and Form7 below.
        Form3.Show()

    End Sub

    Private Sub ComboBox4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Form4.Show()

    End Sub

    Private Sub ComboBox31_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        ' i counts the data lines after the skipped first line, starting at 1. lindex shifts the
        ' zero-based selection to match that count, so list item k matches the k-th data line.
        ' With no selection, lindex is 0, nothing matches, and the box shows 0.
        Dim i As Integer = 1
        Dim lindex As Integer = ListBox1.SelectedIndex + 1
        Dim tighteningfactor As Double
        Dim string1 As String = ""
        Dim line As String = "1,25"


        string1 = My.Computer.FileSystem.CurrentDirectory + _
        "\database\virgola\tf.txt"


        Dim record1 As String

        Using sr As System.IO.StreamReader = New System.IO.StreamReader(string1)
            record1 = sr.ReadLine()

            While sr.EndOfStream = False

                record1 = sr.ReadLine()
                If i = lindex Then
                    ' Takes the five characters at offsets 139 to 143, so lines must be at least
                    ' 144 characters long. The comma is swapped for a period because Val only
                    ' reads a period as the decimal point. For example, "1,25 " becomes 1.25.
                    tighteningfactor = Val(Replace(record1.Substring(139, 5), ",", "."))

                End If

                i += 1

            End While
        End Using


        txtTighteningFactor.Text = tighteningfactor
    End Sub



    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Form5.Show()
    End Sub

    Private Sub Label42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label42.Click
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Form7.Show()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        On Error GoTo Err_Handler

        Dim i As Long
        '_________________Corpo della barra di progresso
        If ProgressBar1.Value = ProgressBar1.Maximum Then
            ProgressBar1.Value = ProgressBar1.Minimum
        End If
        For i = 1 To 5000
            ProgressBar1.Increment(1)
        Next i

        ' The text is compared with a number, so an empty or non-numeric diameter raises error 13.
        ' That jumps to the handler and shows the invalid-characters message instead of this one.
        If txtDiametroBullone.Text = 0 Then
            MsgBox("Insert the bolt diameter")
            Exit Sub
        End If
        If txtClasseResistenza.Text = "" Then
            MsgBox("insert the bolt property class")
            Exit Sub
        End If
        If txtModuloElasticita.Text = "" Then
            MsgBox("Insert the modulus of elasticity")
            Exit Sub
        End If
        If txtLunghezzaBullone.Text = "" Then
            MsgBox("Insert the bolt length")
            Exit Sub
        End If
        If txtLunghezzaFilettatura.Text = "" Then
            MsgBox("Insert the bolt thread length")
            Exit Sub
        End If
        If txtCoefficienteAttritoFiletto.Text = "" Then
            MsgBox("Insert the coefficient of friction in the thread")
            Exit Sub
        End If
        If txtCoefficienteAttritoSottoTesta.Text = "" Then
            MsgBox("Insert the coefficient of friction under the bolt head")
            Exit Sub
        End If
        If txtTighteningFactor.Text = "" Then
            MsgBox("Insert the tightening factor")
            Exit Sub
        End If
        If txtCoppiaPrevalicazione.Text = "" Then
            MsgBox("Insert the prevailing torque (digit 0 if not present)")
            Exit Sub
        End If

        ' These range checks convert the text to a number for each comparison. The modulus must be
        ' above 0 and at most 999999, and both lengths above 0 and at most 4000 mm.
        If txtModuloElasticita.Text > 999999 Or txtModuloElasticita.Text <= 0 Then
            MsgBox("Insert a proper bolt modulus of elasticity value")
            Exit Sub
        End If
        If txtLunghezzaBullone.Text > 4000 Or txtLunghezzaBullone.Text <= 0 Then
            MsgBox("Insert a proper bolt length value")
            Exit Sub
        End If
        If txtLunghezzaFilettatura.Text > 4000 Or txtLunghezzaFilettatura.Text <= 0 Then
            MsgBox("Insert a proper thread length value")
            Exit Sub
        End If
        ' Both friction coefficients must be greater than 0 and at most 1. A value of exactly 1
        ' passes.
        If txtCoefficienteAttritoSottoTesta.Text > 1 Or txtCoefficienteAttritoSottoTesta.Text <= 0 Then
            MsgBox("Insert a proper coefficient of friction under the head value")
            Exit Sub
        End If
        If txtCoefficienteAttritoFiletto.Text > 1 Or txtCoefficienteAttritoFiletto.Text <= 0 Then
            MsgBox("Insert a proper coefficient of friction in the threads value")
            Exit Sub
        End If
        If txtCoppiaPrevalicazione.Text < 0 Then
            MsgBox("Insert a proper prevailing torque value")
            Exit Sub
        End If
        ' The external force, the functional preload and TextBox14 are only checked for being
        ' negative, not for being empty. An empty box therefore ends in the error-13 message.
        If txtValoreForzaAssialeEsterna.Text < 0 Then
            MsgBox("Insert a proper external force value")
            Exit Sub
        End If
        If txtPrecaricoPerMotiviFunzionali.Text < 0 Then
            MsgBox("Insert a proper preload required for functional reasons value")
            Exit Sub
        End If
        If TextBox14.Text < 0 Then
            MsgBox("Insert a proper lower limit of the dynamic force value")
            Exit Sub
        End If


        Const subKey1 As String = "Software\App"
        Const recordKey As String = "Record"

        ' Reads the Record value under HKEY_CURRENT_USER\Software\App. The value is decoded with
        ' DecryptDate and parsed as a date. Form8 opens for any diameter while the current time is
        ' within 365 days of that date. After that, only the text "20" is accepted.
        Dim registry1 As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(subKey1)

        If registry1 IsNot Nothing Then
            Dim recordData As String = registry1.GetValue(recordKey)

            If recordData IsNot Nothing Then
                Dim record As Date
                Dim orig = DecryptDate(recordData.ToString())


                ' If the decoded text does not parse as a date, no branch runs. No form opens and
                ' no message is shown.
                If Date.TryParse(orig, record) Then
                    Dim license As Date = record.AddDays(365)

                    If Date.Compare(Date.Now, license) > 0 Then
                        ' The diameter is compared as text, so only exactly "20" passes. "20.0" or
                        ' " 20" is refused.
                        If txtDiametroBullone.Text <> "20" Then
                            MsgBox("You are using the Lite version. Please select an M20 bolt or activate the PRO License.")
                            Exit Sub
                        ElseIf txtDiametroBullone.Text = "20" Then
                            Form8.Show()
                        End If

                    Else
                        Form8.Show()
                    End If
                End If
            End If
            registry1.Close()

        Else
            ' With no Software\App key, the same diameter rule applies as after the 365 days have
            ' passed.
            If txtDiametroBullone.Text <> "20" Then
                MsgBox("You are using the Lite version. Please select an M20 bolt or activate the PRO License.")
                Exit Sub
            ElseIf txtDiametroBullone.Text = "20" Then
                Form8.Show()
            End If
        End If


Err_Handler:
        ' Fallthrough reaches this label with Err.Number 0 and shows nothing. Any other runtime
        ' error, such as one from Form8.Show, shows its description.
        If Err.Number = 13 Then

            MsgBox("You've entered invalid characters")
        ElseIf Err.Number <> 0 Then
            MsgBox(Err.Description)
        End If


    End Sub

    Private Sub txtStressAmmissibile_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtStressAmmissibile.TextChanged
    End Sub

    Private Sub GroupBox3_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox3.Enter
    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        If RadioButton1.Checked = True Then
            ' Sets the outer diameter to 1.5 times the bolt diameter. The local decimal separator
            ' is replaced with a period so Val reads it.
            txtDiametroEsterno.Text = Val(Replace(txtDiametroBullone.Text, Globalization.NumberFormatInfo.CurrentInfo.NumberDecimalSeparator, ".")) * 1.5
            ' Computes the ring area between the outer and bolt diameters with pi taken as 3.14.
            ' For d = 20: 15 × 15 × 3.14 − 10 × 10 × 3.14 = 706.5 − 314 = 392.5. This runs only
            ' when the button becomes checked, so a later diameter change is not reflected.
            txtAreaContattoSottoTesta.Text = (Val(Replace(txtDiametroBullone.Text, Globalization.NumberFormatInfo.CurrentInfo.NumberDecimalSeparator, ".")) / 2) * 1.5 * ((Val(Replace(txtDiametroBullone.Text, Globalization.NumberFormatInfo.CurrentInfo.NumberDecimalSeparator, ".")) / 2) * 1.5) * 3.14 - (Val(Replace(txtDiametroBullone.Text, Globalization.NumberFormatInfo.CurrentInfo.NumberDecimalSeparator, ".")) / 2) * ((Val(Replace(txtDiametroBullone.Text, Globalization.NumberFormatInfo.CurrentInfo.NumberDecimalSeparator, ".")) / 2)) * 3.14
        End If
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        If RadioButton2.Checked = True Then
            ' Does the same calculation as RadioButton1 with the same 1.5 factor, so both options
            ' give identical results.
            txtDiametroEsterno.Text = Val(Replace(txtDiametroBullone.Text, Globalization.NumberFormatInfo.CurrentInfo.NumberDecimalSeparator, ".")) * 1.5
            txtAreaContattoSottoTesta.Text = (Val(Replace(txtDiametroBullone.Text, Globalization.NumberFormatInfo.CurrentInfo.NumberDecimalSeparator, ".")) / 2) * 1.5 * ((Val(Replace(txtDiametroBullone.Text, Globalization.NumberFormatInfo.CurrentInfo.NumberDecimalSeparator, ".")) / 2) * 1.5) * 3.14 - (Val(Replace(txtDiametroBullone.Text, Globalization.NumberFormatInfo.CurrentInfo.NumberDecimalSeparator, ".")) / 2) * ((Val(Replace(txtDiametroBullone.Text, Globalization.NumberFormatInfo.CurrentInfo.NumberDecimalSeparator, ".")) / 2)) * 3.14
        End If
    End Sub

    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        If RadioButton3.Checked = True Then
            ' Uses a factor of 1.87. For d = 20, the outer diameter is 37.4 and the area is 18.7 ×
            ' 18.7 × 3.14 − 314 = 1098.0266 − 314 = 784.0266.
            txtDiametroEsterno.Text = Val(Replace(txtDiametroBullone.Text, Globalization.NumberFormatInfo.CurrentInfo.NumberDecimalSeparator, ".")) * 1.87
            txtAreaContattoSottoTesta.Text = (Val(Replace(txtDiametroBullone.Text, Globalization.NumberFormatInfo.CurrentInfo.NumberDecimalSeparator, ".")) / 2) * 1.87 * ((Val(Replace(txtDiametroBullone.Text, Globalization.NumberFormatInfo.CurrentInfo.NumberDecimalSeparator, ".")) / 2) * 1.87) * 3.14 - (Val(Replace(txtDiametroBullone.Text, Globalization.NumberFormatInfo.CurrentInfo.NumberDecimalSeparator, ".")) / 2) * ((Val(Replace(txtDiametroBullone.Text, Globalization.NumberFormatInfo.CurrentInfo.NumberDecimalSeparator, ".")) / 2)) * 3.14
        End If
    End Sub


End Class
