Public Class Form28
    Public ArrayProject As New ArrayList   'Lista utilizzata per la memorizzazione delle variabili
    Private Sub Form28_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Clearing first keeps a second click from appending the previous report's lines again.
        Me.ArrayProject.Clear()   'Pulisco la lista

        ' Labels are padded with spaces so the values line up in one column in the text file. The
        ' results lines below are not padded.
        ArrayProject.Add("PROJECT NAME:                                    " & TxtProgetto.Text)

        'Primo blocco dati progettuali
        ArrayProject.Add("Bolt diameter (mm):                              " & Form8.txtDiametroBullone.Text)
        ' Values are copied as the text currently shown on the Form8 and Form2 default instances.
        ' Nothing is recalculated here, so those screens must already hold results.
        ArrayProject.Add("Thread pitch (mm):                               " & Form8.txtPassoFiletto.Text)
        ArrayProject.Add("Property class:                                  " & Form8.txtClasseResistenza.Text)
        ArrayProject.Add("Min. tensile strenght (N/mm2):                   " & Form8.txtLimiteRottura.Text)
        ArrayProject.Add("Min. yeld strenght (N/mm2):                      " & Form8.txtLimiteSnervamento.Text)
        ArrayProject.Add("Target stress value(N/mm2):                      " & Form8.txtStressAmmissibile.Text)
        ArrayProject.Add("Bolt lenght (mm):                                " & Form2.txtLunghezzaBullone.Text)

        'Forze
        ArrayProject.Add("")
        ArrayProject.Add("-- BOLTED JOINT FORCES ANALYSIS --")
        ArrayProject.Add("Tightening factor:                               " & Form8.txtTighteningFactor.Text)
        ArrayProject.Add("Value of the axially applied force (N):          " & Form8.txtValoreForzaAssialeEsterna.Text)
        ArrayProject.Add("Clamp force to prevent slippage (N):             " & Form8.txtValorePrecaricoAntiSlittamento.Text)
        ArrayProject.Add("Force required for functional reasons (N):       " & Form8.txtPrecaricoPerMotiviFunzionali.Text)
        ArrayProject.Add("Minimum preload required by the application (N): " & Form8.txtPrecaricoRichiestoApplicazione.Text)
        ArrayProject.Add("Maximum fastener force (N):                      " & Form8.txtPrecaricoMaxNelBullone.Text)
        ArrayProject.Add("Minimum fastener force (N):                      " & Form8.txtPrecaricoMinNelBullone.Text)
        ArrayProject.Add("Factor of safety:                                " & Form8.txtFattoreSicurezza.Text)
        ArrayProject.Add("Forces analysis results: " & Form8.TextBox25.Text)

        'Forze superficiali
        ArrayProject.Add("")
        ArrayProject.Add("-- SURFACE PRESSURE ANALYSIS --")

        ' Form8.DataGridView1 must have at least four rows and five columns. Otherwise these
        ' indexers throw.
        ArrayProject.Add("Factor of safety surface 1:                      " & Form8.DataGridView1.Rows(0).Cells(4).Value)
        ArrayProject.Add("Factor of safety surface 2:                      " & Form8.DataGridView1.Rows(1).Cells(4).Value)
        ArrayProject.Add("Factor of safety surface 3:                      " & Form8.DataGridView1.Rows(2).Cells(4).Value)
        ArrayProject.Add("Factor of safety surface 4:                      " & Form8.DataGridView1.Rows(3).Cells(4).Value)
        ArrayProject.Add("Surface pressure analysis results: " & Form8.TextBox53.Text)

        'Rigidezza giunto e precarico
        ArrayProject.Add("")
        ArrayProject.Add("-- STIFFNESS AND ELONGATION/COMPRESSION ANALYSIS --")
        ArrayProject.Add("Clamped parts lenght (mm):                       " & Form8.txtSpessoreTotaleGiunto.Text)
        ArrayProject.Add("Clamped parts stiffness (N/mm):                  " & Form8.txtRigidezzaSezioni.Text)
        ArrayProject.Add("Joint compression (mm):                          " & Form8.txtDeltaLSezioni.Text)
        ArrayProject.Add("Bolt stiffness (N/mm):                           " & Form8.txtRigidezzaBullone.Text)
        ArrayProject.Add("Bolt elongation (mm):                            " & Form8.txtDeltaLBullone.Text)
        ArrayProject.Add("")
        ArrayProject.Add("- ASSEMBLY VALUES - STRATEGY 1 (A second tightening is required after few hours)")
        ArrayProject.Add("Suggested preload STRATEGY 1 (N):                " & Form8.txtPrecaricoSuggeritoStragegia1.Text)
        ArrayProject.Add("Torque value STRATEGY 1 (N.m):                   " & Form8.txtCoppiaSerraggioStrategia1.Text)

        'Calcoli relativi alla strategia 2
        ArrayProject.Add("")
        ArrayProject.Add("- ASSEMBLY VALUES - STRATEGY 2 (A second tightening is NOT required)")
        ArrayProject.Add("Bolt relaxation after the assembly (mm):         " & Form8.txtRilassamentoBullone.Text)
        ArrayProject.Add("Compensation factor to prevent preload loss (%): " & Form8.txtFattoreCompensazionePercento.Text)
        ArrayProject.Add("Suggested preload STRATEGY 2 (N):                " & Form8.txtPrecaricoSuggeritoStragegia2.Text)
        ArrayProject.Add("Torque value STRATEGY 2 (N.m):                   " & Form8.txtCoppiaSerraggioStrategia2.Text)


        ' The path uses the process's current directory, not the executable folder, and the name
        ' exactly as typed. The reports folder must already exist, or WriteAllText throws.
        Dim FileToOpen As String = My.Computer.FileSystem.CurrentDirectory & "\reports\" & TxtProgetto.Text & ".txt"    'Assegno ad una variabile il percorso e il file txt

        'Se il file esiste apro il file
        If My.Computer.FileSystem.FileExists(FileToOpen) Then     'Se il file è già esistente...
            ' Answering No leaves the existing file unchanged and keeps this form open.
            If MsgBox("The file already exists, do you want to replace it?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then     'Apro una finestra di dialogue chiedendo la sostituzione
                Exit Sub
            End If

            ' Deleting is required because every write below appends. Without it, the new report
            ' would follow the old content.
            My.Computer.FileSystem.DeleteFile(FileToOpen)   'Cancello il file e lo ricreo per sovrascrittura
            Dim i As Integer    'Ciclo for per la stringa txt
            For i = 0 To ArrayProject.Count() - 1      'Il ciclo itera i dati del txt in un array,fino al Count presente
                ' Each call opens, appends one line and closes the file, so the file grows one
                ' line per iteration.
                My.Computer.FileSystem.WriteAllText(FileToOpen, ArrayProject(i) & vbNewLine, True)     'Scriviamo l'array e inseriamo nuova linea
            Next
            FileClose()

            MsgBox("File saved")    'Confermiamo

            ' Opens the file with whatever program Windows associates with .txt.
            System.Diagnostics.Process.Start(My.Computer.FileSystem.CurrentDirectory & "\reports\" & TxtProgetto.Text & ".txt")   'Apriamo il file

            ' Close does not leave this method. The next block is skipped only because the file
            ' now exists, so that existence check must stay after this write.
            Me.Close()
        End If


        'Se il file NON esiste lo creo e apro
        If Not My.Computer.FileSystem.FileExists(FileToOpen) Then        'Il file lo creo appoggiandomi al metodo che gestisce il lavoro di scrittura
            ' This is reached when no file of that name existed, so appending starts from an empty
            ' file.
            Dim i As Integer    'Ciclo for per la stringa txt
            For i = 0 To ArrayProject.Count() - 1      'Il ciclo itera i dati del txt in un array,fino al Count presente
                My.Computer.FileSystem.WriteAllText(FileToOpen, ArrayProject(i) & vbNewLine, True)     'Scriviamo l'array e inseriamo nuova linea
            Next
            FileClose()

            MsgBox("File saved")    'Confermiamo

            System.Diagnostics.Process.Start(My.Computer.FileSystem.CurrentDirectory & "\reports\" & TxtProgetto.Text & ".txt")   'Apriamo il file
            Me.Close()  'Chiudo la form
            Exit Sub



        End If


    End Sub
End Class
