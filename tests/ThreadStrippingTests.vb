''' <summary>Thread stripping check (Form20): pitches from the tolerance table, CALCULATE's grids and colours, its input checks.</summary>
Public Class ThreadStrippingTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub

    Private Shared Function Pitches(f As Form20) As String()
        Return f.ListBox1.Items.Cast(Of Object)().Select(Function(item) item.ToString().Trim()).ToArray()
    End Function

    ''' <summary>An M20 x 2,5 thread (D2 18,376), 350000 N, 30 mm deep, Rm 500 with factor 0,5; diameters 20 and 19.</summary>
    Private Shared Function TypeM20(f As Form20) As Form20
        f.TextBox40.Text = "20"
        Pick(f.ListBox1, "2,5")
        f.TextBox36.Text = "18,376"
        f.TextBox31.Text = "350000"
        f.TextBox1.Text = "30"
        f.TextBox23.Text = "500"
        f.TextBox21.Text = "0,5"
        f.TextBox30.Text = "20"
        f.TextBox43.Text = "19"
        Return f
    End Function

    <Fact>
    Public Sub CalculateFillsTheFourGridsAndColoursThemAgainstTheLimit()
        Forms.Form1.Show()
        Click(Forms.Form1.Button4)
        Dim f = Forms.Form20
        f.TextBox40.Text = "20"
        Assert.Equal({"1", "1,25", "1,5", "1,75", "2", "2,5"}, Pitches(f))
        TypeM20(f)
        Assert.Empty(Messages(Sub() Click(f.Button3)))
        ' Engaged threads = depth / pitch = 30 / 2,5; RM_min = factor x Rm = 0,5 x 500.
        Assert.Equal({"12", "250"}, {f.TextBox24.Text, f.TextBox5.Text})
        ' Table row 2,5 of range 11,2-22,4: TD2 of grades 4..8 = 140, 180, 224, 280, 355 um, EI G = 42 um, EI H = 0.
        ' Stress = 1,5 F / (pi w d n), w = 2 (d - D2 - (EI + TD2) / 1000) tan 30 + P / 2.
        Dim stress = Function(d As Double, ei As Double, td2 As Double)
                         Dim w = 2 * (d - 18.376 - (ei + td2) / 1000) * 0.5773 + 2.5 / 2
                         Return Math.Round(1.5 * 350000 / (Math.PI * w * d * 12), 2)
                     End Function
        ' Diameter 1, H, grade 4: 234,97; diameter 2, G, grade 8: 484,73.
        Assert.Equal(stress(20, 0, 140), CDbl(f.DataGridView1.Rows(0).Cells(0).Value))
        Assert.Equal(stress(19, 42, 355), CDbl(f.DataGridView4.Rows(0).Cells(4).Value))
        ' Every grade has a tolerance in this range, so no cell shows "-".
        For Each grid In {f.DataGridView1, f.DataGridView2, f.DataGridView3, f.DataGridView4}
            For Each cell As DataGridViewCell In grid.Rows(0).Cells
                Assert.Equal(If(CDbl(cell.Value) < 250, Drawing.Color.LightGreen, Drawing.Color.Tomato), cell.Style.BackColor)
            Next
        Next
        ' Diameter 1, nut position H: grades 4 to 7 below the limit, grade 8 above it.
        Assert.Equal({Drawing.Color.LightGreen, Drawing.Color.LightGreen, Drawing.Color.LightGreen, Drawing.Color.LightGreen, Drawing.Color.Tomato},
                     Enumerable.Range(0, 5).Select(Function(c) f.DataGridView1.Rows(0).Cells(c).Style.BackColor))
    End Sub

    <Fact>
    Public Sub GradesWithoutToleranceShowADashAndNoColour()
        Forms.Form20.Show()
        Dim f = TypeM20(Forms.Form20)
        ' A pitch picked in the range of diameter 3 (0,35: no TD2 for grades 7 and 8) stays picked
        ' when the diameter becomes 20 again.
        f.TextBox40.Text = "3"
        Pick(f.ListBox1, "0,35")
        f.TextBox40.Text = "20"
        Assert.Empty(Messages(Sub() Click(f.Button3)))
        For Each grid In {f.DataGridView1, f.DataGridView2, f.DataGridView3, f.DataGridView4}
            Assert.Equal({"-", "-"}, {CStr(grid.Rows(0).Cells(3).Value), CStr(grid.Rows(0).Cells(4).Value)})
            Assert.NotEqual(Drawing.Color.Empty, grid.Rows(0).Cells(2).Style.BackColor)
        Next
    End Sub

    <Fact>
    Public Sub CalculateChecksItsInputs()
        Dim f = TypeM20(Forms.Form20)
        f.Show()
        Dim expect =
            Sub(box As TextBox, text As String, message As String)
                Dim kept = box.Text
                box.Text = text
                Assert.Equal({message}, Messages(Sub() Click(f.Button3)))
                box.Text = kept
            End Sub
        expect(f.TextBox40, "12", "You are using the Lite version. Please select an M20 bolt or activate the PRO License.")
        expect(f.TextBox31, "", "inserire il precarico")
        expect(f.TextBox1, "", "Insert the tapping depth")
        expect(f.TextBox1, "0", "Insert the tapping depth")
        expect(f.TextBox23, "", "Insert the ultimate tensile strength Rm")
        expect(f.TextBox23, "5001", "Insert a proper ultimate tensile strength value")
        expect(f.TextBox31, "-1", "Insert a proper applied load value")
        expect(f.TextBox1, "1001", "Insert a proper tapping depth value")
        expect(f.TextBox23, "five hundred", "You've entered invalid characters")
        Assert.Equal("", f.TextBox24.Text)
        Assert.Null(f.DataGridView1.Rows(0).Cells(0).Value)
        ' The diameters are read only after the engaged threads and RM_min are written.
        expect(f.TextBox30, "twenty", "You've entered invalid characters")
        Assert.Null(f.DataGridView1.Rows(0).Cells(0).Value)
    End Sub

    <Fact>
    Public Sub DiameterPicksItsRangeOfTheToleranceTable()
        Dim f = Forms.Form20
        f.Show()
        ' Val reads the diameter. Ranges: 1,5-2,8 / -5,6 / -11,2 / -22,4 / -45 / -90 / -180 / -300; below 1,5 nothing is listed yet.
        Dim expect =
            Sub(diameter As String, first As String, last As String, count As Integer)
                f.TextBox40.Text = diameter
                Dim listed = Pitches(f)
                Assert.Equal((diameter, first, last, count), (diameter, listed.FirstOrDefault(), listed.LastOrDefault(), listed.Length))
            End Sub
        expect("1", Nothing, Nothing, 0)
        expect("2", "0,35", "0,45", 3)
        expect("3", "0,35", "0,8", 6)
        expect("11", "0,75", "1,5", 4)
        expect("12", "1", "2,5", 6)
        expect("45", "1", "4,5", 7)
        expect("46", "1,5", "6", 7)
        expect("90", "1,5", "6", 7)
        expect("91", "2", "6", 4)
        expect("300", "3", "6", 3)
        ' Beyond 300 (and for text, which Val reads as 0) the range of the previous entry stays.
        expect("301", "3", "6", 3)
        expect("M20", "3", "6", 3)
    End Sub
End Class
