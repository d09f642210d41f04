Namespace tienda_Sql
Partial Class from打印大票
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container()


        With btn
            .Text = "退出"
            .Height = 30
            .Width = 60
            .Top = 100
            .Left = 120
        End With
        Text = "新建窗体"
        Me.Controls.Add(btn)
        ResumeLayout(False)
        PerformLayout()
    End Sub

    Private WithEvents btn As New Button

End Class
End Namespace
