Namespace My

    'The program's tables and folders stand beside it: the start makes its folder the current one,
    'wherever the program was started from.
    Partial Friend Class MyApplication

        Private Sub MyApplication_Startup(sender As Object, e As ApplicationServices.StartupEventArgs) Handles Me.Startup
            My.Computer.FileSystem.CurrentDirectory = My.Application.Info.DirectoryPath
        End Sub
    End Class
End Namespace
