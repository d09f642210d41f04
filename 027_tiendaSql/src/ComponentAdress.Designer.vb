Namespace tienda_Sql
Public Class ComponentAdress
    Inherits System.ComponentModel.Component

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New(ByVal container As System.ComponentModel.IContainer)
        MyClass.New()

        'Windows 窗体设计器支持所必需的
        If container IsNot Nothing Then
            container.Add(Me)
        End If

    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()

        'Windows 窗体设计器支持所必需的
        InitializeComponent()

        '在 InitializeComponent() 调用之后添加任何初始化。

    End Sub

    '在 Dispose 方法中释放资源
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows 组件设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意:  以下过程是 Windows 组件设计器所必需的
    '使用 Windows 组件设计器修改此过程。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
    End Sub

End Class
End Namespace
