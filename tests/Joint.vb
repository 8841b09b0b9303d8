''' <summary>The joint the bolted-joint tests start from, typed into Form2 through its own windows.</summary>
Public Module Joint
    ''' <summary>Selects the first item that starts with text, as a user picks it.</summary>
    Public Sub Pick(list As ListBox, text As String)
        list.SelectedIndex = list.Items.Cast(Of Object)().ToList().FindIndex(Function(item) item.ToString().Trim().StartsWith(text))
    End Sub

    ''' <summary>
    ''' An M20 8.8 bolt 80 mm long, friction 0,12 (steel / steel, lightly oiled), tightening factor
    ''' 1,6 (torque wrench, torque from tests), two 20 mm steel plates, 20000 N axial and 10000 N
    ''' functional force.
    ''' </summary>
    Public Function TypeM20() As Form2
        Dim f = Forms.Form2
        f.Show()
        Click(f.Button5)
        Pick(Forms.Form3.ListBox1, "M20")
        Click(Forms.Form3.Button1)
        Click(f.Button2)
        Pick(Forms.Form4.ListBox1, "8.8")
        Click(Forms.Form4.Button1)
        Click(f.Button3)
        Pick(Forms.Form7.ListBox1, "Steel / steel, lightly oiled")
        Pick(Forms.Form7.ListBox2, "Steel / steel, lightly oiled")
        Click(Forms.Form7.Button1)
        Pick(f.ListBox1, "Torque wrench or precision nut runner")
        f.txtLunghezzaBullone.Text = "80"
        f.txtLunghezzaFilettatura.Text = "46"
        f.txtModuloElasticita.Text = "210000"
        f.txtCoppiaPrevalicazione.Text = "0"
        For row = 0 To 1
            f.DataGridView1.Rows(row).SetValues("Plate " & (row + 1), "40", "20", "210000", "470", "22")
        Next
        f.txtValoreForzaAssialeEsterna.Text = "20000"
        f.txtPrecaricoPerMotiviFunzionali.Text = "10000"
        Return f
    End Function

    ''' <summary>CALCULATE on Form2; returns the messages it shows.</summary>
    Public Function Calculate() As List(Of String)
        Return Messages(Sub() Click(Forms.Form2.Button6))
    End Function

    ''' <summary>Closes every window the bolted-joint tests may have opened.</summary>
    Public Sub CloseAll()
        For Each window As Form In System.Windows.Forms.Application.OpenForms.Cast(Of Form)().ToList()
            window.Close()
        Next
    End Sub
End Module
