Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FinancialAddForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ValueLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FinancialAddForm))
        Dim RemarkLabel As System.Windows.Forms.Label
        Dim ProjectLabel1 As System.Windows.Forms.Label
        Dim UserIDLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Me.ValueTextBox = New System.Windows.Forms.TextBox()
        Me.ExpenseIncomeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.res_dataDataSet = New tienda_Sql.jalvitiaDataSet()
        Me.ButtonAddName = New System.Windows.Forms.Button()
        Me.ExpenseIncomeTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.ExpenseIncomeTableAdapter()
        Me.RemarkTextBox = New System.Windows.Forms.TextBox()
        Me.ButtonSave = New System.Windows.Forms.Button()
        Me.ButtonClose = New System.Windows.Forms.Button()
        Me.ExpenseIncomeTextBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ExpenseIncomeTextTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.ExpenseIncomeTextTableAdapter()
        Me.ProjectComboBox = New System.Windows.Forms.ComboBox()
        Me.ConfigBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ConfigTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.ConfigTableAdapter()
        Me.UserIDComboBox = New System.Windows.Forms.ComboBox()
        Me.TimerChk = New System.Windows.Forms.Timer(Me.components)
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        ValueLabel = New System.Windows.Forms.Label()
        RemarkLabel = New System.Windows.Forms.Label()
        ProjectLabel1 = New System.Windows.Forms.Label()
        UserIDLabel = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        CType(Me.ExpenseIncomeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.res_dataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExpenseIncomeTextBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ValueLabel
        '
        resources.ApplyResources(ValueLabel, "ValueLabel")
        ValueLabel.Name = "ValueLabel"
        '
        'RemarkLabel
        '
        resources.ApplyResources(RemarkLabel, "RemarkLabel")
        RemarkLabel.Name = "RemarkLabel"
        '
        'ProjectLabel1
        '
        resources.ApplyResources(ProjectLabel1, "ProjectLabel1")
        ProjectLabel1.Name = "ProjectLabel1"
        '
        'UserIDLabel
        '
        resources.ApplyResources(UserIDLabel, "UserIDLabel")
        UserIDLabel.Name = "UserIDLabel"
        '
        'Label1
        '
        resources.ApplyResources(Label1, "Label1")
        Label1.Name = "Label1"
        '
        'ValueTextBox
        '
        resources.ApplyResources(Me.ValueTextBox, "ValueTextBox")
        Me.ValueTextBox.Name = "ValueTextBox"
        '
        'ExpenseIncomeBindingSource
        '
        Me.ExpenseIncomeBindingSource.DataMember = "ExpenseIncome"
        Me.ExpenseIncomeBindingSource.DataSource = Me.res_dataDataSet
        '
        'res_dataDataSet
        '
        Me.res_dataDataSet.DataSetName = "res_dataDataSet"
        Me.res_dataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ButtonAddName
        '
        resources.ApplyResources(Me.ButtonAddName, "ButtonAddName")
        Me.ButtonAddName.Name = "ButtonAddName"
        Me.ButtonAddName.UseVisualStyleBackColor = True
        '
        'ExpenseIncomeTableAdapter
        '
        Me.ExpenseIncomeTableAdapter.ClearBeforeFill = True
        '
        'RemarkTextBox
        '
        resources.ApplyResources(Me.RemarkTextBox, "RemarkTextBox")
        Me.RemarkTextBox.Name = "RemarkTextBox"
        '
        'ButtonSave
        '
        resources.ApplyResources(Me.ButtonSave, "ButtonSave")
        Me.ButtonSave.Name = "ButtonSave"
        Me.ButtonSave.UseVisualStyleBackColor = True
        '
        'ButtonClose
        '
        Me.ButtonClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        resources.ApplyResources(Me.ButtonClose, "ButtonClose")
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.UseVisualStyleBackColor = True
        '
        'ExpenseIncomeTextBindingSource
        '
        Me.ExpenseIncomeTextBindingSource.DataMember = "ExpenseIncomeText"
        Me.ExpenseIncomeTextBindingSource.DataSource = Me.res_dataDataSet
        '
        'ExpenseIncomeTextTableAdapter
        '
        Me.ExpenseIncomeTextTableAdapter.ClearBeforeFill = True
        '
        'ProjectComboBox
        '
        Me.ProjectComboBox.DataSource = Me.ExpenseIncomeTextBindingSource
        Me.ProjectComboBox.DisplayMember = "Project"
        Me.ProjectComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ProjectComboBox.FormattingEnabled = True
        resources.ApplyResources(Me.ProjectComboBox, "ProjectComboBox")
        Me.ProjectComboBox.Name = "ProjectComboBox"
        Me.ProjectComboBox.ValueMember = "ExpenseIncomeID"
        '
        'ConfigBindingSource
        '
        Me.ConfigBindingSource.DataMember = "Config"
        Me.ConfigBindingSource.DataSource = Me.res_dataDataSet
        '
        'ConfigTableAdapter
        '
        Me.ConfigTableAdapter.ClearBeforeFill = True
        '
        'UserIDComboBox
        '
        Me.UserIDComboBox.DataSource = Me.ConfigBindingSource
        Me.UserIDComboBox.DisplayMember = "UserID"
        Me.UserIDComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UserIDComboBox.FormattingEnabled = True
        resources.ApplyResources(Me.UserIDComboBox, "UserIDComboBox")
        Me.UserIDComboBox.Name = "UserIDComboBox"
        Me.UserIDComboBox.ValueMember = "EmployeeID"
        '
        'TimerChk
        '
        Me.TimerChk.Interval = 1
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        resources.ApplyResources(Me.DateTimePicker1, "DateTimePicker1")
        Me.DateTimePicker1.Name = "DateTimePicker1"
        '
        'FinancialAddForm
        '
        Me.AcceptButton = Me.ButtonSave
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.ButtonClose
        Me.Controls.Add(Label1)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(UserIDLabel)
        Me.Controls.Add(Me.UserIDComboBox)
        Me.Controls.Add(ProjectLabel1)
        Me.Controls.Add(Me.ProjectComboBox)
        Me.Controls.Add(Me.ButtonClose)
        Me.Controls.Add(Me.ButtonSave)
        Me.Controls.Add(Me.ButtonAddName)
        Me.Controls.Add(ValueLabel)
        Me.Controls.Add(Me.ValueTextBox)
        Me.Controls.Add(RemarkLabel)
        Me.Controls.Add(Me.RemarkTextBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FinancialAddForm"
        CType(Me.ExpenseIncomeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.res_dataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExpenseIncomeTextBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfigBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents res_dataDataSet As jalvitiaDataSet
    Friend WithEvents ExpenseIncomeBindingSource As BindingSource
    Friend WithEvents ExpenseIncomeTableAdapter As jalvitiaDataSetTableAdapters.ExpenseIncomeTableAdapter
    Friend WithEvents ValueTextBox As TextBox
    Friend WithEvents ButtonAddName As Button
    Friend WithEvents RemarkTextBox As TextBox
    Friend WithEvents ButtonSave As Button
    Friend WithEvents ButtonClose As Button
    Friend WithEvents ExpenseIncomeTextBindingSource As BindingSource
    Friend WithEvents ExpenseIncomeTextTableAdapter As jalvitiaDataSetTableAdapters.ExpenseIncomeTextTableAdapter
    Friend WithEvents ProjectComboBox As ComboBox
    Friend WithEvents ConfigBindingSource As BindingSource
    Friend WithEvents ConfigTableAdapter As jalvitiaDataSetTableAdapters.ConfigTableAdapter
    Friend WithEvents UserIDComboBox As ComboBox
    Friend WithEvents TimerChk As System.Windows.Forms.Timer
    Friend WithEvents DateTimePicker1 As DateTimePicker
End Class
End Namespace
