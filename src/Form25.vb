''' <summary>
''' Stand-in for the maker's page about its bolting products (an advertisement), which Form8's
''' "EXPLORE OUR BOLTING SOLUTIONS" shows. It is not part of this build: this plain window says so.
''' </summary>
Public Class Form25
    Inherits System.Windows.Forms.Form

    Public Sub New()
        Me.Text = "Form25"
        Me.ClientSize = New System.Drawing.Size(420, 80)
        Me.Controls.Add(New Label With {.Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleCenter,
                                        .Text = "Stand-in: the maker's product page is not part of this build."})
    End Sub
End Class
