''' <summary>
''' Clamp force against slippage for Form13: transverse force / coefficient of friction between
''' the surfaces / number of contact surfaces, handed back to Form13.
''' </summary>
Public Class Form14

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        On Error GoTo Err_Handler

        Form13.txtValorePrecaricoAntiSlittamento.Text = txtValoreForzaTrasversaleApplicata.Text / txtCoeffienteAttritoTraSuperfici.Text / txtNumeroSuperficiContatto.Text
        Me.Close()
Err_Handler:
        If Err.Number = 13 Then
            MsgBox("You've entered invalid characters")
        End If
    End Sub

    Private Sub txtCoeffienteAttritoTraSuperfici_TextChanged(sender As Object, e As EventArgs) Handles txtCoeffienteAttritoTraSuperfici.TextChanged
        If InStr(txtCoeffienteAttritoTraSuperfici.Text, ".") > 0 Then
            MsgBox("Use , as decimal separator")
        End If
    End Sub

    Private Sub txtValoreForzaTrasversaleApplicata_TextChanged(sender As Object, e As EventArgs) Handles txtValoreForzaTrasversaleApplicata.TextChanged
        If InStr(txtValoreForzaTrasversaleApplicata.Text, ".") > 0 Then
            MsgBox("Use , as decimal separator")
        End If
    End Sub
End Class
