<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormOuput
    Inherits System.Windows.Forms.Form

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

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ListBoxLog = New System.Windows.Forms.ListBox()
        Me.SuspendLayout()
        '
        'ListBoxLog
        '
        Me.ListBoxLog.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListBoxLog.HorizontalScrollbar = True
        Me.ListBoxLog.Name = "ListBoxLog"
        Me.ListBoxLog.TabIndex = 0
        '
        'FormOuput
        '
        Me.ClientSize = New System.Drawing.Size(600, 300)
        Me.Controls.Add(Me.ListBoxLog)
        Me.Name = "FormOuput"
        Me.Text = "Output"
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents ListBoxLog As ListBox
End Class
