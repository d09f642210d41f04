' A form that only adjusts its controls for high screen DPI when it is constructed.
Imports tienda_Sql
Imports tienda_Sql.MyFunctionCommon

Namespace tienda_Sql
Public Class FormEmptyBoxTotal

    Public Sub New()
        InitializeComponent()
        HiDpiForeachPanelControls(Me)

    End Sub

    Private Sub FormEmptyBoxTotal_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

End Class

End Namespace
