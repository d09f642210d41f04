Namespace tienda_Sql
Public Class FormOrderVIP
    Public Overloads Function Validate() As Boolean
        Return ValidateActiveControl(Me)
    End Function

    Private Sub OrdersRemoteVIPBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles OrdersRemoteVIPBindingNavigatorSaveItem.Click
        ' Validate and EndEdit commit the open cell and row edit first; otherwise Update misses
        ' the last change.
        Me.Validate()
        Me.OrdersRemoteVIPBindingSource.EndEdit()
        ' The grid shows its rows again from the table (Mono's grid showed the new row committed here twice).
        Me.OrdersRemoteVIPBindingSource.ResetBindings(False)
        Me.OrdersRemoteVIPTableAdapter.Update(Me.JalvitiaDataSet.OrdersRemoteVIP)

    End Sub

    Sub New()

        ' 此调用是设计器所必需的。
        InitializeComponent()

        ClassLanguageHelper.HiDpiForeachPanelControls(Me)

        ' 在 InitializeComponent() 调用之后添加任何初始化。

    End Sub

    Private Sub FormOrderVIP_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' ClearBeforeFill is True, so this replaces rows already loaded.
        Me.OrdersRemoteVIPTableAdapter.Fill(Me.JalvitiaDataSet.OrdersRemoteVIP)

    End Sub
End Class
End Namespace
