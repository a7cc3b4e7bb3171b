Namespace My

    Partial Friend Class MyApplication

        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            ' The pictures load from Pictures/ relative to the working directory, so it is set to the program's folder.
            System.IO.Directory.SetCurrentDirectory(My.Application.Info.DirectoryPath)
        End Sub
    End Class
End Namespace
