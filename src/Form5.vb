''' <summary>
''' A window that Form2's Button7 shows. Its content is not in these sources: a plain window titled by
''' its name.
''' </summary>
Public Class Form5
    Inherits System.Windows.Forms.Form

    Public Sub New()
        Me.Text = "Form5"
    End Sub
End Class
