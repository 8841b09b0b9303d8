Imports System.IO

Partial Public Class Form8
    Inherits System.Windows.Forms.Form

    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged

        ' CheckedChanged fires both when the button is checked and when it is unchecked. This
        ' guard lets only the newly checked option apply its setup.
        If (RadioButton1.Checked) Then

            ' Assigning 0 stores the string "0" and clears any coefficients loaded earlier. Each
            ' assignment fires the matching TextChanged handler, which stays silent because "0"
            ' contains no period.
            TextBox41.Text = 0
            TextBox42.Text = 0
            TextBox43.Text = 0
            TextBox44.Text = 0
            TextBox45.Text = 0
            TextBox46.Text = 0

            TextBox41.ReadOnly = False
            TextBox42.ReadOnly = False
            TextBox43.ReadOnly = False
            TextBox44.ReadOnly = False
            TextBox45.ReadOnly = False
            TextBox46.ReadOnly = False

            ' Button8 is the only loader for TextBox46, so it must be enabled whenever TextBox46
            ' is editable.
            Button8.Enabled = True

            Button10.Enabled = True
            Button11.Enabled = True
            Button12.Enabled = True
            Button13.Enabled = True
            Button14.Enabled = True

            ' Bar width is linear in force plus a fixed 30, so a zero or non-numeric entry still
            ' leaves a 30-wide bar. Val returns 0 for empty or non-numeric text. Example: a Pyeldx
            ' of 0.01 and a 10000 N preload give 0.01 × 10000 + 30 = 130.
            RectangleShape8.Width = Pyeldx * Val(txtPrecaricoMinNelBullone.Text) + 30
            RectangleShape10.Width = Pyeldx * Val(txtPrecaricoMaxNelBullone.Text) + 30

            ' These bars put the external axial force, weighted by Crigidezza, on top of the
            ' preload. Example: 10000 N preload, 2000 N external force and a Crigidezza of 0.2
            ' give Pyeldx × 10400 + 30.
            RectangleShape7.Width = Pyeldx * (Val(txtPrecaricoMinNelBullone.Text) + Val(txtValoreForzaAssialeEsterna.Text) * Crigidezza) + 30
            RectangleShape9.Width = Pyeldx * (Val(txtPrecaricoMaxNelBullone.Text) + Val(txtValoreForzaAssialeEsterna.Text) * Crigidezza) + 30

        End If

    End Sub


    Private Sub Button7_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Button8 fills TextBox46. Buttons 10 to 14 fill TextBox41 to TextBox45, each through its own
    ''' PopulateTextBoxesFromFile routine.
    ''' </summary>
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        ' Create an OpenFileDialog object
        Dim openFileDialog As New OpenFileDialog()

        ' Set the initial directory to "thermal-expansion-values"
        openFileDialog.InitialDirectory = My.Computer.FileSystem.CurrentDirectory + "\thermal-expansion-values\"

        ' Set the filter for the file types (all files)
        openFileDialog.Filter = "All files (*.*)|*.*"

        ' Set the filter index to 1 (All files)
        openFileDialog.FilterIndex = 1

        ' Restore the current directory after the dialog is closed
        openFileDialog.RestoreDirectory = True

        ' Display the dialog and check if the user clicked "OK"
        If openFileDialog.ShowDialog() = DialogResult.OK Then
            ' Get the selected file path
            Dim selectedFilePath As String = openFileDialog.FileName

            ' Read and populate the textboxes from the selected file
            PopulateTextBoxesFromFile1(selectedFilePath)
        End If
        openFileDialog.Dispose()
    End Sub

    Private Sub PopulateTextBoxesFromFile1(filePath As String)
        Dim lines As String() = System.IO.File.ReadAllLines(filePath)

        ' Check if there are at least 3 lines in the file
        If lines.Length >= 3 Then
            ' Mid is 1-based, so this takes characters 36 to 47 of the third line, spaces
            ' included. A shorter line gives whatever characters remain, and a line of 35
            ' characters or fewer gives an empty string. A file with fewer than three lines leaves
            ' TextBox46 unchanged.
            Me.TextBox46.Text = Mid(lines(2), 36, 12)

        Else
            MessageBox.Show("This file doesn't work.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click

        ' Create an OpenFileDialog object
        Dim openFileDialog As New OpenFileDialog()

        ' Set the initial directory to "thermal-expansion-values"
        openFileDialog.InitialDirectory = My.Computer.FileSystem.CurrentDirectory + "\thermal-expansion-values\"

        ' Set the filter for the file types (all files)
        openFileDialog.Filter = "All files (*.*)|*.*"

        ' Set the filter index to 1 (All files)
        openFileDialog.FilterIndex = 1

        ' Restore the current directory after the dialog is closed
        openFileDialog.RestoreDirectory = True

        ' Display the dialog and check if the user clicked "OK"
        If openFileDialog.ShowDialog() = DialogResult.OK Then
            ' Get the selected file path
            Dim selectedFilePath As String = openFileDialog.FileName

            ' Read and populate the textboxes from the selected file
            PopulateTextBoxesFromFile2(selectedFilePath)
        End If
        openFileDialog.Dispose()

    End Sub

    Private Sub PopulateTextBoxesFromFile2(filePath As String)
        Dim lines As String() = System.IO.File.ReadAllLines(filePath)

        ' Check if there are at least 3 lines in the file
        If lines.Length >= 3 Then
            ' Same fixed column and line as the other loaders; the result goes to TextBox41.
            Me.TextBox41.Text = Mid(lines(2), 36, 12)

        Else
            MessageBox.Show("This file doesn't work.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click

        ' Create an OpenFileDialog object
        Dim openFileDialog As New OpenFileDialog()

        ' Set the initial directory to "thermal-expansion-values"
        openFileDialog.InitialDirectory = My.Computer.FileSystem.CurrentDirectory + "\thermal-expansion-values\"

        ' Set the filter for the file types (all files)
        openFileDialog.Filter = "All files (*.*)|*.*"

        ' Set the filter index to 1 (All files)
        openFileDialog.FilterIndex = 1

        ' Restore the current directory after the dialog is closed
        openFileDialog.RestoreDirectory = True

        ' Display the dialog and check if the user clicked "OK"
        If openFileDialog.ShowDialog() = DialogResult.OK Then
            ' Get the selected file path
            Dim selectedFilePath As String = openFileDialog.FileName

            ' Read and populate the textboxes from the selected file
            PopulateTextBoxesFromFile3(selectedFilePath)
        End If
        openFileDialog.Dispose()

    End Sub

    Private Sub PopulateTextBoxesFromFile3(filePath As String)
        Dim lines As String() = System.IO.File.ReadAllLines(filePath)

        ' Check if there are at least 3 lines in the file
        If lines.Length >= 3 Then
            ' Same fixed column and line as the other loaders; the result goes to TextBox42.
            Me.TextBox42.Text = Mid(lines(2), 36, 12)

        Else
            MessageBox.Show("This file doesn't work.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click  ' Create an OpenFileDialog object

        Dim openFileDialog As New OpenFileDialog()

        ' Set the initial directory to "thermal-expansion-values"
        openFileDialog.InitialDirectory = My.Computer.FileSystem.CurrentDirectory + "\thermal-expansion-values\"

        ' Set the filter for the file types (all files)
        openFileDialog.Filter = "All files (*.*)|*.*"

        ' Set the filter index to 1 (All files)
        openFileDialog.FilterIndex = 1

        ' Restore the current directory after the dialog is closed
        openFileDialog.RestoreDirectory = True

        ' Display the dialog and check if the user clicked "OK"
        If openFileDialog.ShowDialog() = DialogResult.OK Then
            ' Get the selected file path
            Dim selectedFilePath As String = openFileDialog.FileName

            ' Read and populate the textboxes from the selected file
            PopulateTextBoxesFromFile4(selectedFilePath)
        End If
        openFileDialog.Dispose()

    End Sub

    Private Sub PopulateTextBoxesFromFile4(filePath As String)
        Dim lines As String() = System.IO.File.ReadAllLines(filePath)

        ' Check if there are at least 3 lines in the file
        If lines.Length >= 3 Then
            ' Same fixed column and line as the other loaders; the result goes to TextBox43.
            Me.TextBox43.Text = Mid(lines(2), 36, 12)

        Else
            MessageBox.Show("This file doesn't work.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        ' Create an OpenFileDialog object
        Dim openFileDialog As New OpenFileDialog()

        ' Set the initial directory to "thermal-expansion-values"
        openFileDialog.InitialDirectory = My.Computer.FileSystem.CurrentDirectory + "\thermal-expansion-values\"

        ' Set the filter for the file types (all files)
        openFileDialog.Filter = "All files (*.*)|*.*"

        ' Set the filter index to 1 (All files)
        openFileDialog.FilterIndex = 1

        ' Restore the current directory after the dialog is closed
        openFileDialog.RestoreDirectory = True

        ' Display the dialog and check if the user clicked "OK"
        If openFileDialog.ShowDialog() = DialogResult.OK Then
            ' Get the selected file path
            Dim selectedFilePath As String = openFileDialog.FileName

            ' Read and populate the textboxes from the selected file
            PopulateTextBoxesFromFile5(selectedFilePath)
        End If
        openFileDialog.Dispose()

    End Sub

    Private Sub PopulateTextBoxesFromFile5(filePath As String)
        Dim lines As String() = System.IO.File.ReadAllLines(filePath)

        ' Check if there are at least 3 lines in the file
        If lines.Length >= 3 Then
            ' Same fixed column and line as the other loaders; the result goes to TextBox44.
            Me.TextBox44.Text = Mid(lines(2), 36, 12)

        Else
            MessageBox.Show("This file doesn't work.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        ' Create an OpenFileDialog object
        Dim openFileDialog As New OpenFileDialog()

        ' Set the initial directory to "thermal-expansion-values"
        openFileDialog.InitialDirectory = My.Computer.FileSystem.CurrentDirectory + "\thermal-expansion-values\"

        ' Set the filter for the file types (all files)
        openFileDialog.Filter = "All files (*.*)|*.*"

        ' Set the filter index to 1 (All files)
        openFileDialog.FilterIndex = 1

        ' Restore the current directory after the dialog is closed
        openFileDialog.RestoreDirectory = True

        ' Display the dialog and check if the user clicked "OK"
        If openFileDialog.ShowDialog() = DialogResult.OK Then
            ' Get the selected file path
            Dim selectedFilePath As String = openFileDialog.FileName

            ' Read and populate the textboxes from the selected file
            PopulateTextBoxesFromFile6(selectedFilePath)
        End If
        openFileDialog.Dispose()

    End Sub

    Private Sub PopulateTextBoxesFromFile6(filePath As String)
        Dim lines As String() = System.IO.File.ReadAllLines(filePath)

        ' Check if there are at least 3 lines in the file
        If lines.Length >= 3 Then
            ' Same fixed column and line as the other loaders; the result goes to TextBox45.
            Me.TextBox45.Text = Mid(lines(2), 36, 12)

        Else
            MessageBox.Show("This file doesn't work.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    Private Sub TextBox37_TextChanged(sender As Object, e As EventArgs) Handles TextBox37.TextChanged

    End Sub

    Private Sub TextBox13_TextChanged(sender As Object, e As EventArgs) Handles TextBox13.TextChanged

        ' InStr returns the 1-based position, or 0 when the text is absent, so any period triggers
        ' the warning. The check runs on every change, including text set from a file or by the
        ' radio buttons. It only warns and keeps the text as it is.
        If InStr(TextBox13.Text, ".") > 0 Then

            MsgBox("Use , as decimal separator")

        End If

    End Sub

    Private Sub TextBox14_TextChanged(sender As Object, e As EventArgs) Handles TextBox14.TextChanged
        If InStr(TextBox14.Text, ".") > 0 Then

            MsgBox("Use , as decimal separator")

        End If

    End Sub

    Private Sub TextBox46_TextChanged(sender As Object, e As EventArgs) Handles TextBox46.TextChanged
        If InStr(TextBox46.Text, ".") > 0 Then

            MsgBox("Use , as decimal separator")

        End If
    End Sub

    Private Sub TextBox41_TextChanged(sender As Object, e As EventArgs) Handles TextBox41.TextChanged
        If InStr(TextBox41.Text, ".") > 0 Then

            MsgBox("Use , as decimal separator")

        End If
    End Sub

    Private Sub TextBox42_TextChanged(sender As Object, e As EventArgs) Handles TextBox42.TextChanged
        If InStr(TextBox42.Text, ".") > 0 Then

            MsgBox("Use , as decimal separator")

        End If
    End Sub

    Private Sub TextBox43_TextChanged(sender As Object, e As EventArgs) Handles TextBox43.TextChanged
        If InStr(TextBox43.Text, ".") > 0 Then

            MsgBox("Use , as decimal separator")

        End If
    End Sub

    Private Sub TextBox44_TextChanged(sender As Object, e As EventArgs) Handles TextBox44.TextChanged
        If InStr(TextBox44.Text, ".") > 0 Then

            MsgBox("Use , as decimal separator")

        End If
    End Sub

    Private Sub TextBox45_TextChanged(sender As Object, e As EventArgs) Handles TextBox45.TextChanged
        If InStr(TextBox45.Text, ".") > 0 Then

            MsgBox("Use , as decimal separator")

        End If
    End Sub

    Private Sub Button4_Click_1(sender As Object, e As EventArgs) Handles Button4.Click

        Form27.Show()

    End Sub

    Private Sub TextBox52_TextChanged(sender As Object, e As EventArgs) Handles TextBox52.TextChanged

    End Sub

    Private Sub GroupBox13_Enter(sender As Object, e As EventArgs) Handles GroupBox13.Enter

    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click

        MsgBox("Cyclic loads can cause a bolt to fatigue and break, destroying the clamping force on the joint. The number of load cycles a bolt will tolerate before failure is called its fatigue life. All materials have a tendency to fail under repeated loading at a stress level considerably less than the static strength of the material. Bolt Analytics will calculate the fatigue strength of the bolt material, based upon the user's selection as to whether the bolt thread was rolled or machine cut.", MsgBoxStyle.Information, "Help")


    End Sub

    Private Sub Button32_Click(sender As Object, e As EventArgs) Handles Button32.Click

        MsgBox("The tightening torque C1 is the torque calculated considering the Delta L of the sections equal to zero (infinite stiffness). In reality it is important to consider the contraction of sections and the related compensation factor to calculate the correct tightening torque, capable of determining in the bolt the designed preload.", MsgBoxStyle.Information, "Help")


    End Sub

    Private Sub Button7_Click_1(sender As Object, e As EventArgs) Handles Button7.Click

        MsgBox("In this results section you will find the analysis about the forces acting in the joint compared with the Min and Max preload expected in the bolt (considering the selected tightening factor) before and after the application of the external forces. With the porpuse of adding a margin of safety we calculate the safety factor considering the total amount of the axially external applied force, however the third box below run the analysis just for the joint separation taking into account the % of the external axially applied force reducing the clamp force in the joint.", MsgBoxStyle.Information, "Help")


    End Sub

    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click

        ' The yield force shown is read from txtPrecaricoSnervamento at the moment of the click.
        MsgBox("Please note: Embedding becomes more significant the smaller the bolt diameter is and in bolts with a low Length/Diameter ratio, this means that the compensation factor could be very high. Before deciding to choose the STRATEGY 2 to compensate the preload losses check the value of the direct force that would yield the fastener to be sure to not reach that critical point." & vbNewLine & "(Yielding point: " & txtPrecaricoSnervamento.Text & " N)", MsgBoxStyle.Information, "Help")
    End Sub

    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        MsgBox("Please note: if the operating temperature is close to 250-300°C, users are advised to consult an experienced fastener metallurgist.", MsgBoxStyle.Information, "Help")
    End Sub

    Private Sub txtFattoreCompensazionePercento_TextChanged(sender As Object, e As EventArgs) Handles txtFattoreCompensazionePercento.TextChanged

    End Sub

    Private Sub btnAnteprima_Click(sender As Object, e As EventArgs)


    End Sub

    Private Sub PrintDoc_PrintPage(sender As Object, e As Drawing.Printing.PrintPageEventArgs) Handles PrintDoc.PrintPage

    End Sub

    Private Sub btnCaptureAndPrintPanel14_Click(sender As Object, e As EventArgs) Handles btnCaptureAndPrintPanel14.Click
        ' The panel is captured once, here. Preview and printing both use this bitmap, so later
        ' changes to Panel14 appear only after the button is pressed again.
        If controlImagePanel14 IsNot Nothing Then controlImagePanel14.Dispose()
        controlImagePanel14 = CaptureControlAsImage(Panel14)
        PrintPreviewDialog2.Document = PrintDocPanel14
        PrintPreviewDialog2.WindowState = FormWindowState.Maximized
        PrintPreviewDialog2.ShowDialog()
    End Sub

    ''' <summary>
    ''' DrawToBitmap renders the control at its current size. A control with zero width or height
    ''' makes the Bitmap constructor throw ArgumentException.
    ''' </summary>
    Private Function CaptureControlAsImage(control As Control) As Bitmap
        Dim bitmap As New Bitmap(control.Width, control.Height)
        control.DrawToBitmap(bitmap, New Rectangle(0, 0, control.Width, control.Height))
        Return bitmap
    End Function

    Private Sub PrintDocPanel14_PrintPage(sender As Object, e As Drawing.Printing.PrintPageEventArgs) Handles PrintDocPanel14.PrintPage
        ' Nothing is drawn until the button has captured the panel. The handler never sets
        ' HasMorePages, so the output is a single page.
        If controlImagePanel14 IsNot Nothing Then
            ' The scale factor below is the smaller of the two margin ratios. This keeps the
            ' aspect ratio and fits both margins, and it can enlarge the image as well as shrink
            ' it. "/" is floating-point division, so a ratio below 1 is not cut to 0.
            Dim imageWidth As Integer = controlImagePanel14.Width
            Dim imageHeight As Integer = controlImagePanel14.Height

            ' Calculate the scale factor to fit the image within the page margins
            Dim scaleFactor As Single = Math.Min(e.MarginBounds.Width / imageWidth, e.MarginBounds.Height / imageHeight)

            ' Calculate the scaled width and height of the image
            Dim scaledWidth As Integer = imageWidth * scaleFactor
            ' Example: an 800×600 image in 650×900 margins gives min(0.8125, 1.5) = 0.8125 and a
            ' 650×488 image, because 487.5 rounds to the even 488 on conversion to Integer.
            Dim scaledHeight As Integer = imageHeight * scaleFactor

            ' Center the image horizontally at the top margin of the page
            Dim location As New Point(e.MarginBounds.Left + (e.MarginBounds.Width - scaledWidth) / 2, e.MarginBounds.Top)

            ' Draw the scaled image at the calculated location on the page
            e.Graphics.DrawImage(controlImagePanel14, location.X, location.Y, scaledWidth, scaledHeight)
        End If
    End Sub

    Private Sub TextBox55_TextChanged(sender As Object, e As EventArgs) Handles TextBox55.TextChanged

    End Sub

    ''' <summary>
    ''' Cancelling the print dialog skips the preview entirely.
    ''' </summary>
    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles Button1.Click

        ' Show the print dialog
        If PrintDialog1.ShowDialog() = DialogResult.OK Then
            ' Get the selected printer settings
            PrintDocument1.PrinterSettings = PrintDialog1.PrinterSettings

            ' Preview the printing
            PrintPreviewDialog1.Document = PrintDocument1
            ' The settings are copied onto PrintDocument1 first, so the preview and its print
            ' button use the printer chosen in the dialog.
            PrintPreviewDialog1.ShowDialog()
        End If

    End Sub

    ''' <summary>
    ''' Builds the whole report as one string on every call, then draws the rows of the current
    ''' page, starting at the top margin.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(sender As Object, e As Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage

        ' Static keeps currentPage between PrintPage calls on this form instance, so its value
        ' carries from one print job to the next unless it is reset.
        Static currentPage As Integer = 1
        Dim printFont As New Font("Arial", 10)
        Dim printBrush As Brush = Brushes.Black
        Dim leftMargin As Single = e.MarginBounds.Left
        Dim topMargin As Single = e.MarginBounds.Top
        Dim maxWidth As Single = e.MarginBounds.Width - 20
        Dim textToPrint As String = ""


        ' Add the text from each textbox with line breaks between paragraphs
        textToPrint &= "Project name: " & TextBox55.Text & Environment.NewLine

        ' BOLTED JOINT
        textToPrint &= "Bolt diameter: " & txtDiametroBullone.Text & " mm" & Environment.NewLine
        textToPrint &= "Thread pitch: " & txtPassoFiletto.Text & " mm" & Environment.NewLine
        textToPrint &= "Property class: " & txtClasseResistenza.Text & Environment.NewLine
        ' Bolt length is read from the default instance of Form2, not from this form.
        textToPrint &= "Bolt length: " & Form2.txtLunghezzaBullone.Text & " mm" & Environment.NewLine

        ' The separator is a single space, not an empty string, because the drawing loop skips
        ' zero-length lines without advancing topMargin. The space forces a blank row.
        textToPrint &= " " & Environment.NewLine


        ' BOLTED JOINT FORCES
        textToPrint &= "-- BOLTED JOINT FORCES ANALYSIS --" & Environment.NewLine
        textToPrint &= "Tightening factor: " & txtTighteningFactor.Text & Environment.NewLine
        textToPrint &= "Min. preload required by application: " & txtPrecaricoRichiestoApplicazione.Text & " N" & Environment.NewLine
        textToPrint &= "Max fastener force: " & txtPrecaricoMaxNelBullone.Text & " N" & Environment.NewLine
        textToPrint &= "Min fastener force: " & txtPrecaricoMinNelBullone.Text & " N" & Environment.NewLine
        textToPrint &= "Safety factor: " & txtFattoreSicurezza.Text & Environment.NewLine
        ' If TextBox25 is empty, this line prints nothing and adds no gap. If it holds line
        ' breaks, the Split below turns each one into its own printed row.
        textToPrint &= "" & TextBox25.Text & Environment.NewLine

        textToPrint &= " " & Environment.NewLine

        'SURFACE PRESSURE ANALYSIS
        textToPrint &= "-- SURFACE PRESSURE ANALYSIS --" & Environment.NewLine
        ' DataGridView1 needs at least five rows here, or Rows(4) throws. A Nothing cell value is
        ' joined as an empty string.
        textToPrint &= "Safety factor surface 1-2-3-4-5: " & DataGridView1.Rows(0).Cells(4).Value & " - " & DataGridView1.Rows(1).Cells(4).Value & " - " & DataGridView1.Rows(2).Cells(4).Value & " - " & DataGridView1.Rows(3).Cells(4).Value & " - " & DataGridView1.Rows(4).Cells(4).Value & Environment.NewLine

        ' Same rule as the other free-text lines: empty text adds no row, and embedded line breaks
        ' become separate rows.
        textToPrint &= "" & TextBox53.Text & Environment.NewLine

        textToPrint &= " " & Environment.NewLine

        'STIFFNESS AND ELON/COMPESSION ANALYSIS
        textToPrint &= "-- STIFFNESS AND ELONGATION/COMPRESSION ANALYSIS --" & Environment.NewLine
        textToPrint &= "Clamped parts stiffness: " & txtRigidezzaSezioni.Text & " N/mm" & Environment.NewLine
        textToPrint &= "Joint compression: " & txtDeltaLSezioni.Text & " mm" & Environment.NewLine
        textToPrint &= "Bolt stiffness: " & txtRigidezzaBullone.Text & " N/mm" & Environment.NewLine
        textToPrint &= "Bolt elongation: " & txtDeltaLBullone.Text & " mm" & Environment.NewLine

        textToPrint &= " " & Environment.NewLine

        'STRATEGY 1 TIGHTENING ANALYSIS
        textToPrint &= "- ASSEMBLY VALUES - STRATEGY 1 -" & Environment.NewLine
        textToPrint &= "(A second tightening is required after few hours)" & Environment.NewLine
        textToPrint &= "Suggested preload STRATEGY 1: " & txtPrecaricoSuggeritoStragegia1.Text & " N" & Environment.NewLine
        textToPrint &= "Torque value STRATEGY 1: " & txtCoppiaSerraggioStrategia1.Text & " N.m" & Environment.NewLine
        textToPrint &= "Angle value STRATEGY 1: " & txtAngoloApplicareStrategia1.Text & " °" & Environment.NewLine

        textToPrint &= " " & Environment.NewLine

        'STRATEGY 2 TIGHTENING ANALYSIS
        textToPrint &= "- ASSEMBLY VALUES - STRATEGY 2 -" & Environment.NewLine
        textToPrint &= "(A second tightening is NOT required)" & Environment.NewLine
        textToPrint &= "Bolt relaxation after assembly: " & txtRilassamentoBullone.Text & " mm" & Environment.NewLine
        textToPrint &= "Compensation factor to prevent preload loss: " & txtFattoreCompensazionePercento.Text & " %" & Environment.NewLine
        textToPrint &= "Suggested preload STRATEGY 2: " & txtPrecaricoSuggeritoStragegia2.Text & " N" & Environment.NewLine
        textToPrint &= "Torque value STRATEGY 2: " & txtCoppiaSerraggioStrategia2.Text & " N.m" & Environment.NewLine
        textToPrint &= "Angle value STRATEGY 2: " & txtAngoloApplicareStrategia2.Text & " °" & Environment.NewLine

        textToPrint &= " " & Environment.NewLine

        'FATIGUE ANALAYSIS 
        textToPrint &= "- FATIGUE ANALYSIS -" & Environment.NewLine
        textToPrint &= "" & TextBox24.Text & Environment.NewLine

        textToPrint &= " " & Environment.NewLine

        textToPrint &= "- THERMAL EXPANSION ANALYSIS -" & Environment.NewLine
        textToPrint &= "" & TextBox49.Text & Environment.NewLine


        ' Split the text into an array of lines using Environment.NewLine as the separator
        Dim lines As String() = textToPrint.Split(New String() {Environment.NewLine}, StringSplitOptions.None)

        ' Calculate the height of a single line
        Dim vertSpacing As Single = printFont.GetHeight(e.Graphics)
        ' Rows are counted over the whole report; this page draws those that fall on it.
        Dim rowsPerPage As Integer = Int(e.MarginBounds.Height / vertSpacing)
        Dim row As Integer = 0

        ' Draw each line on the page
        For Each currentLine As String In lines
            ' Print each line on the page
            Dim stringPosition As Integer = 0
            ' Long lines are wrapped by character, not at word boundaries. The inner loop drops
            ' one character at a time until MeasureString fits within maxWidth, and the rest
            ' continues on the next row. A zero-length line never enters this loop, so it takes no
            ' vertical space.
            While stringPosition < currentLine.Length
                Dim substringLength As Integer = currentLine.Length - stringPosition
                Dim substring As String = currentLine.Substring(stringPosition, substringLength)

                ' Check if the substring fits within the page width
                While e.Graphics.MeasureString(substring, printFont).Width > maxWidth AndAlso substringLength > 0
                    substringLength -= 1
                    substring = currentLine.Substring(stringPosition, substringLength)
                End While

                ' Draw the substring on the page
                If row >= (currentPage - 1) * rowsPerPage AndAlso row < currentPage * rowsPerPage Then
                    e.Graphics.DrawString(substring, printFont, printBrush, leftMargin, topMargin)

                    ' Update the y-coordinate for the next line
                    topMargin += vertSpacing
                End If
                row += 1
                stringPosition += substringLength
            End While
        Next

        printFont.Dispose()

        ' Check if we need to print another page
        totalPages = Math.Ceiling(row / rowsPerPage)
        If currentPage < totalPages Then
            currentPage += 1
            e.HasMorePages = True
        Else
            e.HasMorePages = False
            currentPage = 1 ' Reset the currentPage variable
        End If

    End Sub

    Private Sub TextBox48_TextChanged(sender As Object, e As EventArgs) Handles TextBox48.TextChanged

    End Sub

    Private Sub RadioButton3_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton3.CheckedChanged

        ' Same setup as RadioButton1, except that TextBox46 becomes read-only and its loader
        ' Button8 is disabled. In this mode that value stays at 0.
        If (RadioButton3.Checked) Then

            TextBox41.Text = 0
            TextBox42.Text = 0
            TextBox43.Text = 0
            TextBox44.Text = 0
            TextBox45.Text = 0
            TextBox46.Text = 0

            TextBox41.ReadOnly = False
            TextBox42.ReadOnly = False
            TextBox43.ReadOnly = False
            TextBox44.ReadOnly = False
            TextBox45.ReadOnly = False
            TextBox46.ReadOnly = True

            Button8.Enabled = False

            Button10.Enabled = True
            Button11.Enabled = True
            Button12.Enabled = True
            Button13.Enabled = True
            Button14.Enabled = True

            ' The bar widths are recomputed exactly as in RadioButton1, so both options leave the
            ' same chart.
            RectangleShape8.Width = Pyeldx * Val(txtPrecaricoMinNelBullone.Text) + 30
            RectangleShape10.Width = Pyeldx * Val(txtPrecaricoMaxNelBullone.Text) + 30

            RectangleShape7.Width = Pyeldx * (Val(txtPrecaricoMinNelBullone.Text) + Val(txtValoreForzaAssialeEsterna.Text) * Crigidezza) + 30
            RectangleShape9.Width = Pyeldx * (Val(txtPrecaricoMaxNelBullone.Text) + Val(txtValoreForzaAssialeEsterna.Text) * Crigidezza) + 30

        End If

    End Sub

    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click

        MsgBox("This analysis is usefull for those applications where the temperature of the sections will expand the material before the temperature of the bolt start to raise or reduce. It results in a great bolt extension eventually causing a permanent plastic deformation of the bolt forced by the sections displacement. Possible mitigation measures are: Avoid sudden increasing in operating temperature, allow good thermal conduction, use of spacers to increase the overall length of the bolt.", MsgBoxStyle.Information, "Help")

    End Sub

    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click

        MsgBox("Please note: A torque+angle strategy needs to be evaluated with sperimental data.", MsgBoxStyle.Information, "Help")

    End Sub

End Class
