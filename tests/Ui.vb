Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Drives the program's forms as a user would: clicks, and the modal windows they open.</summary>
Public Module Ui
    Private Const Hidden As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance

    ''' <summary>Runs the action; each modal window it opens is handed to respond, which closes it.</summary>
    Public Sub Dialogs(action As Action, respond As Action(Of Form))
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each window As Form In System.Windows.Forms.Application.OpenForms.Cast(Of Form)().ToList()
                    If window.Modal AndAlso window.Visible Then respond(window)
                Next
            End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Dispose()
        End Try
    End Sub

    ''' <summary>Runs the action; each message box it opens is recorded and answered.</summary>
    Public Function Messages(action As Action, Optional answer As DialogResult = DialogResult.OK) As List(Of String)
        Dim seen As New List(Of String)
        Dialogs(action,
            Sub(box)
                seen.Add(CStr(box.GetType().GetField("msgbox_text", Hidden).GetValue(box)))
                box.DialogResult = answer
            End Sub)
        Return seen
    End Function

    ''' <summary>Runs the action, choosing the file at path in the file dialog it opens.</summary>
    Public Function ChooseFile(action As Action, path As String) As List(Of String)
        Dim seen As New List(Of String)
        Dialogs(action,
            Sub(window)
                Dim owner = window.GetType().GetField("owner", Hidden)
                If owner Is Nothing Then
                    seen.Add(CStr(window.GetType().GetField("msgbox_text", Hidden).GetValue(window)))
                    window.DialogResult = DialogResult.OK
                    Return
                End If
                Dim dialog = owner.GetValue(window)
                CType(GetType(FileDialog).GetField("fileNameComboBox", Hidden).GetValue(dialog), ComboBox).Text = path
                CType(GetType(FileDialog).GetField("openSaveButton", Hidden).GetValue(dialog), Button).PerformClick()
            End Sub)
        Return seen
    End Function

    ''' <summary>Raises the button's Click as a user's click does, on whatever tab page it stands.</summary>
    Public Sub Click(button As ButtonBase)
        GetType(Control).GetMethod("OnClick", Hidden).Invoke(button, {EventArgs.Empty})
    End Sub
End Module
