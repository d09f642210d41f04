' Button1 calls Page_Load, which is empty; construction builds the controls, then passes the form
' to ClassLanguageHelper.
Namespace tienda_Sql
Public Class FormMysql
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Page_Load()
    End Sub

    Protected Sub Page_Load()
    End Sub
    Public Sub New()
        MyBase.New()
        InitializeComponent()
        ClassLanguageHelper.HiDpiForeachPanelControls(Me)
    End Sub
End Class
End Namespace
