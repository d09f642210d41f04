Imports System.IO

Namespace tienda_Sql
''' <summary>
''' The files kept with an order (销售's 关联文件): the folder OrderFiles\OrderID beside the
''' program; 添加 copies files in, a double click opens one.
''' </summary>
Public Class FormOrderFiles
    Inherits System.Windows.Forms.Form

    Public OrderID As String = ""
    Friend WithEvents ListBox1 As New ListBox With {.Dock = DockStyle.Fill}
    Friend WithEvents ButtonAdd As New Button With {.Text = "添加", .Dock = DockStyle.Bottom}

    Public Sub New()
        Text = "关联文件"
        Size = New Size(360, 300)
        Controls.Add(ListBox1)
        Controls.Add(ButtonAdd)
    End Sub

    Friend ReadOnly Property 目录 As String
        Get
            Return Path.Combine(Application.StartupPath, "OrderFiles", OrderID)
        End Get
    End Property

    Friend Sub 添加(file As String)
        Directory.CreateDirectory(目录)
        System.IO.File.Copy(file, Path.Combine(目录, Path.GetFileName(file)), True)
        刷新()
    End Sub

    Private Sub 刷新() Handles Me.Load
        Text = "关联文件 " & OrderID
        ListBox1.Items.Clear()
        If Directory.Exists(目录) Then ListBox1.Items.AddRange(Directory.GetFiles(目录).Select(AddressOf Path.GetFileName).ToArray())
    End Sub

    Private Sub ButtonAdd_Click(sender As Object, e As EventArgs) Handles ButtonAdd.Click
        Using d As New OpenFileDialog With {.Multiselect = True}
            If d.ShowDialog(Me) <> DialogResult.OK Then Return
            For Each f In d.FileNames
                添加(f)
            Next
        End Using
    End Sub

    Private Sub ListBox1_DoubleClick(sender As Object, e As EventArgs) Handles ListBox1.DoubleClick
        If ListBox1.SelectedItem IsNot Nothing Then Process.Start(Path.Combine(目录, ListBox1.SelectedItem.ToString()))
    End Sub
End Class
End Namespace
