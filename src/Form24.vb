''' <summary>
''' A window that Form2's Button11 shows. Its content is not in these sources: a plain window titled by
''' its name.
''' </summary>
Public Class Form24
    Inherits System.Windows.Forms.Form

    Public Sub New()
        Me.Text = "Form24"
    End Sub
End Class
