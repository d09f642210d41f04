Namespace tienda_Sql
Partial Public NotInheritable Class SplashScreenDS

    ''' <summary>
    ''' The program's splash, shown by the application framework while FormSQLSelect loads. It is
    ''' filled like SplashScreen1, but its version line is the VersionDS setting.
    ''' </summary>
    Private Sub SplashScreenDS_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        If My.Application.Info.Title <> "" Then
            ApplicationTitle.Text = My.Application.Info.Title
        Else
            ApplicationTitle.Text = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If

        Version.Text = My.Settings.VersionDS

        Copyright.Text = My.Application.Info.Copyright
    End Sub
End Class
End Namespace
