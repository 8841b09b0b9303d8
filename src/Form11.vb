' Shows ISO 724 bolt sizes and strength classes read from fixed-width text files under the working
' directory, and fills the form's text boxes with the values for whichever row is picked. Button2
' validates the inputs and computes three results: preload at yield, maximum allowable preload and
' suggested tightening torque. The results are chained through the text boxes themselves, so the
' torque formula reads the preload that was just written. Both selection handlers write each line
' they read into the class-level record field.
Imports System.IO

Public Class Form11

    Dim diam As Double 'diametro bullone
    ''' <summary>
    ''' Holds the most recently read line of either data file, because both selection handlers write
    ''' into it.
    ''' </summary>
    Dim record As String 'codice record
    Dim record1 As String 'codice record

    Private Sub Form11_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim percorso2 As String = My.Computer.FileSystem.CurrentDirectory & "\database\virgola\Iso-724.txt"
        Dim riga As String
        ' The first line is read and discarded as a header. Every later line adds its first nine
        ' characters as one list item, so item n corresponds to data line n. A line shorter than
        ' nine characters makes Substring throw.
        Using reader2 As New StreamReader(percorso2)
            riga = reader2.ReadLine
            Do While Not reader2.EndOfStream
                riga = reader2.ReadLine
                Dim codiceBullone As String = riga.Substring(0, 9)
                ListBox1.Items.Add(codiceBullone)
            Loop
        End Using


        'caricamento classi resistenza

        Dim percorso1 As String = My.Computer.FileSystem.CurrentDirectory & "\database\virgola\classi.txt"
        Dim riga1 As String
        ' Same header-skipping scheme, keeping the first six characters of each class line.
        Using reader1 As New StreamReader(percorso1)
            riga1 = reader1.ReadLine
            Do While Not reader1.EndOfStream
                riga1 = reader1.ReadLine
                Dim classe1 As String = riga1.Substring(0, 6)
                ListBox2.Items.Add(classe1)
            Loop
        End Using
    End Sub


    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        Dim codice As String = ""
        Dim diametro As Double
        Dim Passo As Double
        Dim diametroPrimitivo As Double
        Dim area As Double

        Dim contatore As Integer = 1
        Dim scelta As Integer
        ' The counter starts at 1 for the first line after the header, so adding 1 to the
        ' zero-based index matches list item n to data line n. With no selection the index is -1,
        ' no line matches, and the boxes receive an empty code and zeros.
        scelta = ListBox1.SelectedIndex + 1

        Dim percorso As String = My.Computer.FileSystem.CurrentDirectory & "\database\virgola\Iso-724.txt"
        Using reader As New StreamReader(percorso)
            record = reader.ReadLine
            Do While Not reader.EndOfStream
                record = reader.ReadLine

                If contatore = scelta Then
                    ' These are fixed-width columns: code at 0–7, diameter at 11–18, pitch at
                    ' 19–23, pitch diameter at 25–32 and stressed area at 79–87. Assigning the
                    ' substrings to Double relies on implicit string conversion, which parses with
                    ' the current culture's decimal separator.
                    codice = record.Substring(0, 8)
                    diametro = record.Substring(11, 8)
                    Passo = record.Substring(19, 5)
                    diametroPrimitivo = record.Substring(25, 8)
                    area = record.Substring(79, 9)
                End If

                contatore = contatore + 1

            Loop
        End Using


        txtDescrizioneSceltaBullone.Text = Trim(codice)
        txtDiametroBullone.Text = diametro
        txtPassoFiletto.Text = Passo
        txtDiametroPrimitivo.Text = diametroPrimitivo
        txtAreaResistente.Text = area
    End Sub

    Private Sub ListBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox2.SelectedIndexChanged
        Dim codice As String = ""
        Dim rottura As Double
        Dim snervamentoIS As Double
        Dim contatore As Integer = 1
        Dim scelta As Integer
        scelta = ListBox2.SelectedIndex + 1

        Dim percorso As String = My.Computer.FileSystem.CurrentDirectory & "\database\virgola\classi.txt"
        Using reader As New StreamReader(percorso)
            ' The header goes into record1. Each data line goes into the shared record field,
            ' overwriting whatever the bolt handler left there.
            record1 = reader.ReadLine
            Do While Not reader.EndOfStream
                record = reader.ReadLine

                If contatore = scelta Then
                    ' Fixed-width columns: class code at 0–5, tensile strength at 9–14 and yield
                    ' strength at 18–23.
                    codice = record.Substring(0, 6)
                    rottura = record.Substring(9, 6)
                    snervamentoIS = record.Substring(18, 6)

                End If

                contatore = contatore + 1

            Loop
        End Using

        txtDescrizioneCklasseResistenza.Text = Trim(codice)
        txtLimiteRottura.Text = rottura
        txtLimiteSnervamento.Text = snervamentoIS

    End Sub




    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' consistency check


        On Error GoTo errore


        If txtDiametroBullone.Text = "" Then
            MsgBox("inserire il diametro del bullone")
            Exit Sub
        End If


        If txtDescrizioneCklasseResistenza.Text = "" Then
            MsgBox("inserire la classe di resistenza del bullone")
            Exit Sub
        End If

        If txtCoefficienteAttritoFiletto.Text = "" Then
            MsgBox("inserire il coefficiente di attrito nella filettatura")
            Exit Sub
        End If

        If txtCoefficienteAttritoSottoTesta.Text = "" Then
            MsgBox("inserire il coefficiente di attrito sotto testa")
            Exit Sub
        End If

        If txtCoefficienteSicurezza.Text = "" Then
            MsgBox("inserire il coefficiente di sicurezza")
            Exit Sub
        End If

        ' Both friction coefficients must lie in (0, 1]. The safety factor is allowed up to 1.1.
        If CDbl(txtCoefficienteAttritoSottoTesta.Text) > 1 Or CDbl(txtCoefficienteAttritoSottoTesta.Text) <= 0 Then
            MsgBox("Insert a proper coefficient of friction under the head value")
            Exit Sub
        End If

        If CDbl(txtCoefficienteAttritoFiletto.Text) > 1 Or CDbl(txtCoefficienteAttritoFiletto.Text) <= 0 Then
            MsgBox("Insert a proper coefficient of friction in the threads value")
            Exit Sub
        End If

        If CDbl(txtCoefficienteSicurezza.Text) > 1.1 Or CDbl(txtCoefficienteSicurezza.Text) <= 0 Then
            MsgBox("Insert a proper safety factor value")
            Exit Sub
        End If
        'avanzamento della selezione

        If ProgressBar1.Value = ProgressBar1.Maximum Then
            ProgressBar1.Value = ProgressBar1.Minimum
        End If
        Dim i As Long
        For i = 1 To 5000
            ProgressBar1.Increment(1)
        Next i


        'semiempirical formula to calculate the tightening torque

        txtPrecaricoSnervamento.Text = Math.Round((CDbl(txtLimiteSnervamento.Text) * CDbl(txtAreaResistente.Text)), 2)

        ' Allowable preload is yield × 0.9 × safety factor × area. Using the example above with a
        ' factor of 0.75: 37120 × 0.9 × 0.75 = 25056.
        txtPrecaricoMaxAmmissibile.Text = Math.Round((CDbl(txtLimiteSnervamento.Text) * 0.9 * CDbl(txtCoefficienteSicurezza.Text) * CDbl(txtAreaResistente.Text)), 2)

        ' Torque = F·(μhead·1.3·d/2 + 0.159·P + 0.578·d2·μthread)/1000, where F is the rounded
        ' preload read back from its text box. Example: F = 25056, μ = 0.12 for both, d = 10, P =
        ' 1.5, d2 = 9.026. The head term is 19543.68 and the thread terms are 21661.9, so the
        ' result is 41.21.
        txtCoppiaSerraggioSuggerita.Text = Math.Round((((CDbl(txtPrecaricoMaxAmmissibile.Text) * CDbl(txtCoefficienteAttritoSottoTesta.Text) * 1.3 * (CDbl(txtDiametroBullone.Text) / 2)) + (CDbl(txtPrecaricoMaxAmmissibile.Text) * (0.159 * CDbl(txtPassoFiletto.Text) + (0.578 * CDbl(txtDiametroPrimitivo.Text) * CDbl(txtCoefficienteAttritoFiletto.Text))))) / 1000), 2)

