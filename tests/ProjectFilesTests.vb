''' <summary>Form2's files: save and load a project (projects\), load a custom section into each grid row, reset each row.</summary>
Public Class ProjectFilesTests
    Implements IDisposable

    ''' <summary>
    ''' Every path handed out by TempFile. Dispose deletes each one, and File.Delete does not throw
    ''' for a path that was never written.
    ''' </summary>
    Private ReadOnly Temporary As New List(Of String)

    Public Sub Dispose() Implements IDisposable.Dispose
        ' All windows are closed before the temporary files are deleted.
        CloseAll()
        For Each name In Temporary
            IO.File.Delete(name)
        Next
    End Sub

    ''' <summary>A file path in the temporary folder, removed after the test.</summary>
    Private Function TempFile(Optional lines As IEnumerable(Of String) = Nothing) As String
        ' A GUID in the name keeps paths distinct between tests and runs.
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), "t-files-" & Guid.NewGuid().ToString("N") & ".txt")
        Temporary.Add(path)
        ' When no lines are given, only the path is reserved, and the save under test creates the
        ' file.
        If lines IsNot Nothing Then IO.File.WriteAllLines(path, lines)
        Return path
    End Function

    Private Shared Function Boxes(f As Form2) As String()
        ' Twenty-two box values. The assertions compare them element by element, so the order must
        ' stay the same in every call.
        Return {f.txtDiametroBullone.Text, f.txtPassoFiletto.Text, f.txtDiametroPrimitivo.Text, f.txtDiametroNocciolo.Text,
                f.txtAreaResistente.Text, f.AreaGambo.Text, f.txtClasseResistenza.Text, f.txtLimiteRottura.Text,
                f.txtLimiteSnervamento.Text, f.txtStressAmmissibile.Text, f.txtModuloElasticita.Text, f.txtDiametroEsterno.Text,
                f.txtAreaContattoSottoTesta.Text, f.txtLunghezzaBullone.Text, f.txtLunghezzaFilettatura.Text,
                f.txtCoefficienteAttritoSottoTesta.Text, f.txtCoefficienteAttritoFiletto.Text, f.txtCoppiaPrevalicazione.Text,
                f.txtTighteningFactor.Text, f.txtValoreForzaAssialeEsterna.Text, f.txtPrecaricoPerMotiviFunzionali.Text,
                f.txtValorePrecaricoEvitareSlittamento.Text}
    End Function

    Private Shared Function Row(f As Form2, index As Integer) As String()
        Return Enumerable.Range(0, 6).Select(Function(c) CStr(f.DataGridView1.Rows(index).Cells(c).Value)).ToArray()
    End Function

    Private Shared Function Path(ParamArray parts As String()) As String
        ' Resolves against the current directory, where the projects and custom-sections folders
        ' are expected.
        Return IO.Path.Combine({Environment.CurrentDirectory}.Concat(parts).ToArray())
    End Function

    <Fact>
    Public Sub SavedProjectLoadsBackIntoAFreshForm2AndSavesTheSameFile()
        Dim typed = TypeM20()
        ' Values longer than 11 characters, and a thickness, whose label is one character longer.
        typed.txtAreaContattoSottoTesta.Text = "784,026612345"
        typed.DataGridView1.Rows(1).Cells(0).Value = "Plate 2, steel S355JR, 25,5 mm thick"
        typed.DataGridView1.Rows(1).Cells(2).Value = "25,5"
        Dim boxesTyped = Boxes(typed)
        ' All five grid rows are captured, including the ones the joint leaves at their defaults.
        Dim rowsTyped = Enumerable.Range(0, 5).Select(Function(r) Row(typed, r)).ToList()
        Dim first = TempFile()
        Assert.Equal({"File successfully saved."}, ChooseFile(Sub() Click(typed.Button12), first))
        ' A saved project has 53 lines. The too-few-lines test below loads 52 and expects a
        ' rejection.
        Assert.Equal(53, IO.File.ReadAllLines(first).Length)
        Dim saved = first
        ' Each round loads the previous save into a newly shown Form2, checks every box and row,
        ' saves again and compares the bytes with the first save. Two rounds show that load then
        ' save reproduces the file exactly.
        For round = 1 To 2
            CloseAll()
            Dim f = Forms.Form2
            f.Show()
            ' A successful load shows no message.
            Assert.Empty(ChooseFile(Sub() Click(f.Button13), saved))
            Assert.Equal(boxesTyped, Boxes(f))
            For r = 0 To 4
                Assert.Equal(rowsTyped(r), Row(f, r))
            Next
            saved = TempFile()
            Assert.Equal({"File successfully saved."}, ChooseFile(Sub() Click(f.Button12), saved))
            Assert.Equal(IO.File.ReadAllBytes(first), IO.File.ReadAllBytes(saved))
        Next
    End Sub

    <Fact>
    Public Sub ExampleProjectCalculatesAsTheTypedJoint()
        TypeM20()
        ' The four Form8 results of the typed joint are captured before CloseAll and must match
        ' the ones from the example project.
        Assert.Empty(Calculate())
        Dim typed = {Forms.Form8.txtPrecaricoMaxBullone.Text, Forms.Form8.txtFattoreSicurezza.Text,
                     Forms.Form8.txtPrecaricoMaxApplicazione.Text, Forms.Form8.txtPrecaricoMinApplicazione.Text}
        CloseAll()
        Dim f = Forms.Form2
        f.Show()
        ' The example project must load silently and set the bolt diameter to 20.
        Assert.Empty(ChooseFile(Sub() Click(f.Button13), Path("projects", "example-M20.txt")))
        Assert.Equal("20", f.txtDiametroBullone.Text)
        Assert.Empty(Calculate())
        Assert.True(Forms.Form8.Visible)
        ' Maximum fastener force = target stress x stress area = 432 x 245.
        Assert.Equal(105840.0, CDbl(Forms.Form8.txtPrecaricoMaxBullone.Text))
        Assert.Equal(typed, {Forms.Form8.txtPrecaricoMaxBullone.Text, Forms.Form8.txtFattoreSicurezza.Text,
                             Forms.Form8.txtPrecaricoMaxApplicazione.Text, Forms.Form8.txtPrecaricoMinApplicazione.Text})
    End Sub

    <Fact>
    Public Sub ExampleSectionLoadsIntoEachRowAndEachRowResets()
        Dim f = Forms.Form2
        f.Show()
        Dim section = Path("custom-sections", "steel-plate-S355JR-20mm.txt")
        ' The file's values start at character 36, so they come back without spaces.
        Dim steel = {"Steel plate S355JR", "60", "20", "210000", "470", "22"}
        ' Load and reset buttons are listed by the grid row they act on, which is not their
        ' numeric order.
        Dim load = {f.Button24, f.Button22, f.Button23, f.Button21, f.Button20}
        Dim reset = {f.Button26, f.Button28, f.Button27, f.Button29, f.Button30}
        For r = 0 To 4
            Assert.Empty(ChooseFile(Sub() Click(load(r)), section))
            For other = 0 To 4
                ' After loading row r, rows 0 to r hold the steel values and the later rows keep
                ' their "Section n" defaults with zeros.
                Assert.Equal(If(other <= r, steel, {"Section " & (other + 1), "0", "0", "0", "0", "0"}), Row(f, other))
            Next
        Next
        For r = 0 To 4
            Click(reset(r))
            For other = 0 To 4
                ' Resets in the same order return rows 0 to r to their defaults, while the later
                ' rows still hold steel.
                Assert.Equal(If(other <= r, {"Section " & (other + 1), "0", "0", "0", "0", "0"}, steel), Row(f, other))
            Next
        Next
    End Sub

    <Fact>
    Public Sub FilesWithTooFewLinesChangeNothingAndValuesAreCutToTheirColumns()
        Dim f = Forms.Form2
        f.Show()
        Dim example = IO.File.ReadAllLines(Path("projects", "example-M20.txt"))
        Dim before = Boxes(f)
        ' One line fewer than the 53 of a saved project, so the load is refused.
        Dim shortProject = TempFile(example.Take(52))
        Assert.Equal({"This file doesn't work."}, ChooseFile(Sub() Click(f.Button13), shortProject))
        ' A refused file changes neither the boxes nor the grid.
        Assert.Equal(before, Boxes(f))
        Assert.Equal({"Section 1", "0", "0", "0", "0", "0"}, Row(f, 0))
        Dim section = IO.File.ReadAllLines(Path("custom-sections", "steel-plate-S355JR-20mm.txt"))
        ' Six lines of the section file are too few for every load button, and all five rows stay
        ' at their defaults.
        Dim shortSection = TempFile(section.Take(6))
        For Each load In {f.Button24, f.Button22, f.Button23, f.Button21, f.Button20}
            Assert.Equal({"This file doesn't work."}, ChooseFile(Sub() Click(load), shortSection))
        Next
        For r = 0 To 4
            Assert.Equal({"Section " & (r + 1), "0", "0", "0", "0", "0"}, Row(f, r))
        Next
        ' Seven lines are enough. A name is cut to 24 characters and a number to 12; a line that ends
        ' before character 36 gives empty text.
        section(1) = section(1).Substring(0, 35) & "Steel plate S355JR, 20 mm thick"
        ' 15 characters are cut to 12, giving "60,000000000". The 31-character name above is cut
        ' to its first 24.
        section(2) = section(2).Substring(0, 35) & "60,000000000001"
        ' This line ends before character 36, so the thickness cell becomes empty text.
        section(3) = "Thickness (mm):"
        Assert.Empty(ChooseFile(Sub() Click(f.Button20), TempFile(section)))
        Assert.Equal({"Steel plate S355JR, 20 m", "60,000000000", "", "210000", "470", "22"}, Row(f, 4))
    End Sub
End Class
