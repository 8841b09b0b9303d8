''' <summary>
''' A window that Form2's Button25 shows. Its content is not in these sources: a plain window titled by
''' its name.
''' </summary>
Public Class Form26
    Inherits System.Windows.Forms.Form

    Public Sub New()
        Me.Text = "Form26"
    End Sub
End Class
