Imports System.IO

Public Class Form3
    ' Definire i percorsi dei file 
    Dim isoFilePath As String = My.Computer.FileSystem.CurrentDirectory & "\database\virgola\Iso-724.txt"
    Dim ansiFilePath As String = My.Computer.FileSystem.CurrentDirectory & "\database\virgola\inch.txt"
    ' Variabile per tracciare il tipo di file selezionato
    Dim currentFileType As String

#Region "FORM LOAD"
    ''' <summary>
    ''' Checked is already True from the designer, so this line raises no CheckedChanged by itself.
    ''' </summary>
    Private Sub Form3_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Imposta il RadioButton ISO come predefinito all'avvio del form
        RadioButton1.Checked = True
    End Sub
#End Region

#Region "EVENTI SULLA LISTBOX"
    ' Gestisce il clic sull'elemento di ListBox1
    Private Sub ListBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox1.SelectedIndexChanged
        If ListBox1.SelectedIndex <> -1 Then
            Dim selectedItem As String = ListBox1.SelectedItem.ToString()
            ' currentFileType is set only by the radio handlers and must match the list that was
            ' loaded.
            Dim filePath As String = If(currentFileType = "ISO", isoFilePath, ansiFilePath)

            ' Verifica se il file esiste
            If System.IO.File.Exists(filePath) Then
                ' The file is reread on every selection, so edits to it apply without reloading
                ' the list.
                Dim lines() = System.IO.File.ReadAllLines(filePath)
                For Each line As String In lines
                    ' The first line whose first token, as LoadListBox lists it, is the ID wins.
                    If line.Split(New Char() {" "c, ControlChars.Tab}, StringSplitOptions.RemoveEmptyEntries).FirstOrDefault() = selectedItem Then
                        ExtractData(line, currentFileType)
                        Exit For
                    End If
                Next
            Else
                MessageBox.Show("File non trovato: " & filePath, "Errore", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End If
    End Sub
#End Region

#Region "PULSANTE SALVA"
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        ' Only the diameter is checked. The other fields are copied to Form2 even if empty.
        If txtDiametroBullone.Text = "" Then
            MsgBox("Insert the bolt diameter")
            Exit Sub
        End If

        Form2.txtDiametroBullone.Text = txtDiametroBullone.Text
        Form2.txtPassoFiletto.Text = txtPassoFiletto.Text
        Form2.txtAreaResistente.Text = txtAreaResistente.Text
        Form2.txtDiametroPrimitivo.Text = txtDiametroPrimitivo.Text
        Form2.txtDiametroNocciolo.Text = txtDiametroNocciolo.Text
        Form2.AreaGambo.Text = txtAreaGambo.Text
        Form2.RadioButton1.Select()
        Me.Close()

    End Sub
#End Region

#Region "PULSANTI RADIO BUTTON"

    Private Sub Label6_Click(sender As Object, e As EventArgs) Handles Label6.Click

    End Sub

    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        ' CheckedChanged also fires on the button being unchecked. The test loads the list only
        ' once per switch.
        If RadioButton1.Checked Then
            currentFileType = "ISO"
            LoadListBox(isoFilePath)
        End If
    End Sub

    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton2.CheckedChanged
        If RadioButton2.Checked Then
            currentFileType = "ANSI"
            LoadListBox(ansiFilePath)
        End If
    End Sub

    Private Sub LoadListBox(filePath As String)
        ' Pulisce la ListBox prima di caricare nuovi dati
        ListBox1.Items.Clear()

        ' Verifica se il file esiste
        If System.IO.File.Exists(filePath) Then
            Dim lines() As String = System.IO.File.ReadAllLines(filePath)
            For i As Integer = 1 To lines.Length - 1 ' Inizia da 1 per saltare l'intestazione
                Dim line As String = lines(i)
                ' Only the first space- or tab-separated token is shown. Blank lines add nothing.
                Dim parts As String() = line.Split(New Char() {" "c, ControlChars.Tab}, StringSplitOptions.RemoveEmptyEntries)
                If parts.Length > 0 Then
                    ListBox1.Items.Add(parts(0)) ' Inserisce il primo elemento (ID del Filetto) nella ListBox
                End If
            Next
        Else
            MessageBox.Show("File non trovato: " & filePath, "Errore", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

#End Region

#Region "FUNZIONI SUI RECORD"
    Private Sub ExtractData(record As String, fileType As String)
        Dim idFiletto As String, diametroBullone As Double, passoFiletto As Double, diametroPrimitivo As Double
        Dim diametroNocciolo As Double, areaGambo As Double, areaResistente As Double

        If fileType = "ISO" Then
            ' Estrai i dati usando posizioni fisse
            idFiletto = record.Substring(0, 10) ' Colonna 1
            ' Each offset must match the file's fixed-width columns. A record shorter than 88
            ' characters for ISO or 103 for ANSI makes Substring throw, and a blank or non-numeric
            ' slice fails the implicit conversion to Double.
            diametroBullone = record.Substring(11, 8) ' Colonna 2
            diametroPrimitivo = record.Substring(25, 8) ' Colonna 4
            diametroNocciolo = record.Substring(37, 8) ' Colonna 5
            passoFiletto = record.Substring(19, 5) ' Colonna 3
            areaResistente = record.Substring(79, 9) ' Colonna 9
            areaGambo = record.Substring(57, 9) ' Colonna 7

        ElseIf fileType = "ANSI" Then
            ' Estrai i dati usando posizioni fisse
            idFiletto = record.Substring(0, 10) ' Colonna 1
            diametroBullone = record.Substring(14, 8) ' Colonna 2
            diametroPrimitivo = record.Substring(37, 8) ' Colonna 4
            diametroNocciolo = record.Substring(51, 8) ' Colonna 5
            passoFiletto = record.Substring(26, 7) ' Colonna 3
            areaResistente = record.Substring(93, 10) ' Colonna 9
            areaGambo = record.Substring(78, 10) ' Colonna 7

        End If

        ' Rimuovi gli spazi bianchi all'inizio e alla fine delle stringhe
        idFiletto = Trim(idFiletto)

        ' Assegna i valori ai controlli UI
        txtDescrizione.Text = idFiletto
        txtDiametroBullone.Text = diametroBullone
        txtPassoFiletto.Text = passoFiletto
        txtAreaResistente.Text = areaResistente
        txtDiametroPrimitivo.Text = diametroPrimitivo
        txtDiametroNocciolo.Text = diametroNocciolo
        txtAreaGambo.Text = areaGambo

    End Sub
#End Region


End Class
