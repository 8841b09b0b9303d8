''' <summary>
''' A window that Form2's Button10 shows. Its content is not in these sources: a plain window titled by
''' its name.
''' </summary>
Public Class Form16
    Inherits System.Windows.Forms.Form

    Public Sub New()
        Me.Text = "Form16"
    End Sub
End Class
