Imports System.Data.SqlClient

Namespace tienda_Sql
''' <summary>The list of other shops' servers that the remote orders screen connects to (table RemoteStrs: Name, SQL, DDNS); 保存 stores the edits.</summary>
Public Class FormRemoteConfig
    Inherits FormQueryGrid

    Friend WithEvents ButtonSave As New Button With {.Text = "保存", .AutoSize = True}
    ''' <summary>The port these shops' servers listen on (RemotePort), for every shop of the list.</summary>
    Friend WithEvents NumericUpDownRemotePort As New NumericUpDown With {.Maximum = 65535, .Width = 70}
    Private _da As SqlDataAdapter

    Public Sub New()
        Text = "远程设置"
        DataGridView1.ReadOnly = False
        DataGridView1.AllowUserToAddRows = True
        工具栏.Controls.Add(ButtonSave)
        工具栏.Controls.Add(New Label With {.Text = "端口", .AutoSize = True, .Anchor = AnchorStyles.Left})
        工具栏.Controls.Add(NumericUpDownRemotePort)
        NumericUpDownRemotePort.DataBindings.Add("Value", My.MySettings.Default, "RemotePort", True, DataSourceUpdateMode.OnPropertyChanged)
    End Sub

    Private Sub FormRemoteConfig_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        _da = New SqlDataAdapter("SELECT ID, Name, SQL, DDNS FROM RemoteStrs", Global.DORVOLIO.vb.MsSQL.ConnectionString)
        Dim cb As New SqlCommandBuilder(_da)
        Dim dt As New DataTable
        _da.Fill(dt)
        DataGridView1.DataSource = dt
        ' A rename in a list sorted by its header moved the row under Mono's grid while the edit ended (written into two sites).
        For Each c As DataGridViewColumn In DataGridView1.Columns
            c.SortMode = DataGridViewColumnSortMode.NotSortable
        Next
    End Sub

    Private Sub ButtonSave_Click(sender As Object, e As EventArgs) Handles ButtonSave.Click
        DataGridView1.EndEdit()
        _da.Update(CType(DataGridView1.DataSource, DataTable))
        ' Filled again: a site typed in gets its ID, which a later rename of it is stored by.
        FormRemoteConfig_Load(sender, e)
        My.Settings.Save()
    End Sub
End Class
End Namespace
