' Edits the DSP_CONFIG table through this form: Load fills the dataset table from the table
' adapter, and closing commits any pending edit and writes the changes back through the same
' adapter.
Namespace tienda_Sql
Public Class FormCusDspConfig

    Public Sub New()

        ' 此调用是设计器所必需的。
        InitializeComponent()

        ' 在 InitializeComponent() 调用之后添加任何初始化。
        ClassLanguageHelper.HiDpiForeachPanelControls(Me)
    End Sub

    Private Sub DSP_CONFIGBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs)
        Me.Validate()
        ' Ends the current row edit so it reaches the DataTable before Update sends changes.
        Me.DSP_CONFIGBindingSource.EndEdit()
        Me.DSP_CONFIGTableAdapter.Update(Me.JalvitiaDataSet.DSP_CONFIG)
    End Sub

    Private Sub FormCusDspConfig_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Try
            Me.Validate()
            Me.DSP_CONFIGBindingSource.EndEdit()
            Me.DSP_CONFIGTableAdapter.Update(Me.JalvitiaDataSet.DSP_CONFIG)
        Catch ex As Exception
            MsgBox("数据格式错误。" & vbCrLf & ex.Message)
            ' Cancelling the close keeps the form open with the user's edits, so bad data can be
            ' corrected rather than lost.
            e.Cancel = True
        End Try
    End Sub

    Private Sub FormCusDspConfig_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.DSP_CONFIGTableAdapter.Fill(Me.JalvitiaDataSet.DSP_CONFIG)

    End Sub
End Class
End Namespace
