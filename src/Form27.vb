Public Class Form27

    ''' <summary>
    ''' Fills the two read-only tables. Numbers are stored as Double, so they show with the
    ''' current culture's decimal separator, as the user is to type them into Form8.
    ''' </summary>
    Private Sub Form27_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Endurance limit Se (N/mm2): ISO classes as published, SAE grades converted from kpsi
        ' (18.6, 16.3, 20.6 and 23.2 kpsi).
        DataGridView1.Rows.Add("ISO 8.8", "M16 - M36", 129.0)
        DataGridView1.Rows.Add("ISO 9.8", "M1.6 - M16", 140.0)
        DataGridView1.Rows.Add("ISO 10.9", "M5 - M36", 162.0)
        DataGridView1.Rows.Add("ISO 12.9", "M1.6 - M36", 190.0)
        DataGridView1.Rows.Add("SAE grade 5", "1/4 - 1 in", 128.0)
        DataGridView1.Rows.Add("SAE grade 5", "1 1/8 - 1 1/2 in", 112.0)
        DataGridView1.Rows.Add("SAE grade 7", "1/4 - 1 1/2 in", 142.0)
        DataGridView1.Rows.Add("SAE grade 8", "1/4 - 1 1/2 in", 160.0)

        ' Fatigue stress-concentration factor Kf for threaded elements.
        DataGridView2.Rows.Add("SAE grade 0 to 2 - metric class 3.6 to 5.8", 2.2, 2.8, 2.1)
        DataGridView2.Rows.Add("SAE grade 4 to 8 - metric class 6.6 to 10.9", 3.0, 3.8, 2.3)
        DataGridView2.Columns(1).DefaultCellStyle.Format = "0.0"
        DataGridView2.Columns(2).DefaultCellStyle.Format = "0.0"
        DataGridView2.Columns(3).DefaultCellStyle.Format = "0.0"
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        Me.Close()
    End Sub
End Class
