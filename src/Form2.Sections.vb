' Loads section data from text files in a "custom-sections" folder into fixed rows of
' DataGridView1, and resets those rows to defaults. Each load button opens a file dialog and
' passes the chosen path to a loader that fills one grid row. Each reset button writes a label and
' zeros into one row. The remaining buttons show help text or open another form. Every handler
' works on the grid directly and assumes it already has enough rows for the index it uses.
Imports System.IO
Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView

    Private Sub PopulateTextBoxesFromFile4(ByVal filePath As String)
        ' ReadAllLines throws if the file is missing or unreadable, and this method does not catch
        ' it.
        Dim fileLines As String() = File.ReadAllLines(filePath)

        ' Seven lines are needed because index 6 is read. Any lines after index 6 are ignored.
        If fileLines.Length >= 7 Then
            DataGridView1.Rows(3).Cells(0).Value = Mid(fileLines(1), 36, 24)
            DataGridView1.Rows(3).Cells(1).Value = Mid(fileLines(2), 36, 12)
            DataGridView1.Rows(3).Cells(2).Value = Mid(fileLines(3), 36, 12)
            DataGridView1.Rows(3).Cells(3).Value = Mid(fileLines(4), 36, 12)
            DataGridView1.Rows(3).Cells(4).Value = Mid(fileLines(5), 36, 12)
            DataGridView1.Rows(3).Cells(5).Value = Mid(fileLines(6), 36, 12)
        Else
            MessageBox.Show("This file doesn't work.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub
    ''' <summary>
    ''' Works the same way as PopulateTextBoxesFromFile4, but writes into grid row 4.
    ''' </summary>
    Private Sub PopulateTextBoxesFromFile5(ByVal filePath As String)
        Dim fileLines As String() = File.ReadAllLines(filePath)

        If fileLines.Length >= 7 Then
            DataGridView1.Rows(4).Cells(0).Value = Mid(fileLines(1), 36, 24)
            DataGridView1.Rows(4).Cells(1).Value = Mid(fileLines(2), 36, 12)
            DataGridView1.Rows(4).Cells(2).Value = Mid(fileLines(3), 36, 12)
            DataGridView1.Rows(4).Cells(3).Value = Mid(fileLines(4), 36, 12)
            DataGridView1.Rows(4).Cells(4).Value = Mid(fileLines(5), 36, 12)
            DataGridView1.Rows(4).Cells(5).Value = Mid(fileLines(6), 36, 12)
        Else
            MessageBox.Show("This file doesn't work.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub
    ''' <summary>
    ''' Opens a file picker in the custom-sections folder and passes the chosen file to
    ''' PopulateTextBoxesFromFile2. If the dialog is cancelled, nothing changes.
    ''' </summary>
    Private Sub Button22_Click(sender As Object, e As EventArgs) Handles Button22.Click

        Dim OpenFileDialog1 As New OpenFileDialog()

        ' The start folder is built from the process's current directory.
        OpenFileDialog1.InitialDirectory = My.Computer.FileSystem.CurrentDirectory & "\custom-sections\"
        OpenFileDialog1.Filter = "All files (*.*)|*.*"
        OpenFileDialog1.FilterIndex = 1
        ' RestoreDirectory puts the current directory back after the dialog closes. Without it,
        ' browsing elsewhere could move the current directory, and the next dialog would look for
        ' custom-sections under that new folder.
        OpenFileDialog1.RestoreDirectory = True

        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim selectedFilePath As String = OpenFileDialog1.FileName
            PopulateTextBoxesFromFile2(selectedFilePath)
        End If

    End Sub

    ''' <summary>
    ''' Same dialog setup as Button22, but routes the file to PopulateTextBoxesFromFile3.
    ''' </summary>
    Private Sub Button23_Click(sender As Object, e As EventArgs) Handles Button23.Click


        Dim OpenFileDialog1 As New OpenFileDialog()

        OpenFileDialog1.InitialDirectory = My.Computer.FileSystem.CurrentDirectory & "\custom-sections\"
        OpenFileDialog1.Filter = "All files (*.*)|*.*"
        OpenFileDialog1.FilterIndex = 1
        OpenFileDialog1.RestoreDirectory = True

        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim selectedFilePath As String = OpenFileDialog1.FileName
            PopulateTextBoxesFromFile3(selectedFilePath)
        End If

    End Sub

    ''' <summary>
    ''' Same dialog setup, routing the file to PopulateTextBoxesFromFile4, which fills row 3.
    ''' </summary>
    Private Sub Button21_Click(sender As Object, e As EventArgs) Handles Button21.Click

        Dim OpenFileDialog1 As New OpenFileDialog()

        OpenFileDialog1.InitialDirectory = My.Computer.FileSystem.CurrentDirectory & "\custom-sections\"
        OpenFileDialog1.Filter = "All files (*.*)|*.*"
        OpenFileDialog1.FilterIndex = 1
        OpenFileDialog1.RestoreDirectory = True

        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim selectedFilePath As String = OpenFileDialog1.FileName
            PopulateTextBoxesFromFile4(selectedFilePath)
        End If
    End Sub

    Private Sub Button25_Click(sender As Object, e As EventArgs) Handles Button25.Click
        ' Uses the VB default instance of Form26, so clicking again reuses the same form rather
        ' than creating a new one.
        Form26.Show()
    End Sub

    ''' <summary>
    ''' Resets row 0 to its label with zeros in columns 1 to 5. The zeros are Integers, while file
    ''' loads store strings, so a cell's value type depends on which action last wrote it.
    ''' </summary>
    Private Sub Button26_Click(sender As Object, e As EventArgs) Handles Button26.Click

        DataGridView1.Rows(0).Cells(0).Value = "Section 1"
        DataGridView1.Rows(0).Cells(1).Value = 0
        DataGridView1.Rows(0).Cells(2).Value = 0
        DataGridView1.Rows(0).Cells(3).Value = 0
        DataGridView1.Rows(0).Cells(4).Value = 0
        DataGridView1.Rows(0).Cells(5).Value = 0

    End Sub

    ''' <summary>
    ''' Resets row 1. Note that the button numbers do not follow row order: Button28 handles row 1
    ''' and Button27 handles row 2.
    ''' </summary>
    Private Sub Button28_Click(sender As Object, e As EventArgs) Handles Button28.Click
        DataGridView1.Rows(1).Cells(0).Value = "Section 2"
        DataGridView1.Rows(1).Cells(1).Value = 0
        DataGridView1.Rows(1).Cells(2).Value = 0
        DataGridView1.Rows(1).Cells(3).Value = 0
        DataGridView1.Rows(1).Cells(4).Value = 0
        DataGridView1.Rows(1).Cells(5).Value = 0
    End Sub

    ''' <summary>
    ''' Resets row 2 to its default label and zeros.
    ''' </summary>
    Private Sub Button27_Click(sender As Object, e As EventArgs) Handles Button27.Click
        DataGridView1.Rows(2).Cells(0).Value = "Section 3"
        DataGridView1.Rows(2).Cells(1).Value = 0
        DataGridView1.Rows(2).Cells(2).Value = 0
        DataGridView1.Rows(2).Cells(3).Value = 0
        DataGridView1.Rows(2).Cells(4).Value = 0
        DataGridView1.Rows(2).Cells(5).Value = 0
    End Sub

    ''' <summary>
    ''' Resets row 3, the same row that PopulateTextBoxesFromFile4 fills.
    ''' </summary>
    Private Sub Button29_Click(sender As Object, e As EventArgs) Handles Button29.Click
        DataGridView1.Rows(3).Cells(0).Value = "Section 4"
        DataGridView1.Rows(3).Cells(1).Value = 0
        DataGridView1.Rows(3).Cells(2).Value = 0
        DataGridView1.Rows(3).Cells(3).Value = 0
        DataGridView1.Rows(3).Cells(4).Value = 0
        DataGridView1.Rows(3).Cells(5).Value = 0
    End Sub

    ''' <summary>
    ''' Resets row 4, the same row that PopulateTextBoxesFromFile5 fills.
    ''' </summary>
    Private Sub Button30_Click(sender As Object, e As EventArgs) Handles Button30.Click
        DataGridView1.Rows(4).Cells(0).Value = "Section 5"
        DataGridView1.Rows(4).Cells(1).Value = 0
        DataGridView1.Rows(4).Cells(2).Value = 0
        DataGridView1.Rows(4).Cells(3).Value = 0
        DataGridView1.Rows(4).Cells(4).Value = 0
        DataGridView1.Rows(4).Cells(5).Value = 0
    End Sub

    ''' <summary>
    ''' Help text for the embedding input. The style combines an OK button with an information icon.
    ''' </summary>
    Private Sub Button31_Click(sender As Object, e As EventArgs) Handles Button31.Click
        MsgBox("Embedding is the plastic deformation of the asperities between the contact surfaces, this phenomenon is taken into consideration for the calculation of the preload losses in the bolt. This value is measured in µm and it is related to the roughness determined by the manufacturing process.", vbOKOnly + MsgBoxStyle.Information, "Help")
    End Sub

    ''' <summary>
    ''' Help text for the functional preload input.
    ''' </summary>
    Private Sub Button32_Click(sender As Object, e As EventArgs) Handles Button32.Click
        MsgBox("The preload required for functional reasons is the value of the force necessary to bring the faces of a flanged coupling in which a gasket is present.", vbOKOnly + MsgBoxStyle.Information, "Help")
    End Sub

    ''' <summary>
    ''' Help text for the anti-slip preload input, which refers to the simulator on this form.
    ''' </summary>
    Private Sub Button33_Click(sender As Object, e As EventArgs) Handles Button33.Click
        MsgBox("The preload value to prevent slippage is the force necessary to prevent two or more sections from sliding transversely. It is possible to calculate this value using the simulator above.", vbOKOnly + MsgBoxStyle.Information, "Help")
    End Sub

    ''' <summary>
    ''' Help text for the tightening factor input.
    ''' </summary>
    Private Sub Button34_Click(sender As Object, e As EventArgs) Handles Button34.Click
        MsgBox("Research has shown that the bolt's clamp force is subject to some variability that is largely dependent upon the tightening method used. For example, a greater variation in a bolt's clamp force is to be anticipated when using an impact wrench than when using a torque wrench to tighten the joint. The tightening factor is a measure of the variability of the tightening method.", vbOKOnly + MsgBoxStyle.Information, "Help")
    End Sub

    ''' <summary>
    ''' Help text for the anti-loosening torque input.
    ''' </summary>
    Private Sub Button35_Click(sender As Object, e As EventArgs) Handles Button35.Click
        MsgBox("It is the torque required to overcome the resistance in case of anti-loosening devices (special nuts, glues or adhesives, etc.).", vbOKOnly + MsgBoxStyle.Information, "Help")
    End Sub

End Class
