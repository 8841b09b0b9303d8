Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Drives the program's forms as a user would: clicks, and the message boxes they raise.</summary>
Public Module Ui
    ''' <summary>Runs the action; each message box it opens is recorded and closed.</summary>
    Public Function Messages(action As Action) As List(Of String)
        Dim seen As New List(Of String)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each box As Form In System.Windows.Forms.Application.OpenForms.Cast(Of Form)().ToList()
                    Dim text = box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                    If text IsNot Nothing AndAlso box.Visible Then
                        seen.Add(CStr(text.GetValue(box)))
                        box.Close()
                    End If
                Next
            End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Dispose()
        End Try
        Return seen
    End Function

    ''' <summary>Raises the button's Click as a user's click does, on whatever tab page it stands.</summary>
    Public Sub Click(button As ButtonBase)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(button, {EventArgs.Empty})
    End Sub
End Module
