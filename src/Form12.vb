' Fills two list boxes with material names read from a fixed-width friction-coefficient text file,
' skipping its first line as a header. Picking an entry rereads the file to fetch that row's
' maximum and minimum. It shows them along with their mean, for the under-head coefficient
' (ListBox1) or the thread coefficient (ListBox2). The radio buttons choose which of the three
' values goes into each chosen-coefficient box. Button1 copies both chosen values to Form11 and
' closes the form.
Imports System.IO

Public Class Form12

    ''' <summary>
    ''' Both fields are shared by the list handlers, though Form12_Load declares its own local
    ''' record in each loop.
    ''' </summary>
    Dim [record], record1 As String

    ''' <summary>
    ''' Both lists get the same names in file order, so a list position maps to the same data row in
    ''' either handler.
    ''' </summary>
    Private Sub Form12_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        'READ A CSV FILE inside the list box 1
        Dim percorso As String
        percorso = My.Computer.FileSystem.CurrentDirectory & "\database\virgola\coeff-attrito-materiali.txt"

        Using reader As New StreamReader(percorso)
            Dim [record] As String = reader.ReadLine
            Do Until reader.EndOfStream

                record = reader.ReadLine

                Dim nome As String
                ' Every data line must be at least 76 characters long, or Substring throws;
                ' characters 0 to 75 hold the padded material name.
                nome = [record].Substring(0, 76)
                ListBox1.Items.Add(nome)

            Loop
        End Using


        Using reader As New StreamReader(percorso)
            Dim [record] As String = reader.ReadLine

            Do Until reader.EndOfStream

                record = reader.ReadLine

                Dim nome As String
                nome = [record].Substring(0, 76)
                ListBox2.Items.Add(nome)

            Loop
        End Using

    End Sub


    Private Sub ListBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox1.SelectedIndexChanged

        Dim ind As Integer
        Dim str As String = ""
        Dim percorso As String


        Dim max As Double
        Dim min As Double

        Dim i As Integer = 1

        ' The header is read before counting starts and i begins at 1, so list index 0 matches the
        ' first data line. If the selection is cleared, SelectedIndex is -1 and ind is 0, which no
        ' row matches. Max and min then stay 0.
        ind = ListBox1.SelectedIndex + 1

        percorso = My.Computer.FileSystem.CurrentDirectory & "\database\virgola\coeff-attrito-materiali.txt"

        Using reader As New StreamReader(percorso)
            [record] = reader.ReadLine
            Do Until reader.EndOfStream
                [record] = reader.ReadLine
                If i = ind Then
                    str = [record].Substring(0, 76)

                    ' Maximum is in characters 77 to 84 and minimum in 90 to 97; the implicit
                    ' String-to-Double conversion uses the current culture's number format.
                    max = [record].Substring(77, 8)
                    min = [record].Substring(90, 8)


                End If

                i = i + 1
            Loop

        End Using

        txtCoefficienteAttritoTestaMax.Text = max

        ' For example, max 0.20 and min 0.10 give a mean of 0.15. Setting this text fires the
        ' mean's TextChanged handler.
        txtCoefficienteAttritoTestaMedio.Text = (max + min) / 2

        txtCoefficienteAttritoTestaMin.Text = min
        ' The mean's handler has copied the mean; a checked maximum or minimum takes its place.
        RadioButton1_CheckedChanged(RadioButton1, e)
        RadioButton3_CheckedChanged(RadioButton3, e)

    End Sub

    ''' <summary>
    ''' Each of these handlers acts only when its button is checked, so calling it directly for an
    ''' unchecked button changes nothing.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        If RadioButton1.Checked = True Then

            txtCoefficienteAttritoSottoTesta.Text = txtCoefficienteAttritoTestaMax.Text

        End If
    End Sub

    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton2.CheckedChanged

        If RadioButton2.Checked = True Then

            txtCoefficienteAttritoSottoTesta.Text = txtCoefficienteAttritoTestaMedio.Text


        End If
    End Sub

    Private Sub RadioButton3_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton3.CheckedChanged

        If RadioButton3.Checked = True Then

            txtCoefficienteAttritoSottoTesta.Text = txtCoefficienteAttritoTestaMin.Text


        End If
    End Sub

    Private Sub ListBox2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox2.SelectedIndexChanged

        Dim ind As Integer
        Dim str As String = ""
        Dim percorso As String = ""
        Dim max As Double
        Dim min As Double


        Dim i As Integer = 1

        ind = ListBox2.SelectedIndex + 1

        percorso = My.Computer.FileSystem.CurrentDirectory & "\database\virgola\coeff-attrito-materiali.txt"

        Using reader As New StreamReader(percorso)
            ' Here the header goes into record1, and the data lines go into the shared record
            ' field.
            record1 = reader.ReadLine
            Do Until reader.EndOfStream
                [record] = reader.ReadLine
                If i = ind Then
                    str = [record].Substring(0, 76)
                    max = [record].Substring(77, 8)
                    min = [record].Substring(90, 8)


                End If

                i = i + 1
            Loop

        End Using

        txtCoefficienteAttitoFilettoMax.Text = max

        txtCoefficienteAttritoFilettoMedio.Text = (max + min) / 2

        txtCoefficienteAttritoFilettoMin.Text = min
        ' RadioButton5 needs no call, since the mean's TextChanged handler has already copied the
        ' mean into the thread box.
        RadioButton4_CheckedChanged(RadioButton4, e)
        RadioButton6_CheckedChanged(RadioButton6, e)

    End Sub

    Private Sub RadioButton4_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton4.CheckedChanged
        If RadioButton4.Checked = True Then

            txtCoefficienteAttritoFiletto.Text = txtCoefficienteAttitoFilettoMax.Text


        End If
    End Sub

    Private Sub RadioButton5_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton5.CheckedChanged
        If RadioButton5.Checked = True Then

            txtCoefficienteAttritoFiletto.Text = txtCoefficienteAttritoFilettoMedio.Text


        End If
    End Sub

    Private Sub RadioButton6_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton6.CheckedChanged
        If RadioButton6.Checked = True Then

            txtCoefficienteAttritoFiletto.Text = txtCoefficienteAttritoFilettoMin.Text

        End If
    End Sub

    ''' <summary>
    ''' Copies the two chosen coefficients as text, unchanged, into Form11's default instance before
    ''' closing.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Form11.txtCoefficienteAttritoSottoTesta.Text = txtCoefficienteAttritoSottoTesta.Text
        Form11.txtCoefficienteAttritoFiletto.Text = txtCoefficienteAttritoFiletto.Text
        Me.Close()

    End Sub

    ''' <summary>
    ''' Any change to the mean copies it into the chosen coefficient; the list handlers then put
    ''' back a checked maximum or minimum.
    ''' </summary>
    Private Sub txtCoefficienteAttritoTestaMedio_TextChanged(sender As Object, e As EventArgs) Handles txtCoefficienteAttritoTestaMedio.TextChanged
        txtCoefficienteAttritoSottoTesta.Text = txtCoefficienteAttritoTestaMedio.Text

    End Sub

    ''' <summary>
    ''' Mirrors the under-head mean handler for the thread coefficient.
    ''' </summary>
    Private Sub txtCoefficienteAttritoFilettoMedio_TextChanged(sender As Object, e As EventArgs) Handles txtCoefficienteAttritoFilettoMedio.TextChanged
        txtCoefficienteAttritoFiletto.Text = txtCoefficienteAttritoFilettoMedio.Text
    End Sub
End Class
