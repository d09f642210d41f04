' A partial form whose constructor builds its controls and whose button shows a message, then
' closes the window.
Namespace tienda_Sql
Partial Friend Class from打印大票
    Private WithEvents myForm As New Form

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Friend Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub btn_Click(sender As Object, e As EventArgs) Handles btn.Click
        ' MsgBox is modal, so the window closes only after the message is dismissed.
        MsgBox("这是我用代码新建的Form")
        ' The button closes this window.
        Me.Close()
    End Sub

End Class
End Namespace
