''' <summary>
''' Suggests the smallest bolt size for three strength classes from a required load. Button2 checks
''' that the three input loads are not negative and adds them. It divides the total by a fixed
''' divisor per class (432, 607.5, 729) to get a minimum area k. It then scans the same fixed-width
''' table file once per class for the first row whose area exceeds k and that has no "*" mark. Each
''' scan writes that row's first ten characters into its class's box. The other buttons open Form14
''' or close this form.
''' </summary>
Public Class Form13


    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Form14.Show()
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Runs the three class searches in sequence, each rereading the table from the top, so one bad
    ''' row stops all later classes.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Any runtime error jumps to L3: a type mismatch (13) gets its own message, any other
        ' error, such as a missing table file or a short row, its description.
        On Error GoTo L3

        Dim sLinedb As String

        ' Comparing the text to 0 converts it to a number; text that fails to convert jumps to L3.
        If txtValoreForzaAssialeEsterna.Text < 0 Then
            MsgBox("Insert a proper external force value")
            Exit Sub
        End If

        If txtPrecaricoPerMotiviFunzionali.Text < 0 Then
            MsgBox("Insert a proper preload required for functional reasons value")
            Exit Sub
        End If
        If txtValorePrecaricoAntiSlittamento.Text < 0 Then
            MsgBox("Insert a proper clamp force required to prevent slippage value")
            Exit Sub
        End If


        ' A full bar is reset so each click shows it filling again; the loop below advances it by
        ' up to 5000 steps, with no link to the file scans.
        If ProgressBar1.Value = ProgressBar1.Maximum Then
            ProgressBar1.Value = ProgressBar1.Minimum
        End If

        Dim k As Double
        Dim StrDB1, StrDB2, StrDB3 As String
        Dim percorso As String

        Dim i As Long
        For i = 1 To 5000
            ProgressBar1.Increment(1)

        Next

        Dim F0bul As Double
        Dim Sigma_p_min_8_8, Sigma_p_min_10_9, Sigma_p_min_12_9 As Double
        Dim as_p, as_rib, as_rif As Double

        ' Val always reads a period as the decimal point, so the current culture's separator is
        ' swapped for a period first.
        F0bul = Val(Replace(txtValoreForzaAssialeEsterna.Text, Globalization.NumberFormatInfo.CurrentInfo.NumberDecimalSeparator, ".")) + Val(Replace(txtPrecaricoPerMotiviFunzionali.Text, Globalization.NumberFormatInfo.CurrentInfo.NumberDecimalSeparator, ".")) + Val(Replace(txtValorePrecaricoAntiSlittamento.Text, Globalization.NumberFormatInfo.CurrentInfo.NumberDecimalSeparator, "."))


        Sigma_p_min_8_8 = 432

        ' For a total of 10000, k = 10000 / 432 = 23.148..., rounded to 23.15.
        k = Math.Round(F0bul / Sigma_p_min_8_8, 2)



        ' This path is relative to the current directory, which the start sets to the program
        ' folder.
        percorso = My.Computer.FileSystem.CurrentDirectory & "\database\virgola\Iso-724.txt"

        ' Cleared first so a size left from an earlier click doesn't remain when no row fits.
        txtBulloneSuggeritoPerClasse8.Text = ""
        Using db1Stream As New System.IO.StreamReader(percorso)

            ' The first line is read and discarded as a header before the loop reads data rows.
            sLinedb = db1Stream.ReadLine()

            Do While Not db1Stream.EndOfStream
                sLinedb = db1Stream.ReadLine()
                ' The area is read from the ten characters starting at index 79, so each data row
                ' must be at least 89 characters long; a shorter row raises an error that ends the
                ' whole click at L3.
                as_p = Val(Replace(sLinedb.Substring(79, 10), Globalization.NumberFormatInfo.CurrentInfo.NumberDecimalSeparator, "."))

                ' Rows must be in ascending area order, so the first area strictly above k is the
                ' smallest fitting size. If no row qualifies, the box stays empty.
                If as_p > k Then
                    StrDB1 = sLinedb.Substring(0, 10)

                    ' A row with "*" at index 88 is passed over even when it fits, and the scan
                    ' goes on to the next row.
                    If sLinedb.Substring(88, 1) = "*" Then
                        Continue Do
                    Else
                        txtBulloneSuggeritoPerClasse8.Text = StrDB1

                        Exit Do

                    End If
                End If

            Loop

        End Using

        Sigma_p_min_10_9 = 607.5

        ' With the same total of 10000, k = 16.46; a larger divisor gives a smaller k, so this
        ' class can match an earlier, smaller row.
        k = Math.Round(F0bul / Sigma_p_min_10_9, 2)




        txtBulloneSuggeritoPerClasse10.Text = ""
        ' Reopened from the start so the header is skipped again and the search repeats for this
        ' class's k.
        Using db2Stream As New System.IO.StreamReader(percorso)

            sLinedb = db2Stream.ReadLine()

            Do While Not db2Stream.EndOfStream

                sLinedb = db2Stream.ReadLine()
                as_rib = Val(Replace(sLinedb.Substring(79, 10), Globalization.NumberFormatInfo.CurrentInfo.NumberDecimalSeparator, "."))

                If as_rib > k Then
                    StrDB2 = sLinedb.Substring(0, 10)

                    If sLinedb.Substring(88, 1) = "*" Then
                        Continue Do
                    Else
                        txtBulloneSuggeritoPerClasse10.Text = StrDB2

                        Exit Do
                    End If
                End If

            Loop

        End Using


        Sigma_p_min_12_9 = 729

        ' With a total of 10000, k = 10000 / 729 = 13.717..., rounded to 13.72, the smallest of
        ' the three.
        k = Math.Round(F0bul / Sigma_p_min_12_9, 2)




        txtBulloneSuggeritoPerClasse12.Text = ""
        Using db3Stream As New System.IO.StreamReader(percorso)

            sLinedb = db3Stream.ReadLine()

            Do While Not db3Stream.EndOfStream


                sLinedb = db3Stream.ReadLine()

                as_rif = Val(Replace(sLinedb.Substring(79, 10), Globalization.NumberFormatInfo.CurrentInfo.NumberDecimalSeparator, "."))

                If as_rif > k Then
                    StrDB3 = sLinedb.Substring(0, 10)

                    If sLinedb.Substring(88, 1) = "*" Then
                        Continue Do
                    Else
                        txtBulloneSuggeritoPerClasse12.Text = StrDB3
                        Exit Do
                    End If
                End If

            Loop

        End Using

L3:
        ' Reached after a normal finish too, where Err.Number is 0 and nothing is shown.
        If Err.Number = 13 Then
            MsgBox("You've entered invalid characters")
        ElseIf Err.Number <> 0 Then
            MsgBox(Err.Description)
        End If
    End Sub



    Private Sub txtValoreForzaAssialeEsterna_TextChanged(sender As Object, e As EventArgs) Handles txtValoreForzaAssialeEsterna.TextChanged
        ' The warning reappears on each edit while the text still holds a period.
        If InStr(txtValoreForzaAssialeEsterna.Text, ".") > 0 Then
            MsgBox("Use , as decimal separator")
        End If
    End Sub

    Private Sub Form13_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub txtPrecaricoPerMotiviFunzionali_TextChanged(sender As Object, e As EventArgs) Handles txtPrecaricoPerMotiviFunzionali.TextChanged
        If InStr(txtPrecaricoPerMotiviFunzionali.Text, ".") > 0 Then
            MsgBox("Use , as decimal separator")
        End If
    End Sub

    Private Sub txtValorePrecaricoAntiSlittamento_TextChanged(sender As Object, e As EventArgs) Handles txtValorePrecaricoAntiSlittamento.TextChanged
        If InStr(txtValorePrecaricoAntiSlittamento.Text, ".") > 0 Then
            MsgBox("Use , as decimal separator")
        End If
    End Sub


End Class