errore:
        If Err.Number = 13 Then
            MsgBox("Hai inserito caratteri non validi")
        End If

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Form12.Show()

    End Sub

    Private Sub txtCoefficienteAttritoSottoTesta_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCoefficienteAttritoSottoTesta.TextChanged
        ' The warning fires on every keystroke while a dot remains in the box, because input is
        ' parsed with comma decimals.
        If InStr(txtCoefficienteAttritoSottoTesta.Text, ".") > 0 Then MsgBox("Usare virgola come separatore decimali")
    End Sub

    Private Sub txtCoefficienteAttritoFiletto_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCoefficienteAttritoFiletto.TextChanged
        If InStr(txtCoefficienteAttritoFiletto.Text, ".") > 0 Then MsgBox("Usare virgola come separatore decimali")
    End Sub

    Private Sub txtCoefficienteSicurezza_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCoefficienteSicurezza.TextChanged
        If InStr(txtCoefficienteSicurezza.Text, ".") > 0 Then MsgBox("Usare virgola come separatore decimali")
    End Sub

    Private Sub TextBox8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox8.TextChanged

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub

    Private Sub txtPrecaricoMaxAmmissibile_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPrecaricoMaxAmmissibile.TextChanged

    End Sub



    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Form25.Show()
    End Sub

    Private Sub Button4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Opens the PDF with its associated application, and only if the file exists. Otherwise
        ' nothing happens.
        Dim percorso As String = My.Computer.FileSystem.CurrentDirectory & "\pdf\catalogo-completo.pdf"
        If My.Computer.FileSystem.FileExists(percorso) Then
            System.Diagnostics.Process.Start(percorso)
        End If
    End Sub

    Private Sub Button32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button32.Click
        MsgBox("The safety factor is used to determine the target preload to apply to the fastener. The standard value (0,75) means that just the 75% of the minimum yield strength is used to calculate the bolt preload target value. Please note that the yield strength is initially reduced by a 10% for safety reasons, so selecting a safety factor of 1 the resulting target value will be 10% less than the yield strength value.", MsgBoxStyle.Information, "Help")
    End Sub
End Class
