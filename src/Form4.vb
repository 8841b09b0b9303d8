''' <summary>
''' Property class selection, shown by Form2's Button2. The class list comes from classi.txt, as in
''' Form11. SAVE hands class, Rm, Rp and the target stress (Rp x 0,9 x safety factor) back to Form2.
''' </summary>
Public Class Form4

    Private Sub Form4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The first line of classi.txt is a header; list item i matches data line i+1.
        Dim percorso1 As String = My.Computer.FileSystem.CurrentDirectory & "\database\virgola\classi.txt"
        Dim riga1 As String
        ListBox1.Items.Clear()
        Using reader1 As New System.IO.StreamReader(percorso1)
            riga1 = reader1.ReadLine
            Do While Not reader1.EndOfStream
                riga1 = reader1.ReadLine
                ' Each data line must be at least 6 characters long, or Substring throws; Load has
                ' no error handler to catch that.
                Dim classe1 As String = riga1.Substring(0, 6)
                ListBox1.Items.Add(classe1)
            Loop
        End Using
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        Dim codice As String = ""
        Dim rottura As Double
        Dim snervamento As Double
        Dim contatore As Integer = 1
        ' The counter starts at 1 for the first data line, so index + 1 picks that line. With no
        ' selection the index is −1, nothing matches, and the boxes get an empty class and 0.
        Dim scelta As Integer = ListBox1.SelectedIndex + 1
        Dim record As String

        Dim percorso As String = My.Computer.FileSystem.CurrentDirectory & "\database\virgola\classi.txt"
        Using reader As New System.IO.StreamReader(percorso)
            record = reader.ReadLine
            Do While Not reader.EndOfStream
                record = reader.ReadLine
                If contatore = scelta Then
                    ' Same columns as Form11: code 0-5, tensile 9-14, yield 18-23.
                    codice = record.Substring(0, 6)
                    ' Assigning the substring to a Double converts it with the current culture.
                    ' The line must reach at least column 23.
                    rottura = record.Substring(9, 6)
                    snervamento = record.Substring(18, 6)
                End If
                contatore = contatore + 1
            Loop
        End Using

        ' Trim strips the padding from the fixed-width code field.
        txtClasseResistenza.Text = Trim(codice)
        txtLimiteRottura.Text = rottura
        txtLimiteSnervamento.Text = snervamento
    End Sub

    Private Sub txtCoefficienteSicurezza_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCoefficienteSicurezza.TextChanged
        ' TextChanged fires on every keystroke, so the message repeats while the text holds a dot.
        If InStr(txtCoefficienteSicurezza.Text, ".") > 0 Then MsgBox("Use , as decimal separator")
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' A failed CDbl below jumps to errore with error 13.
        On Error GoTo errore

        If txtClasseResistenza.Text = "" Then
            MsgBox("Insert the bolt property class")
            Exit Sub
        End If
        If txtCoefficienteSicurezza.Text = "" Then
            MsgBox("Insert the safety factor")
            Exit Sub
        End If
        ' Accepted factors run from just above 0 up to 1.1 inclusive. For example, 0.75 passes and
        ' 1.2 is rejected.
        If CDbl(txtCoefficienteSicurezza.Text) > 1.1 Or CDbl(txtCoefficienteSicurezza.Text) <= 0 Then
            MsgBox("Insert a proper safety factor value")
            Exit Sub
        End If

        ' Target stress = Rp x 0,9 x safety factor. Example: 640 x 0,9 x 0,75 = 432 N/mm2.
        txtStressAmmissibile.Text = Math.Round(CDbl(txtLimiteSnervamento.Text) * 0.9 * CDbl(txtCoefficienteSicurezza.Text), 2)

        ' Form2 is only updated after the target stress is computed, so an invalid entry leaves
        ' Form2 unchanged.
        Form2.txtClasseResistenza.Text = txtClasseResistenza.Text
        Form2.txtLimiteRottura.Text = txtLimiteRottura.Text
        Form2.txtLimiteSnervamento.Text = txtLimiteSnervamento.Text
        Form2.txtStressAmmissibile.Text = txtStressAmmissibile.Text
        Me.Close()
        ' Exit Sub keeps the normal path from running into the errore block.
        Exit Sub

errore:
        ' Any other error number ends the handler silently and leaves the form open.
        If Err.Number = 13 Then
            MsgBox("You've entered invalid characters")
        End If
    End Sub

    Private Sub Button32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button32.Click
        MsgBox("The safety factor is used to determine the target preload to apply to the fastener. The standard value (0,75) means that just the 75% of the minimum yield strength is used to calculate the bolt preload target value. Please note that the yield strength is initially reduced by a 10% for safety reasons, so selecting a safety factor of 1 the resulting target value will be 10% less than the yield strength value.", MsgBoxStyle.Information, "Help")
    End Sub
End Class
