''' <summary>
''' A window that Form2's Button1 shows. Its content is not in these sources: a plain window titled by
''' its name.
''' </summary>
Public Class Form9
    Inherits System.Windows.Forms.Form

    Public Sub New()
        Me.Text = "Form9"
    End Sub
End Class
