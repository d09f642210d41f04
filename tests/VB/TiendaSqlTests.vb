Imports System.ComponentModel
Imports System.Reflection
Imports System.Resources

' 027 tiendaSql: the program's settings, images and form resources.
Public Class TiendaSqlTests

    <Fact>
    Public Sub A_setting_is_saved_and_read_back()
        Dim s = Global.My.MySettings.Default
        ' As on a fresh machine: the test host keeps no saved values of the program's settings.
        Dim data = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData)
        For Each saved In IO.Directory.GetFiles(data, "user.config", IO.SearchOption.AllDirectories)
            If Not saved.Contains("Tests.VB") Then Continue For
            Dim doc = XDocument.Load(saved)
            doc.Descendants("My.MySettings").Remove()
            doc.Save(saved)
        Next
        s.Reload()
        ' The database name the program starts with is never Nothing (App.Main calls EndsWith on it).
        Assert.Equal("jalvitia", s.SQLDB_name)
        s.CompanyName = "Tienda de prueba"
        s.Save()
        s.Reload()
        Assert.Equal("Tienda de prueba", s.CompanyName)
        ' A save keeps the settings that were not changed.
        Assert.Equal("jalvitia", s.SQLDB_name)
        s.Reset()
    End Sub

    <Fact>
    Public Sub The_program_images_load()
        Assert.NotNull(Global.My.Resources.Resources.NetOk)
        Assert.NotNull(Global.My.Resources.Resources.vip1)
    End Sub

    ' Each form that reads a ComponentResourceManager is made (InitializeComponent runs) without a
    ' missing-resource error.
    <Fact>
    Public Sub Every_form_with_resources_is_made()
        Dim asm = GetType(Global.My.MySettings).Assembly
        Dim names = New HashSet(Of String)(asm.GetManifestResourceNames())
        Dim made = 0
        Dim failures As New List(Of String)
        For Each t In asm.GetTypes()
            If Not GetType(Control).IsAssignableFrom(t) OrElse t.IsAbstract Then Continue For
            If Not names.Contains(t.FullName & ".resources") Then Continue For
            If t.GetConstructor(Type.EmptyTypes) Is Nothing Then Continue For
            Try
                Using c = CType(Activator.CreateInstance(t), Control)
                    made += 1
                End Using
            Catch ex As TargetInvocationException When TypeOf ex.InnerException Is MissingManifestResourceException
                failures.Add(t.Name & ": " & ex.InnerException.Message)
            Catch ex As TargetInvocationException
                ' Other start-up errors of a form (no database here) are not this job's.
            End Try
        Next
        Assert.Empty(failures)
        Assert.True(made > 0)
    End Sub
End Class
