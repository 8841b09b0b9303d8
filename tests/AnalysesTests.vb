Imports System.Diagnostics
Imports System.Drawing
Imports System.Globalization
Imports System.IO
Imports System.Reflection

''' <summary>
''' Form8's further jobs after CALCULATE: fatigue (with Form27's Se/Kf table), thermal expansion in its
''' three modes, the printed report and the printed panel, the text report (Form28) and the DXF (Form29).
''' </summary>
Public Class AnalysesTests
    Implements IDisposable

    Private Const Hidden As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance
    Private Const Name As String = "analyses-tests"
    Private ReadOnly Report As String = Path.Combine(Environment.CurrentDirectory, "reports", Name & ".txt")
    Private ReadOnly Dxf As String = Path.Combine(Environment.CurrentDirectory, "dxf-files", Name & ".dxf")

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
        File.Delete(Report)
        File.Delete(Dxf)
    End Sub

    ''' <summary>Joint.TypeM20 and CALCULATE: Form8 with the results.</summary>
    Private Shared Function Results() As Form8
        TypeM20()
        Assert.Empty(Calculate())
        Return Forms.Form8
    End Function

    ' Bolt share of the axial load C = kb / (kb + kj) and joint spring Kt = kb·kj / (kb + kj), from Form8's stiffnesses.
    Private Shared Function Share(f As Form8) As Double
        Return CDbl(f.txtRigidezzaBullone.Text) / (CDbl(f.txtRigidezzaBullone.Text) + CDbl(f.txtRigidezzaSezioni.Text))
    End Function

    Private Shared Function Spring(f As Form8) As Double
        Return CDbl(f.txtRigidezzaSezioni.Text) * Share(f)
    End Function

    <Fact>
    Public Sub FatigueGivesTheGoodmanFactorWithSeAndKfFromTheTable()
        Dim f = Results()
        Click(f.Button4)
        Dim table = Forms.Form27
        Assert.True(table.Visible)
        ' The user types Se of ISO 8.8 and Kf of rolled threads, class 6.6 to 10.9, from the table.
        Assert.Equal("ISO 8.8", table.DataGridView1.Rows(0).Cells(0).Value)
        f.TextBox13.Text = CStr(table.DataGridView1.Rows(0).Cells(2).Value)
        f.TextBox14.Text = CStr(table.DataGridView2.Rows(1).Cells(1).Value)
        Click(table.Button9)
        Assert.Equal({"129", "3"}, {f.TextBox13.Text, f.TextBox14.Text})

        Assert.Empty(Messages(Sub() Click(f.Button3)))

        ' sigma_a = C·F/2/As, sigma_m = (C·F/2 + Fmax)/As, sigma_i = Fmax/As (second load 0);
        ' Goodman factor = Se·(Sut − sigma_i) / (Sut·sigma_a + Se·(sigma_m − sigma_i)), about 5,1 > Kf 3.
        Dim fMax = CDbl(f.txtPrecaricoMaxBullone.Text)
        Dim sa = Share(f) * 20000 / 2 / 245, sm = (Share(f) * 20000 / 2 + fMax) / 245, si = fMax / 245
        Assert.Equal(Math.Round(129 * (800 - si) / (800 * sa + 129 * (sm - si)), 2), CDbl(f.TextBox22.Text))
        Assert.Equal("3", f.TextBox23.Text)
        Assert.StartsWith("OK: ", f.TextBox24.Text)
        Assert.Equal(Color.LightGreen, f.TextBox24.BackColor)
        ' Working point: Sut spans 500 px across, Se 170 px up from the baseline at y = 270.
        Assert.Equal({CInt(sm / (800 / 500)), CInt(270 - sa / (129 / 170))}, {f.LineShape10.X1, f.LineShape10.Y1})
        Assert.Equal({30, CInt(270 - sa / (129 / 170))}, {f.LineShape11.X1, f.LineShape11.Y1})

        ' Factor at or below Kf but above 1: yellow; at or below 1 (Se 5 gives about 0,23): red.
        f.TextBox14.Text = "6"
        Assert.Empty(Messages(Sub() Click(f.Button3)))
        Assert.Equal(Color.Yellow, f.TextBox24.BackColor)
        f.TextBox13.Text = "5"
        Assert.Empty(Messages(Sub() Click(f.Button3)))
        Assert.Equal(Math.Round(5 * (800 - si) / (800 * sa + 5 * (sm - si)), 2), CDbl(f.TextBox22.Text))
        Assert.Equal(Color.OrangeRed, f.TextBox24.BackColor)
    End Sub

    <Fact>
    Public Sub FatigueWithALowerLimitOfTheDynamicForce()
        Dim g = TypeM20()
        g.TextBox14.Text = "5000"
        Assert.Empty(Calculate())
        Dim f = Forms.Form8
        f.TextBox13.Text = "129"
        f.TextBox14.Text = "3"
        Assert.Empty(Messages(Sub() Click(f.Button3)))

        ' The load runs from 5000 to 20000 N: sigma_a = C·(F − Fl)/2/As, sigma_m = (C·(F + Fl)/2 + Fmax)/As.
        ' The working point moves along sigma_m − sigma_i = r·sigma_a to the Goodman line, as with Fl 0:
        ' factor = (1 − sigma_i/Sut) / (1/Se + r/Sut) / sigma_a = Se·(Sut − sigma_i) / (Sut·sigma_a + Se·(sigma_m − sigma_i)).
        Dim fMax = CDbl(f.txtPrecaricoMaxBullone.Text)
        Dim sa = Share(f) * 15000 / 2 / 245, sm = (Share(f) * 25000 / 2 + fMax) / 245, si = fMax / 245
        Assert.Equal(Math.Round(129 * (800 - si) / (800 * sa + 129 * (sm - si)), 2), CDbl(f.TextBox22.Text))
    End Sub

    <Fact>
    Public Sub ThermalExpansionWithCoefficientsLoadedFromFiles()
        Dim f = Results()
        Assert.True(f.RadioButton1.Checked)
        Dim folder = Path.Combine(Environment.CurrentDirectory, "thermal-expansion-values")
        Assert.Empty(ChooseFile(Sub() Click(f.Button8), Path.Combine(folder, "carbon-steel.txt")))
        Assert.Equal("0,0000117", f.TextBox46.Text)
        Dim loaders = {(f.Button10, f.TextBox41, "aluminium-alloy.txt", "0,0000234"), (f.Button11, f.TextBox42, "aluminium-alloy.txt", "0,0000234"),
                       (f.Button12, f.TextBox43, "brass.txt", "0,0000205"), (f.Button13, f.TextBox44, "grey-cast-iron.txt", "0,0000105"),
                       (f.Button14, f.TextBox45, "stainless-steel.txt", "0,0000160")}
        For Each loader In loaders
            Assert.Empty(ChooseFile(Sub() Click(loader.Item1), Path.Combine(folder, loader.Item3)))
            Assert.Equal(loader.Item4, loader.Item2.Text)
        Next
        f.NumericUpDown2.Value = 20 ' initial
        f.NumericUpDown1.Value = 120 ' final

        Assert.Empty(Messages(Sub() Click(f.Button5)))

        ' Two 20 mm aluminium plates on a 40 mm steel bolt, +100 K: the plates outgrow the bolt by
        ' (2·20·0,0000234 − 40·0,0000117)·100 mm; dF = Kt·that, new preload = Fmax + C·F + dF > yield.
        Dim dF = Spring(f) * (2 * 20 * 0.0000234 - 40 * 0.0000117) * 100
        Dim preload = CDbl(f.txtPrecaricoMaxNelBullone.Text) + Share(f) * 20000 + dF
        Assert.Equal(Math.Round(dF, 2), CDbl(f.TextBox47.Text))
        Assert.Equal(Math.Round(preload, 2), CDbl(f.TextBox48.Text))
        Assert.True(preload > 156800)
        Assert.StartsWith("NOT OK: The thermal expansion of the joint will increase the preload", f.TextBox49.Text)
        Assert.Equal(Color.OrangeRed, f.TextBox49.BackColor)
        ' Bars: 400 px for the yield force, 30 px origin; min and max fastener force plus C·F plus dF.
        Assert.Equal(CInt(400 / 156800 * (CDbl(f.txtPrecaricoMinNelBullone.Text) + Share(f) * 20000 + dF) + 30), f.RectangleShape7.Width)
        Assert.Equal(CInt(400 / 156800 * (preload) + 30), f.RectangleShape9.Width)
    End Sub

    <Fact>
    Public Sub ThermalTensioningOfTheBoltAlone()
        Dim f = Results()
        f.RadioButton2.Checked = True
        Assert.True(f.TextBox41.ReadOnly)
        Assert.False(f.Button10.Enabled)
        Assert.True(f.Button8.Enabled)
        f.TextBox46.Text = "0,0000117"
        f.NumericUpDown2.Value = 250 ' bolt heated to 250 °C, tightened, cooled to 20 °C
        f.NumericUpDown1.Value = 20

        Assert.Empty(Messages(Sub() Click(f.Button5)))

        ' The bolt shrinks 40·0,0000117·230 mm; the force is Kt·that alone, between the required preload and yield.
        Dim force = Spring(f) * 40 * 0.0000117 * 230
        Assert.Equal(Math.Round(force, 2), CDbl(f.TextBox47.Text))
        Assert.Equal(Math.Round(force, 2), CDbl(f.TextBox48.Text))
        Assert.StartsWith("OK: The tensioning induced by thermal expansion", f.TextBox49.Text)
        Assert.Equal(Color.LightGreen, f.TextBox49.BackColor)
        Assert.Equal(CInt(400 / 156800 * force + 30), f.RectangleShape7.Width)
    End Sub

    <Fact>
    Public Sub ThermalContractionOfThePlatesAloneAndFatigueOnTheNewPreload()
        Dim f = Results()
        f.RadioButton3.Checked = True
        Assert.True(f.TextBox46.ReadOnly)
        Assert.False(f.Button8.Enabled)
        f.TextBox41.Text = "0,00001"
        f.TextBox42.Text = "0,00001"
        f.NumericUpDown2.Value = 20
        f.NumericUpDown1.Value = -30

        Assert.Empty(Messages(Sub() Click(f.Button5)))

        ' The plates shrink 2·20·0,00001·50 mm (bolt coefficient 0); new preload = Fmin + C·F + dF, still above 30000 N.
        Dim dF = -Spring(f) * 2 * 20 * 0.00001 * 50
        Dim preload = CDbl(f.txtPrecaricoMinNelBullone.Text) + Share(f) * 20000 + dF
        Assert.Equal(Math.Round(dF, 2), CDbl(f.TextBox47.Text))
        Assert.Equal(Math.Round(preload, 2), CDbl(f.TextBox48.Text))
        Assert.StartsWith("OK: The thermal expansion of the joint will not cause joint issues", f.TextBox49.Text)
        Assert.Equal(CInt(400 / 156800 * preload + 30), f.RectangleShape7.Width)

        ' Fatigue now starts from the new preload: sigma_i = preload / As.
        f.TextBox13.Text = "129"
        f.TextBox14.Text = "3"
        Messages(Sub() Click(f.Button3)) ' it also shows the new preload alone in a message box
        Assert.Equal(Math.Round(CDbl(f.TextBox48.Text) / 245, 2), CDbl(f.TextBox18.Text))
    End Sub

    <Fact>
    Public Sub WrongFatigueAndThermalInputGivesTheCodesMessages()
        Dim f = Results()
        Assert.Equal({"insert the endurance limit"}, Messages(Sub() Click(f.Button3)))
        f.TextBox13.Text = "129"
        Assert.Equal({"Insert the stress concentration factor"}, Messages(Sub() Click(f.Button3)))
        f.TextBox14.Text = "3"
        For Each wrong In {"0", "10000"}
            f.TextBox13.Text = wrong
            Assert.Equal({"Insert a proper endurance limit value"}, Messages(Sub() Click(f.Button3)))
        Next
        f.TextBox13.Text = "129"
        For Each wrong In {"0", "9,5"}
            f.TextBox14.Text = wrong
            Assert.Equal({"Insert a proper stress concentration factor value"}, Messages(Sub() Click(f.Button3)))
        Next
        f.TextBox14.Text = "abc"
        Assert.Equal({"You've entered invalid characters"}, Messages(Sub() Click(f.Button3)))
        Assert.Equal({"Use , as decimal separator"}, Messages(Sub() f.TextBox13.Text = "1.5"))
        Assert.Equal("", f.TextBox22.Text)

        For Each box In {f.TextBox41, f.TextBox42, f.TextBox43, f.TextBox44, f.TextBox45, f.TextBox46}
            For Each wrong In {"1,5", "-0,1"}
                box.Text = wrong
                Assert.Equal({"Insert the proper thermal expantion values"}, Messages(Sub() Click(f.Button5)))
            Next
            box.Text = "0"
        Next
        f.TextBox41.Text = "abc"
        Assert.Equal({"You've entered invalid characters"}, Messages(Sub() Click(f.Button5)))
        Assert.Equal("", f.TextBox47.Text)

        Dim twoLines = Path.GetTempFileName()
        File.WriteAllLines(twoLines, {"THERMAL EXPANSION COEFFICIENT", "Material:                          Steel"})
        Try
            Assert.Equal({"This file doesn't work."}, ChooseFile(Sub() Click(f.Button10), twoLines))
            Assert.Equal("abc", f.TextBox41.Text)
        Finally
            File.Delete(twoLines)
        End Try
    End Sub

    <Fact>
    Public Sub PrintingTheReportPreviewsItAndWritesItsLinesToAPdf()
        Dim f = Results()
        f.TextBox55.Text = "Bracket A7"
        Dim page As Bitmap = Nothing
        Dim pdf = Printed(Sub() Click(f.Button1), Sub(preview) page = PreviewPage(preview))

        ' One band of dark rows for each of the report's 34 rows that hold text (more where a long row wraps).
        Assert.True(TextRows(page) >= 34, "rows of text in the preview: " & TextRows(page))
        Dim text = PdfText(pdf)
        Assert.Contains("Project name: Bracket A7", text)
        Assert.Contains("Bolt diameter: 20 mm", text)
        Assert.Contains("Max fastener force: " & f.txtPrecaricoMaxNelBullone.Text & " N", text)
        Assert.Contains("Torque value STRATEGY 1: " & f.txtCoppiaSerraggioStrategia1.Text & " N.m", text)

        ' A report taller than the page goes on over a second one, down to its last heading.
        f.TextBox55.Text = String.Concat(Enumerable.Repeat("Bracket A7 ", 200))
        Dim count = 0
        pdf = Printed(Sub() Click(f.Button1), Sub(preview) count = Pages(preview).Length)
        Assert.Equal(2, count)
        Assert.Contains("- THERMAL EXPANSION ANALYSIS -", PdfText(pdf))
    End Sub

    <Fact>
    Public Sub PrintingTheJointDrawingPrintsTheCapturedPanel()
        Dim f = Results()
        f.TabControl1.SelectedTab = f.TabPage9
        Dim pdf = Printed(Sub() Click(f.btnCaptureAndPrintPanel14), Sub(preview) PreviewPage(preview))

        Dim captured = CType(GetType(Form8).GetField("controlImagePanel14", Hidden).GetValue(f), Bitmap)
        Assert.NotNull(captured)
        Assert.Equal(f.Panel14.Size, captured.Size)
        ' The PDF holds the captured picture, at the panel's size in pixels. (Mono's DrawToBitmap paints the
        ' panel's own background only, not the drawing's child controls, so the picture is blank under Mono.)
        Assert.Matches($"image\s+{captured.Width}\s+{captured.Height}\s", Run("pdfimages", "-list """ & pdf & """"))
    End Sub

    <Fact>
    Public Sub SavingTheTextReportWritesItAndAsksBeforeReplacingIt()
        Dim f = Results()
        Click(f.btnSaveTextReport)
        Dim r = Forms.Form28
        Assert.True(r.Visible)
        r.TxtProgetto.Text = Name
        File.Delete(Report)

        ' After "File saved" Form28 opens the file with Process.Start, which has no desktop opener under Mono.
        Dim opening As Exception = Nothing
        Assert.Equal({"File saved"}, Messages(Sub() opening = Record.Exception(Sub() Click(r.Button1))))
        Assert.IsType(Of ComponentModel.Win32Exception)(Assert.IsType(Of TargetInvocationException)(opening).InnerException)
        Dim lines = File.ReadAllLines(Report)
        Assert.Equal("PROJECT NAME:                                    " & Name, lines(0))
        Assert.Contains("Bolt diameter (mm):                              20", lines)
        Assert.Contains("Maximum fastener force (N):                      " & f.txtPrecaricoMaxNelBullone.Text, lines)
        Assert.Contains("Torque value STRATEGY 2 (N.m):                   " & f.txtCoppiaSerraggioStrategia2.Text, lines)
        Assert.Contains("Forces analysis results: " & f.TextBox25.Text, lines)

        File.AppendAllText(Report, "kept")
        Assert.Equal({"The file already exists, do you want to replace it?"}, Messages(Sub() Click(r.Button1), DialogResult.No))
        Assert.EndsWith("kept", File.ReadAllText(Report))

        opening = Nothing
        Assert.Equal({"The file already exists, do you want to replace it?", "File saved"},
                     Messages(Sub() opening = Record.Exception(Sub() Click(r.Button1)), DialogResult.Yes))
        Assert.IsType(Of TargetInvocationException)(opening)
        Assert.Equal(lines, File.ReadAllLines(Report))
    End Sub

    <Fact>
    Public Sub SavingTheDxfDrawsHeadBoltAndFivePlates()
        Dim g = TypeM20()
        ' Three more plates, 10 mm thick, outer diameters 50, 60 and 70.
        For row = 2 To 4
            g.DataGridView1.Rows(row).SetValues("Plate " & (row + 1), CStr(30 + 10 * row), "10", "210000", "470", "22")
        Next
        Assert.Empty(Calculate())
        Click(Forms.Form8.btnSaveDxf)
        Dim d = Forms.Form29
        d.TxtProgetto.Text = Name
        Assert.Equal({"File DXF successfully created!"}, Messages(Sub() Click(d.Button1)))

        ' Pairs of lines: group code, value.
        Dim text = File.ReadAllLines(Dxf)
        Dim pairs = Enumerable.Range(0, text.Length \ 2).Select(Function(i) (Code:=CInt(text(2 * i).Trim()), Value:=text(2 * i + 1).Trim())).ToList()
        Assert.Equal({(0, "SECTION"), (2, "HEADER")}, pairs.Take(2))
        Assert.Equal((0, "EOF"), pairs.Last())
        Dim start = pairs.IndexOf((2, "ENTITIES"))
        Assert.Equal((0, "SECTION"), pairs(start - 1))
        ' Codes 10 to 59 carry real numbers, written with a decimal point whatever the culture.
        Dim real As Double
        For Each pair In pairs.Where(Function(p) p.Code >= 10 AndAlso p.Code <= 59)
            Assert.True(Double.TryParse(pair.Value, NumberStyles.Float, CultureInfo.InvariantCulture, real), "group " & pair.Code & ": " & pair.Value)
        Next

        ' Entities up to ENDSEC, each opened by code 0: all LINEs on layer 0.
        Dim entities As New List(Of Dictionary(Of Integer, String))
        For Each pair In pairs.Skip(start + 1).TakeWhile(Function(p) Not p.Equals((0, "ENDSEC")))
            If pair.Code = 0 Then entities.Add(New Dictionary(Of Integer, String) From {{0, pair.Value}}) Else entities.Last()(pair.Code) = pair.Value
        Next
        Assert.All(entities, Sub(e) Assert.Equal({"LINE", "0"}, {e(0), e(8)}))
        ' Head 4, shank 4, thread 6, five plates of 8, washer and nut 4, axis 1.
        Assert.Equal(59, entities.Count)
        Dim lines = entities.Select(Function(e) String.Join(" ", {e(10), e(20), e(11), e(21)}.Select(Function(v) Double.Parse(v, CultureInfo.InvariantCulture).ToString(CultureInfo.InvariantCulture)))).ToList()
        ' Head: 30 mm wide (1,5·d), from the bolt's end at 80 mm up 20 mm.
        Assert.Contains("-15 80 15 80", lines)
        Assert.Contains("15 100 -15 100", lines)
        ' Thread end: core diameter 16,933 at y 0.
        Assert.Contains("-8.4665 0 8.4665 0", lines)
        ' Each plate's lower edge, left of the bolt, from its outer radius to the bolt at ±10.
        For Each plate In {(20, 60), (20, 40), (25, 30), (30, 20), (35, 10)}
            Assert.Contains($"{-plate.Item1} {plate.Item2} -10 {plate.Item2}", lines)
        Next
        ' Washer and nut below the plates, 20 mm high.
        Assert.Contains("-15 -10 15 -10", lines)
    End Sub

    ''' <summary>
    ''' Runs the action, answers its print dialog with OK and, in its print preview, hands the preview to
    ''' look, prints the previewed document as the preview's print button does, and closes the preview.
    ''' Returns the PDF the cups-pdf printer wrote.
    ''' </summary>
    Private Shared Function Printed(action As Action, look As Action(Of PrintPreviewDialog)) As String
        Dim before = PdfFiles()
        Dim done = False
        Dim waited = Stopwatch.StartNew()
        Dialogs(action,
            Sub(window)
                Dim preview = TryCast(window, PrintPreviewDialog)
                If preview Is Nothing Then
                    Dim dialog = window.GetType().GetField("owner", Hidden)?.GetValue(window)
                    Assert.IsType(Of PrintDialog)(dialog)
                    CType(GetType(PrintDialog).GetField("accept_button", Hidden).GetValue(dialog), Button).PerformClick()
                ElseIf Not done Then
                    ' The preview renders its pages when first painted; give up after 30 s.
                    If Pages(preview) Is Nothing Then
                        If waited.Elapsed.TotalSeconds > 30 Then preview.Close()
                        Return
                    End If
                    done = True
                    look(preview)
                    ' Mono's preview leaves its own preview controller on the document and its print button
                    ' only writes "do print here"; .NET's puts the document's controller back and prints it.
                    preview.Document.PrintController = New Drawing.Printing.StandardPrintController()
                    preview.Document.Print()
                    preview.Close()
                End If
            End Sub)
        Assert.True(done, "no print preview")
        ' cups-pdf writes in its own time; wait up to 60 s for the new file to be complete.
        Dim watch = Stopwatch.StartNew()
        Do
            Threading.Thread.Sleep(500)
            Dim found = PdfFiles().Except(before).Select(Function(p) New FileInfo(p)).Where(Function(i) i.Length > 0).OrderBy(Function(i) i.LastWriteTime).LastOrDefault()
            If found IsNot Nothing AndAlso Run("pdfinfo", """" & found.FullName & """").Contains("Pages:") Then Return found.FullName
        Loop While watch.Elapsed.TotalSeconds < 60
        Throw New TimeoutException("cups-pdf wrote no PDF in 60 s")
    End Function

    ''' <summary>PDF files where cups-pdf may write: ~/PDF of the user's own home and of HOME, and its spool.</summary>
    Private Shared Function PdfFiles() As List(Of String)
        Dim user = Environment.UserName
        Dim homes = File.ReadAllLines("/etc/passwd").Select(Function(l) l.Split(":"c)).Where(Function(p) p.Length > 5 AndAlso p(0) = user).Select(Function(p) p(5))
        Dim folders = homes.Concat({Environment.GetEnvironmentVariable("HOME")}).Select(Function(h) Path.Combine(h, "PDF")).Concat({"/var/spool/cups-pdf"})
        Return folders.Where(Function(d) Directory.Exists(d)).SelectMany(Function(d) Directory.GetFiles(d, "*.pdf", SearchOption.AllDirectories)).Distinct().ToList()
    End Function

    Private Shared Function PdfText(pdf As String) As String
        ' pdftotext keeps the rows; runs of spaces become one.
        Return System.Text.RegularExpressions.Regex.Replace(Run("pdftotext", """" & pdf & """ -"), "[ \t]+", " ")
    End Function

    Private Shared Function Run(program As String, arguments As String) As String
        Dim info As New ProcessStartInfo(program, arguments) With {.UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True}
        Using p = Process.Start(info)
            Dim output = p.StandardOutput.ReadToEnd() & p.StandardError.ReadToEnd()
            p.WaitForExit()
            Return output
        End Using
    End Function

    ''' <summary>The first page the print preview rendered.</summary>
    Private Shared Function PreviewPage(preview As PrintPreviewDialog) As Bitmap
        Dim pages = AnalysesTests.Pages(preview)
        Assert.Single(pages)
        Return New Bitmap(pages(0).Image)
    End Function

    ''' <summary>The pages the print preview rendered when it was first painted, or Nothing before.</summary>
    Private Shared Function Pages(preview As PrintPreviewDialog) As Drawing.Printing.PreviewPageInfo()
        Dim control = GetType(PrintPreviewDialog).GetField("print_preview", Hidden).GetValue(preview)
        Return CType(GetType(PrintPreviewControl).GetField("page_infos", Hidden).GetValue(control), Drawing.Printing.PreviewPageInfo())
    End Function

    ''' <summary>Bands of rows holding dark pixels, separated by white rows: the rows of text on a page.</summary>
    Private Shared Function TextRows(image As Bitmap) As Integer
        Dim bands = 0, inBand = False
        For y = 0 To image.Height - 1
            Dim dark = False
            For x = 0 To image.Width - 1
                If image.GetPixel(x, y).GetBrightness() < 0.5 Then dark = True : Exit For
            Next
            If dark AndAlso Not inBand Then bands += 1
            inBand = dark
        Next
        Return bands
    End Function
End Class
