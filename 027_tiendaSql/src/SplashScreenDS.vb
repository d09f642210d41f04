Namespace tienda_Sql
''' <summary>
''' The program's splash, shown by the application framework while FormSQLSelect loads: SplashScreen1
''' (its title and copyright), with the VersionDS setting as its version line.
''' </summary>
Public NotInheritable Class SplashScreenDS
    Inherits SplashScreen1

    Private Sub SplashScreenDS_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Version.Text = My.Settings.VersionDS
    End Sub
End Class
End Namespace
