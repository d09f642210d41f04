Namespace tienda_Sql
''' <summary>
''' Each box and the checkbox write to My.MySettings.Default as edited.
''' </summary>
Public Class FormRemoteSQLStr
    Public Sub New()
        ' 此调用是设计器所必需的。
        InitializeComponent()

        ' 在 InitializeComponent() 调用之后添加任何初始化。

    End Sub
End Class
End Namespace
