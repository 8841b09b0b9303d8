''' <summary>
''' A window that Form2's Button8 shows. Its content is not in these sources: a plain window titled by
''' its name.
''' </summary>
Public Class Form10
    Inherits System.Windows.Forms.Form

    Public Sub New()
        Me.Text = "Form10"
    End Sub
End Class
