' Computes, for a threaded bolt joint, the value 1.5 × load ÷ area for tolerance grades 4 to 8,
' for two deviations (G and H) and two diameters, and colours each result against a limit derived
' from Rm. Typing the diameter into TextBox40 picks a band of data lines (J to K) of a fixed-width
' tolerance table file, and LoadPitchList lists their pitches. Picking a pitch rereads that line
' and stores the pitch, the TD2 values and the G and H deviations in form fields. Button3 then
' combines those fields with the text boxes, so a pitch must be picked before it runs, and writes
' row 0 of the four grids.
Imports System.IO

Partial Public Class Form20
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox36 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox40 As System.Windows.Forms.TextBox
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Each of the four grids is read and written only in row 0, cells 0 to 4, one cell per
    ''' tolerance grade 4 to 8, so that row must exist before Button3 runs.
    ''' </summary>
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox43 As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView3 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView4 As System.Windows.Forms.DataGridView
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar

    ''' <summary>
    ''' Shared scratch state for the file readers: line holds the last line read, and field and
    ''' contr are set while listing pitches.
    ''' </summary>
    Dim contr, rif, field, line As String
    ''' <summary>
    ''' Set only by ListBox1_SelectedIndexChanged from the picked table line and read by Button3.
    ''' They stay at 0 until a pitch is picked, and keep the last pick until another one is made.
    ''' </summary>
    Dim passo, Gmadrevite, Hmadrevite, TD2m4, TD2m5, TD2m6, TD2m7, TD2m8 As Double
    Dim I, J, K As Integer

    ''' <summary>
    ''' Each result is 1.5 × load ÷ (π × thread width × diameter × engaged threads). The width comes
    ''' from how far the diameter lies above the largest pitch diameter of the grade. The same steps
    ''' are repeated for 2 diameters × 2 deviations × 5 grades, giving 20 cells.
    ''' </summary>
    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        ' Any runtime error jumps to err1. On success the code also falls through to err1, where
        ' Err.Number is 0, so no message appears.
        On Error GoTo err1
        Dim area4, area5, area6, area7, area8 As Double
        Dim diametro1, diametro2, diametroPrimitivo, D2max4, D2max5, D2max6, D2max7, D2max8, forz, RM_min As Double
        Dim delta4, delta5, delta6, delta7, delta8, flank4, flank5, flank6, flank7, flank8, width4, width5, width6, width7, width8 As Double
        Dim key As Microsoft.Win32.RegistryKey
        Dim keyname As String
        Dim nome As String
        keyname = "Software\App"
        nome = "Record"
        ' Reads a value under HKEY_CURRENT_USER, passes it to Form2.DecryptDate and parses the
        ' result as a date. When the key is absent, or more than 365 days have passed since that
        ' date, only a diameter text of exactly "20" continues.
        key = My.Computer.Registry.CurrentUser.OpenSubKey(keyname)
        If key IsNot Nothing Then
            Dim enc = CType(key.GetValue(nome), String)
            If enc IsNot Nothing Then
                Dim cDateString As String = Form2.DecryptDate(enc.ToString())
                Dim [cDate] As DateTime
                If DateTime.TryParse(cDateString, [cDate]) Then
                    Dim cDatePlusOneYear As DateTime = [cDate].AddDays(365)
                    If DateTime.Now > cDatePlusOneYear Then
                        If TextBox40.Text <> "20" Then
                            MsgBox("You are using the Lite version. Please select an M20 bolt or activate the PRO License.")
                            Return
                        End If
                    End If
                End If
            End If
            key.Close()
        Else
            If TextBox40.Text <> "20" Then
                MsgBox("You are using the Lite version. Please select an M20 bolt or activate the PRO License.")
                Return
            End If
        End If
        ' Checks run in order and the first failing one shows its message and returns. Comparing a
        ' Text with a number converts the text to Double, so non-numeric text raises error 13 and
        ' lands at err1 instead of showing a message.
        If TextBox40.Text = "" Then
            MsgBox("Insert the bolt diameter")
            Return
        ElseIf TextBox31.Text = "" Then
            MsgBox("inserire il precarico")
            Return
        ElseIf TextBox1.Text = "" Or TextBox1.Text = "0" Then
            MsgBox("Insert the tapping depth")
            Return
        ElseIf TextBox23.Text = "" Then
            MsgBox("Insert the ultimate tensile strength Rm")
            Return
        ElseIf (TextBox40.Text < 1.5 Or TextBox40.Text > 90) Then
            MsgBox("Insert a proper bolt diameter value (between 1,5mm and 90mm)")
            Return
        ElseIf TextBox23.Text < 0 Or TextBox23.Text > 5000 Then
            MsgBox("Insert a proper ultimate tensile strength value")
            Return
        ElseIf TextBox31.Text < 0 Then
            MsgBox("Insert a proper applied load value")
            Return
        ElseIf TextBox1.Text < 0 Or TextBox1.Text > 1000 Then
            MsgBox("Insert a proper tapping depth value")
            Return
        End If
        ' The bar is reset only when it is full, so a click after a full run starts it again from
        ' Minimum. The loop then adds one step 5000 times, and Increment stops at Maximum.
        If ProgressBar1.Value = ProgressBar1.Maximum Then
            ProgressBar1.Value = ProgressBar1.Minimum
        End If
        For tick As Int64 = 1 To 5000
            ProgressBar1.Increment(1)
        Next
        ' The number of engaged threads is the tapping depth divided by the pitch, rounded to 2
        ' places. For example, depth 30 and passo 2.5 give 12. Later steps read this rounded text
        ' back rather than the unrounded quotient.
        TextBox24.Text = Math.Round((TextBox1.Text / passo), 2)
        ' The product of the two boxes is shown in TextBox5 and read back as RM_min, the limit
        ' used to colour the cells.
        TextBox5.Text = TextBox21.Text * TextBox23.Text
        ' Implicit text-to-Double conversions. Non-numeric text here also raises error 13.
        diametro1 = TextBox30.Text
        diametro2 = TextBox43.Text
        diametroPrimitivo = TextBox36.Text
        forz = TextBox31.Text
        RM_min = TextBox5.Text

        ' D2maxN is the largest pitch diameter of the nut thread in tolerance grade N. The deviation
        ' terms are divided by 1000 before being added to diametroPrimitivo, so they are in
        ' thousandths of its unit.
        D2max4 = diametroPrimitivo + (Hmadrevite + TD2m4) / 1000
        delta4 = diametro1 - D2max4
        ' 0.5773 is tan 30°. Width = 2·(diametro1 − D2max)·0.5773 + passo/2. For example,
        ' diametro1 20, D2max 1.5 and passo 2.5 give 18.5·0.5773 = 10.68, doubled 21.36, plus 1.25
        ' = 22.61.
        flank4 = delta4 * 0.5773
        width4 = flank4 + flank4 + (passo / 2)
        ' With width 2, diametro1 20 and 12 threads, area = π × 2 × 20 × 12 = 1507.96. A load of
        ' 10000 then gives 1.5 × 10000 ÷ 1507.96 = 9.95 in the cell.
        area4 = Math.PI * width4 * diametro1 * TextBox24.Text
        DataGridView1.Rows(0).Cells(0).Value = Math.Round(1.5 * (forz / area4), 2)

        ' Grades 5 and 6 repeat the same steps with TD2m5 and TD2m6 into cells 1 and 2.
        D2max5 = diametroPrimitivo + (Hmadrevite + TD2m5) / 1000
        delta5 = diametro1 - D2max5
        flank5 = delta5 * 0.5773
        width5 = flank5 + flank5 + (passo / 2)
        area5 = Math.PI * width5 * diametro1 * TextBox24.Text
        DataGridView1.Rows(0).Cells(1).Value = Math.Round(1.5 * (forz / area5), 2)

        D2max6 = diametroPrimitivo + (Hmadrevite + TD2m6) / 1000
        delta6 = diametro1 - D2max6
        flank6 = delta6 * 0.5773
        width6 = flank6 + flank6 + (passo / 2)
        area6 = Math.PI * width6 * diametro1 * TextBox24.Text
        DataGridView1.Rows(0).Cells(2).Value = Math.Round(1.5 * (forz / area6), 2)

        D2max7 = diametroPrimitivo + (Hmadrevite + TD2m7) / 1000
        ' A zero TD2m7 from the picked line puts "-" in cell 3. D2max7 computed just above is then
        ' left unused.
        If TD2m7 = 0 Then
            DataGridView1.Rows(0).Cells(3).Value = "-"
        Else
            delta7 = diametro1 - D2max7
            flank7 = delta7 * 0.5773
            width7 = flank7 + flank7 + (passo / 2)
            area7 = Math.PI * width7 * diametro1 * TextBox24.Text
            DataGridView1.Rows(0).Cells(3).Value = Math.Round(1.5 * (forz / area7), 2)
        End If

        D2max8 = diametroPrimitivo + (Hmadrevite + TD2m8) / 1000
        If TD2m8 = 0 Then
            DataGridView1.Rows(0).Cells(4).Value = "-"
        Else
            delta8 = diametro1 - D2max8
            flank8 = delta8 * 0.5773
            width8 = flank8 + flank8 + (passo / 2)
            area8 = Math.PI * width8 * diametro1 * TextBox24.Text
            DataGridView1.Rows(0).Cells(4).Value = Math.Round(1.5 * (forz / area8), 2)
        End If


        ' DataGridView2 repeats the five cells with Gmadrevite in place of Hmadrevite, still on
        ' diametro1. The D2max, delta, flank, width and area locals are reused and overwritten, so
        ' each block must finish its chain before writing its cell.
        D2max4 = diametroPrimitivo + (Gmadrevite + TD2m4) / 1000
        delta4 = diametro1 - D2max4
        flank4 = delta4 * 0.5773
        width4 = flank4 + flank4 + (passo / 2)
        area4 = Math.PI * width4 * diametro1 * TextBox24.Text
        DataGridView2.Rows(0).Cells(0).Value = Math.Round(1.5 * (forz / area4), 2)

        D2max5 = diametroPrimitivo + (Gmadrevite + TD2m5) / 1000
        delta5 = diametro1 - D2max5
        flank5 = delta5 * 0.5773
        width5 = flank5 + flank5 + (passo / 2)
        area5 = Math.PI * width5 * diametro1 * TextBox24.Text
        DataGridView2.Rows(0).Cells(1).Value = Math.Round(1.5 * (forz / area5), 2)

        D2max6 = diametroPrimitivo + (Gmadrevite + TD2m6) / 1000
        delta6 = diametro1 - D2max6
        flank6 = delta6 * 0.5773
        width6 = flank6 + flank6 + (passo / 2)
        area6 = Math.PI * width6 * diametro1 * TextBox24.Text
        DataGridView2.Rows(0).Cells(2).Value = Math.Round(1.5 * (forz / area6), 2)

        ' Here D2max7 is computed inside the Else branch, which gives the same value as computing
        ' it first.
        If TD2m7 = 0 Then
            DataGridView2.Rows(0).Cells(3).Value = "-"
        Else
            D2max7 = diametroPrimitivo + (Gmadrevite + TD2m7) / 1000
            delta7 = diametro1 - D2max7
            flank7 = delta7 * 0.5773
            width7 = flank7 + flank7 + (passo / 2)
            area7 = Math.PI * width7 * diametro1 * TextBox24.Text
            DataGridView2.Rows(0).Cells(3).Value = Math.Round(1.5 * (forz / area7), 2)
        End If

        If TD2m8 = 0 Then
            DataGridView2.Rows(0).Cells(4).Value = "-"
        Else
            D2max8 = diametroPrimitivo + (Gmadrevite + TD2m8) / 1000
            delta8 = diametro1 - D2max8
            flank8 = delta8 * 0.5773
            width8 = flank8 + flank8 + (passo / 2)
            area8 = Math.PI * width8 * diametro1 * TextBox24.Text
            DataGridView2.Rows(0).Cells(4).Value = Math.Round(1.5 * (forz / area8), 2)
        End If


        ' DataGridView3 and DataGridView4 use diametro2 in place of diametro1, with Hmadrevite and Gmadrevite
        ' respectively.
        D2max4 = diametroPrimitivo + (Hmadrevite + TD2m4) / 1000
        delta4 = diametro2 - D2max4
        flank4 = delta4 * 0.5773
        width4 = flank4 + flank4 + (passo / 2)
        area4 = Math.PI * width4 * diametro2 * TextBox24.Text
        DataGridView3.Rows(0).Cells(0).Value = Math.Round(1.5 * (forz / area4), 2)

        D2max5 = diametroPrimitivo + (Hmadrevite + TD2m5) / 1000
        delta5 = diametro2 - D2max5
        flank5 = delta5 * 0.5773
        width5 = flank5 + flank5 + (passo / 2)
        area5 = Math.PI * width5 * diametro2 * TextBox24.Text
        DataGridView3.Rows(0).Cells(1).Value = Math.Round(1.5 * (forz / area5), 2)

        D2max6 = diametroPrimitivo + (Hmadrevite + TD2m6) / 1000
        delta6 = diametro2 - D2max6
        flank6 = delta6 * 0.5773
        width6 = flank6 + flank6 + (passo / 2)
        area6 = Math.PI * width6 * diametro2 * TextBox24.Text
        DataGridView3.Rows(0).Cells(2).Value = Math.Round(1.5 * (forz / area6), 2)

        If TD2m7 = 0 Then
            DataGridView3.Rows(0).Cells(3).Value = "-"
        Else
            D2max7 = diametroPrimitivo + (Hmadrevite + TD2m7) / 1000
            delta7 = diametro2 - D2max7
            flank7 = delta7 * 0.5773
            width7 = flank7 + flank7 + (passo / 2)
            area7 = Math.PI * width7 * diametro2 * TextBox24.Text
            DataGridView3.Rows(0).Cells(3).Value = Math.Round(1.5 * (forz / area7), 2)
        End If

        If TD2m8 = 0 Then
            DataGridView3.Rows(0).Cells(4).Value = "-"
        Else
            D2max8 = diametroPrimitivo + (Hmadrevite + TD2m8) / 1000
            delta8 = diametro2 - D2max8
            flank8 = delta8 * 0.5773
            width8 = flank8 + flank8 + (passo / 2)
            area8 = Math.PI * width8 * diametro2 * TextBox24.Text
            DataGridView3.Rows(0).Cells(4).Value = Math.Round(1.5 * (forz / area8), 2)
        End If

        D2max4 = diametroPrimitivo + (Gmadrevite + TD2m4) / 1000
        delta4 = diametro2 - D2max4
        flank4 = delta4 * 0.5773
        width4 = flank4 + flank4 + (passo / 2)
        area4 = Math.PI * width4 * diametro2 * TextBox24.Text
        DataGridView4.Rows(0).Cells(0).Value = Math.Round(1.5 * (forz / area4), 2)

        D2max5 = diametroPrimitivo + (Gmadrevite + TD2m5) / 1000
        delta5 = diametro2 - D2max5
        flank5 = delta5 * 0.5773
        width5 = flank5 + flank5 + (passo / 2)
        area5 = Math.PI * width5 * diametro2 * TextBox24.Text
        DataGridView4.Rows(0).Cells(1).Value = Math.Round(1.5 * (forz / area5), 2)

        D2max6 = diametroPrimitivo + (Gmadrevite + TD2m6) / 1000
        delta6 = diametro2 - D2max6
        flank6 = delta6 * 0.5773
        width6 = flank6 + flank6 + (passo / 2)
        area6 = Math.PI * width6 * diametro2 * TextBox24.Text
        DataGridView4.Rows(0).Cells(2).Value = Math.Round(1.5 * (forz / area6), 2)

        If TD2m7 = 0 Then
            DataGridView4.Rows(0).Cells(3).Value = "-"
        Else
            D2max7 = diametroPrimitivo + (Gmadrevite + TD2m7) / 1000
            delta7 = diametro2 - D2max7
            flank7 = delta7 * 0.5773
            width7 = flank7 + flank7 + (passo / 2)
            area7 = Math.PI * width7 * diametro2 * TextBox24.Text
            DataGridView4.Rows(0).Cells(3).Value = Math.Round(1.5 * (forz / area7), 2)
        End If

        If TD2m8 = 0 Then
            DataGridView4.Rows(0).Cells(4).Value = "-"
        Else
            D2max8 = diametroPrimitivo + (Gmadrevite + TD2m8) / 1000
            delta8 = diametro2 - D2max8
            flank8 = delta8 * 0.5773
            width8 = flank8 + flank8 + (passo / 2)
            area8 = Math.PI * width8 * diametro2 * TextBox24.Text
            DataGridView4.Rows(0).Cells(4).Value = Math.Round(1.5 * (forz / area8), 2)
        End If

        ' A cell below RM_min turns light green, a cell equal to it yellow and a cell above it
        ' tomato.
        For a As Int32 = 0 To 4
            ' A grade the table does not give shows "-" and gets no colour: comparing "-" with
            ' RM_min would raise error 13.
            If CStr(DataGridView1.Rows(0).Cells(a).Value) = "-" Then Continue For
            ' The cell holds the Double from Math.Round, so the rounded value is compared
            ' late-bound with RM_min. For example, RM_min 480 and a cell of 480.00 give yellow,
            ' while 479.99 gives light green.
            If (DataGridView1.Rows(0).Cells(a).Value) < RM_min Then
                DataGridView1.Rows(0).Cells(a).Style.BackColor = Color.LightGreen
            ElseIf (DataGridView1.Rows(0).Cells(a).Value) = RM_min Then
                DataGridView1.Rows(0).Cells(a).Style.BackColor = Color.Yellow
            ElseIf (DataGridView1.Rows(0).Cells(a).Value) > RM_min Then
                DataGridView1.Rows(0).Cells(a).Style.BackColor = Color.Tomato
            End If
        Next

        ' The same three-way colouring is applied to DataGridView2, DataGridView3 and
        ' DataGridView4.
        For a As Int32 = 0 To 4
            If CStr(DataGridView2.Rows(0).Cells(a).Value) = "-" Then Continue For
            If (DataGridView2.Rows(0).Cells(a).Value) < RM_min Then
                DataGridView2.Rows(0).Cells(a).Style.BackColor = Color.LightGreen
            ElseIf (DataGridView2.Rows(0).Cells(a).Value) = RM_min Then
                DataGridView2.Rows(0).Cells(a).Style.BackColor = Color.Yellow
            ElseIf (DataGridView2.Rows(0).Cells(a).Value) > RM_min Then
                DataGridView2.Rows(0).Cells(a).Style.BackColor = Color.Tomato
            End If
        Next

        For a As Int32 = 0 To 4
            If CStr(DataGridView3.Rows(0).Cells(a).Value) = "-" Then Continue For
            If (DataGridView3.Rows(0).Cells(a).Value) < RM_min Then
                DataGridView3.Rows(0).Cells(a).Style.BackColor = Color.LightGreen
            ElseIf (DataGridView3.Rows(0).Cells(a).Value) = RM_min Then
                DataGridView3.Rows(0).Cells(a).Style.BackColor = Color.Yellow
            ElseIf (DataGridView3.Rows(0).Cells(a).Value) > RM_min Then
                DataGridView3.Rows(0).Cells(a).Style.BackColor = Color.Tomato
            End If
        Next

        For a As Int32 = 0 To 4
            If CStr(DataGridView4.Rows(0).Cells(a).Value) = "-" Then Continue For
            If (DataGridView4.Rows(0).Cells(a).Value) < RM_min Then
                DataGridView4.Rows(0).Cells(a).Style.BackColor = Color.LightGreen
            ElseIf (DataGridView4.Rows(0).Cells(a).Value) = RM_min Then
                DataGridView4.Rows(0).Cells(a).Style.BackColor = Color.Yellow
            ElseIf (DataGridView4.Rows(0).Cells(a).Value) > RM_min Then
                DataGridView4.Rows(0).Cells(a).Style.BackColor = Color.Tomato
            End If
        Next

err1:
        ' Error 13 is the type mismatch from converting non-numeric text. Any other error ends the
        ' sub with no message.
        If Err.Number = 13 Then
            MsgBox("You've entered invalid characters")
        End If
    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        ' Closes only this form. Values picked here are kept in its fields and are not passed
        ' elsewhere.
        Me.Close()
    End Sub

    Private Sub TextBox40_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox40.TextChanged
        ' Val reads only a leading number with '.' as the separator, so "2,5" is read as 2. Bands
        ' are half-open, (lower, upper], except the first, which includes 1.5.
        If Val(TextBox40.Text) >= 1.5 And Val(TextBox40.Text) <= 2.8 Then
            J = 1
            K = 3
            rif = "a"
        End If
        If Val(TextBox40.Text) > 2.8 And Val(TextBox40.Text) <= 5.6 Then
            J = 4
            K = 9
            rif = "b"
        End If
        If Val(TextBox40.Text) > 5.6 And Val(TextBox40.Text) <= 11.2 Then
            J = 10
            K = 13
            rif = "c"
        End If
        ' For example, a diameter of 20 falls in (11.2, 22.4], giving J 14 and K 19, so six data
        ' lines are listed.
        If Val(TextBox40.Text) > 11.2 And Val(TextBox40.Text) <= 22.4 Then
            J = 14
            K = 19
            rif = "d"
        End If
        If Val(TextBox40.Text) > 22.4 And Val(TextBox40.Text) <= 45 Then
            J = 20
            K = 26
            rif = "e"
        End If
        If Val(TextBox40.Text) > 45 And Val(TextBox40.Text) <= 90 Then
            J = 27
            K = 33
            rif = "f"
        End If
        If Val(TextBox40.Text) > 90 And Val(TextBox40.Text) <= 180 Then
            J = 34
            K = 37
            rif = "g"
        End If
        If Val(TextBox40.Text) > 180 And Val(TextBox40.Text) <= 300 Then
            J = 38
            K = 40
            rif = "h"
        End If
        ' Runs on every change of the text and rereads the file each time. A value outside 1.5 to
        ' 300 leaves J, K and rif from the previous band, so the list then shows that band again.
        LoadPitchList()
    End Sub

    Private Sub LoadPitchList()
        ' Data lines are numbered from 1 after the header, which matches the J + SelectedIndex
        ' count used when a pitch is picked.
        I = 1

        ListBox1.Items.Clear()
        ' The path is relative to the current directory, which the start sets to the program folder.
        Dim fname As String = My.Computer.FileSystem.CurrentDirectory & "\database\virgola\tabella-tolleranze-filetto.txt"
        Using objReader As New StreamReader(fname)
            ' The first line is a header and is skipped.
            line = objReader.ReadLine
            ' EndOfStream is tested before each read, so the loop stops after the last line
            ' without reading past it.
            Do While Not objReader.EndOfStream

                line = objReader.ReadLine
                ' The first 7 characters are taken from every data line, including those outside J
                ' to K, so each line must be at least 7 characters long.
                field = line.Substring(0, 7)
                If I >= J AndAlso I <= K Then
                    ListBox1.Items.Add(field)
                    ' Each listed line must reach column 172. contr is overwritten for each listed
                    ' line and ends with the value from line K, or from the last line read if the
                    ' file is shorter.
                    contr = line.Substring(172, 1)
                End If
                I = I + 1
            Loop
        End Using
    End Sub

    ''' <summary>
    ''' Reads data line J + the picked index of the tolerance table (the line the pick was listed
    ''' from) and sets the pitch in mm, TD2 of grades 4 to 8 and EI of G and H in micrometres, as
    ''' Button3 divides them by 1000. CDbl reads the ',' decimal separator of the pitch.
    ''' </summary>
    Private Sub ListBox1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        ' Returns when there is no selection, for example after LoadPitchList clears the list.
        If ListBox1.SelectedIndex < 0 Then Return
        Dim fname As String = My.Computer.FileSystem.CurrentDirectory & "\database\virgola\tabella-tolleranze-filetto.txt"
        Using objReader As New StreamReader(fname)
            ' The header line, then data lines 1 to J + SelectedIndex.
            line = objReader.ReadLine
            For n As Integer = 1 To J + ListBox1.SelectedIndex
                line = objReader.ReadLine
            Next
        End Using
        passo = CDbl(line.Substring(0, 7))
        ' Fixed-width columns: the TD2 values of grades 4 to 8 are 8 characters each, starting at
        ' 30, 40, 50, 60 and 70, with G at 80 and H at 90. The picked line must therefore be at
        ' least 98 characters long.
        TD2m4 = CDbl(line.Substring(30, 8))
        TD2m5 = CDbl(line.Substring(40, 8))
        TD2m6 = CDbl(line.Substring(50, 8))
        TD2m7 = CDbl(line.Substring(60, 8))
        TD2m8 = CDbl(line.Substring(70, 8))
        Gmadrevite = CDbl(line.Substring(80, 8))
        ' These fields persist after the file is closed. Changing the diameter refills the list,
        ' but Button3 keeps using this line until another pitch is picked.
        Hmadrevite = CDbl(line.Substring(90, 8))
    End Sub

End Class
