''' <summary>
''' Lets the user pick two friction coefficients, one under the head and one in the thread, from a
''' fixed-width text table of material pairs, and passes them to Form2. On load both list boxes get
''' the same descriptions from the file. Selecting an entry rereads the file, finds the line at that
''' position, and fills maximum, mean and minimum boxes. The mean is copied into the result box, and
''' the radio buttons can swap in another value. Button1 sends both results to Form2 and closes only
''' when both are filled.
''' </summary>
Public Class Form7
    ''' <summary>
    ''' Scratch buffer for the line being scanned by either selection handler.
    ''' </summary>
    Dim record As String
    Dim record1 As String
    Private Sub Form7_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim percorso As String
        percorso = My.Computer.FileSystem.CurrentDirectory & "\database\virgola\coeff-attrito-materiali.txt"

        Dim temp As String

        Using reader As New System.IO.StreamReader(percorso)
            ' Discards the header line so list index 0 matches the first data line.
            temp = reader.ReadLine()

            Do While reader.EndOfStream <> True
                temp = reader.ReadLine()
                Dim rstr As String
                ' Each data line must be at least 76 characters, or Substring throws.
                rstr = temp.Substring(0, 76)

                ListBox1.Items.Add(rstr)


            Loop
        End Using 'termina l'utilizzo del file aperto.txt


        ' Second pass over the same file, giving ListBox2 the same items in the same order as
        ' ListBox1.
        Using reader As New System.IO.StreamReader(percorso)
            temp = reader.ReadLine()

            Do While reader.EndOfStream <> True
                temp = reader.ReadLine()
                Dim rstr As String
                rstr = temp.Substring(0, 76)
                ListBox2.Items.Add(rstr)

            Loop
        End Using 'termina l'utilizzo del file aperto.txt

    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        Dim matchString As String = ""
        Dim scelta As Integer
        Dim percorso As String
        Dim coeff1 As Double
        Dim coeff2 As Double
        Dim i As Integer
        i = 1
        ' SelectedIndex is zero-based and i counts data lines from 1. For example, index 2 matches
        ' the third data line. A cleared selection (-1) matches nothing, so both coefficients stay
        ' 0.
        scelta = ListBox1.SelectedIndex + 1


        percorso = My.Computer.FileSystem.CurrentDirectory & "\database\virgola\coeff-attrito-materiali.txt"

        Using reader As New System.IO.StreamReader(percorso)
            record = reader.ReadLine()

            Do While reader.EndOfStream <> True
                record = reader.ReadLine()

                If i = scelta Then
                    matchString = (record.Substring(0, 76))
                    ' The two fields at columns 77–84 and 90–97 are converted implicitly to Double
                    ' with the current culture, so a line needs at least 98 characters and numeric
                    ' text there.
                    coeff1 = (record.Substring(77, 8))
                    coeff2 = (record.Substring(90, 8))
                End If
                i = i + 1
            Loop

        End Using

        txtValoreMassimoSottoTesta.Text = coeff1
        ' Example: 0.20 and 0.10 give a mean of 0.15. Setting this text raises its TextChanged
        ' handler, which copies the mean into the result box.
        txtValoreMedioSottoTesta.Text = (coeff1 + coeff2) / 2
        txtValoreMinimoSottoTesta.Text = coeff2

    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        ' Only the button being checked copies a value, so unchecking the previous one leaves the
        ' result unchanged.
        If RadioButton1.Checked = True Then
            txtCoefficienteAttritoSottoTesta.Text = txtValoreMassimoSottoTesta.Text
        End If
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        If RadioButton2.Checked = True Then
            txtCoefficienteAttritoSottoTesta.Text = txtValoreMedioSottoTesta.Text
        End If
    End Sub

    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        If RadioButton3.Checked = True Then
            txtCoefficienteAttritoSottoTesta.Text = txtValoreMinimoSottoTesta.Text
        End If
    End Sub

    Private Sub ListBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox2.SelectedIndexChanged
        Dim matchString As String = ""
        Dim scelta As Integer
        Dim percorso As String
        Dim coeff1 As Double
        Dim coeff2 As Double
        Dim i As Integer

        i = 1
        ' Same lookup as the under-head handler, writing to the thread boxes instead.
        scelta = ListBox2.SelectedIndex + 1


        percorso = My.Computer.FileSystem.CurrentDirectory & "\database\virgola\coeff-attrito-materiali.txt"

        Using reader As New System.IO.StreamReader(percorso)
            ' The header goes into record1, while the data lines below reuse record.
            record1 = reader.ReadLine()

            Do While reader.EndOfStream <> True
                record = reader.ReadLine()

                If i = scelta Then
                    matchString = (record.Substring(0, 76))
                    coeff1 = (record.Substring(77, 8))
                    coeff2 = (record.Substring(90, 8))
                End If
                i = i + 1
            Loop

        End Using

        txtValoreMassimoFiletto.Text = coeff1
        txtValoreMedioFiletto.Text = (coeff1 + coeff2) / 2
        txtValoreMinimoFiletto.Text = coeff2

    End Sub

    Private Sub RadioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged
        If RadioButton4.Checked = True Then
            txtCoefficienteAttritoFiletto.Text = txtValoreMassimoFiletto.Text
        End If
    End Sub

    Private Sub RadioButton5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.CheckedChanged
        If RadioButton5.Checked = True Then
            txtCoefficienteAttritoFiletto.Text = txtValoreMedioFiletto.Text
        End If
    End Sub

    Private Sub RadioButton6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton6.CheckedChanged
        If RadioButton6.Checked = True Then
            txtCoefficienteAttritoFiletto.Text = txtValoreMinimoFiletto.Text
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Only checks that the text is non-empty, not that it is numeric.
        If (txtCoefficienteAttritoSottoTesta.Text = "") Then
            MsgBox("inserire il coefficiente di attrito sotto testa")
        ElseIf (txtCoefficienteAttritoFiletto.Text = "") Then
            MsgBox("inserire il coefficiente di attrito nella filettatura")
        Else
            ' Writes into Form2's default instance before this form closes.
            Form2.txtCoefficienteAttritoSottoTesta.Text = txtCoefficienteAttritoSottoTesta.Text
            Form2.txtCoefficienteAttritoFiletto.Text = txtCoefficienteAttritoFiletto.Text
            Me.Close()
        End If
    End Sub

    Private Sub txtValoreMedioSottoTesta_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtValoreMedioSottoTesta.TextChanged
        ' Makes the mean the default result whenever a new material is selected, overriding any
        ' earlier radio choice.
        txtCoefficienteAttritoSottoTesta.Text = txtValoreMedioSottoTesta.Text
    End Sub

    Private Sub txtValoreMedioFiletto_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtValoreMedioFiletto.TextChanged
        ' Same default-to-mean behaviour for the thread coefficient.
        txtCoefficienteAttritoFiletto.Text = txtValoreMedioFiletto.Text
    End Sub

    Private Sub GroupBox2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox2.Enter

    End Sub
End Class
