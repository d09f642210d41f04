Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormOrdersA4_2
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormOrdersA4_2))
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.DataTableA4BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.jalvitiaDataSet = New tienda_Sql.jalvitiaDataSet()
        Me.Order_Details_TicketBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ButtonClose = New System.Windows.Forms.Button()
        Me.ButtonPrint = New System.Windows.Forms.Button()
        Me.ButtonPageSetup = New System.Windows.Forms.Button()
        Me.OrdersTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.OrdersTableAdapter()
        Me.CustomersTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.CustomersTableAdapter()
        Me.DataTableA4TableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.DataTableA4TableAdapter()
        Me.TimerAutoExpPDF = New System.Windows.Forms.Timer(Me.components)
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.Order_Details_TicketTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.Order_Details_TicketTableAdapter()
        Me.CheckBoxA4AlbarabPrintHead = New System.Windows.Forms.CheckBox()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.ButtonPDF = New System.Windows.Forms.Button()
        Me.OrderDetails_TaxBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OrderDetails_TaxTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.OrderDetails_TaxTableAdapter()
        Me.OrderDetails_TaxDataGridView = New System.Windows.Forms.DataGridView()
        Me.Subtotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Tax = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PriceBaseTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TaxTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LabelTaxDetails = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.TimerAutoNoOnTop = New System.Windows.Forms.Timer(Me.components)
        Me.ButtonOnTop = New System.Windows.Forms.Button()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.ComboBoxType = New System.Windows.Forms.ComboBox()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.ButtonExcel = New System.Windows.Forms.Button()
        Me.CheckBoxA4withClientContactName = New System.Windows.Forms.CheckBox()
        Me.ButtonPageSetupAuto = New System.Windows.Forms.Button()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.报表预览ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Button升级 = New System.Windows.Forms.Button()
        Me.ButtonExcelII = New System.Windows.Forms.Button()
        CType(Me.DataTableA4BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.jalvitiaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Order_Details_TicketBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrderDetails_TaxBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrderDetails_TaxDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DataTableA4BindingSource
        '
        Me.DataTableA4BindingSource.DataMember = "DataTableA4"
        Me.DataTableA4BindingSource.DataSource = Me.jalvitiaDataSet
        '
        'jalvitiaDataSet
        '
        Me.jalvitiaDataSet.DataSetName = "jalvitiaDataSet"
        Me.jalvitiaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Order_Details_TicketBindingSource
        '
        Me.Order_Details_TicketBindingSource.DataMember = "Order Details Ticket"
        Me.Order_Details_TicketBindingSource.DataSource = Me.jalvitiaDataSet
        '
        'ButtonClose
        '
        resources.ApplyResources(Me.ButtonClose, "ButtonClose")
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.UseVisualStyleBackColor = True
        '
        'ButtonPrint
        '
        resources.ApplyResources(Me.ButtonPrint, "ButtonPrint")
        Me.ButtonPrint.Image = My.Resources.Resources.action_printer
        Me.ButtonPrint.Name = "ButtonPrint"
        Me.ButtonPrint.UseVisualStyleBackColor = True
        '
        'ButtonPageSetup
        '
        resources.ApplyResources(Me.ButtonPageSetup, "ButtonPageSetup")
        Me.ButtonPageSetup.Name = "ButtonPageSetup"
        Me.ButtonPageSetup.UseVisualStyleBackColor = True
        '
        'OrdersTableAdapter
        '
        Me.OrdersTableAdapter.ClearBeforeFill = True
        '
        'CustomersTableAdapter
        '
        Me.CustomersTableAdapter.ClearBeforeFill = True
        '
        'DataTableA4TableAdapter
        '
        Me.DataTableA4TableAdapter.ClearBeforeFill = True
        '
        'TimerAutoExpPDF
        '
        Me.TimerAutoExpPDF.Interval = 1000
        '
        'ReportViewer1
        '
        resources.ApplyResources(Me.ReportViewer1, "ReportViewer1")
        ReportDataSource1.Name = "jalvitiaDataSet_DataTableA4"
        ReportDataSource1.Value = Me.DataTableA4BindingSource
        ReportDataSource2.Name = "jalvitiaDataSet_Order_Details_Ticket"
        ReportDataSource2.Value = Me.Order_Details_TicketBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "tienda_Sql.Albaran2Unis.rdlc"
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.ShowBackButton = False
        Me.ReportViewer1.ShowCredentialPrompts = False
        Me.ReportViewer1.ShowDocumentMapButton = False
        Me.ReportViewer1.ShowParameterPrompts = False
        Me.ReportViewer1.ShowProgress = False
        Me.ReportViewer1.ShowPromptAreaButton = False
        Me.ReportViewer1.ShowRefreshButton = False
        Me.ReportViewer1.ShowStopButton = False
        Me.ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.FullPage
        '
        'Order_Details_TicketTableAdapter
        '
        Me.Order_Details_TicketTableAdapter.ClearBeforeFill = True
        '
        'CheckBoxA4AlbarabPrintHead
        '
        resources.ApplyResources(Me.CheckBoxA4AlbarabPrintHead, "CheckBoxA4AlbarabPrintHead")
        Me.CheckBoxA4AlbarabPrintHead.Checked = My.MySettings.Default.A4AlbarabPrintHead
        Me.CheckBoxA4AlbarabPrintHead.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "A4AlbarabPrintHead", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxA4AlbarabPrintHead.Name = "CheckBoxA4AlbarabPrintHead"
        Me.CheckBoxA4AlbarabPrintHead.UseVisualStyleBackColor = True
        '
        'Timer2
        '
        Me.Timer2.Interval = 2000
        '
        'ButtonPDF
        '
        resources.ApplyResources(Me.ButtonPDF, "ButtonPDF")
        Me.ButtonPDF.Name = "ButtonPDF"
        Me.ButtonPDF.UseVisualStyleBackColor = True
        '
        'OrderDetails_TaxBindingSource
        '
        Me.OrderDetails_TaxBindingSource.DataMember = "OrderDetails_Tax"
        Me.OrderDetails_TaxBindingSource.DataSource = Me.jalvitiaDataSet
        '
        'OrderDetails_TaxTableAdapter
        '
        Me.OrderDetails_TaxTableAdapter.ClearBeforeFill = True
        '
        'OrderDetails_TaxDataGridView
        '
        Me.OrderDetails_TaxDataGridView.AllowUserToAddRows = False
        Me.OrderDetails_TaxDataGridView.AllowUserToDeleteRows = False
        resources.ApplyResources(Me.OrderDetails_TaxDataGridView, "OrderDetails_TaxDataGridView")
        Me.OrderDetails_TaxDataGridView.AutoGenerateColumns = False
        Me.OrderDetails_TaxDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.OrderDetails_TaxDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.OrderDetails_TaxDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Subtotal, Me.Tax, Me.PriceBaseTotal, Me.TaxTotal})
        Me.OrderDetails_TaxDataGridView.DataSource = Me.OrderDetails_TaxBindingSource
        Me.OrderDetails_TaxDataGridView.Name = "OrderDetails_TaxDataGridView"
        Me.OrderDetails_TaxDataGridView.ReadOnly = True
        Me.OrderDetails_TaxDataGridView.RowHeadersVisible = False
        Me.OrderDetails_TaxDataGridView.RowTemplate.Height = 23
        '
        'Subtotal
        '
        Me.Subtotal.DataPropertyName = "Subtotal"
        resources.ApplyResources(Me.Subtotal, "Subtotal")
        Me.Subtotal.Name = "Subtotal"
        Me.Subtotal.ReadOnly = True
        '
        'Tax
        '
        Me.Tax.DataPropertyName = "Tax"
        resources.ApplyResources(Me.Tax, "Tax")
        Me.Tax.Name = "Tax"
        Me.Tax.ReadOnly = True
        '
        'PriceBaseTotal
        '
        Me.PriceBaseTotal.DataPropertyName = "PriceBaseTotal"
        resources.ApplyResources(Me.PriceBaseTotal, "PriceBaseTotal")
        Me.PriceBaseTotal.Name = "PriceBaseTotal"
        Me.PriceBaseTotal.ReadOnly = True
        '
        'TaxTotal
        '
        Me.TaxTotal.DataPropertyName = "TaxTotal"
        resources.ApplyResources(Me.TaxTotal, "TaxTotal")
        Me.TaxTotal.Name = "TaxTotal"
        Me.TaxTotal.ReadOnly = True
        '
        'LabelTaxDetails
        '
        resources.ApplyResources(Me.LabelTaxDetails, "LabelTaxDetails")
        Me.LabelTaxDetails.Name = "LabelTaxDetails"
        '
        'Button2
        '
        resources.ApplyResources(Me.Button2, "Button2")
        Me.Button2.Name = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        resources.ApplyResources(Me.Button3, "Button3")
        Me.Button3.Name = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'TimerAutoNoOnTop
        '
        Me.TimerAutoNoOnTop.Enabled = True
        Me.TimerAutoNoOnTop.Interval = 3000
        '
        'ButtonOnTop
        '
        resources.ApplyResources(Me.ButtonOnTop, "ButtonOnTop")
        Me.ButtonOnTop.Image = My.Resources.Resources.stock_to_top
        Me.ButtonOnTop.Name = "ButtonOnTop"
        Me.ButtonOnTop.UseVisualStyleBackColor = True
        '
        'LinkLabel1
        '
        resources.ApplyResources(Me.LinkLabel1, "LinkLabel1")
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.TabStop = True
        '
        'Button4
        '
        resources.ApplyResources(Me.Button4, "Button4")
        Me.Button4.Name = "Button4"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'ComboBoxType
        '
        resources.ApplyResources(Me.ComboBoxType, "ComboBoxType")
        Me.ComboBoxType.FormattingEnabled = True
        Me.ComboBoxType.Items.AddRange(New Object() {resources.GetString("ComboBoxType.Items"), resources.GetString("ComboBoxType.Items1"), resources.GetString("ComboBoxType.Items2"), resources.GetString("ComboBoxType.Items3"), resources.GetString("ComboBoxType.Items4"), resources.GetString("ComboBoxType.Items5"), resources.GetString("ComboBoxType.Items6")})
        Me.ComboBoxType.Name = "ComboBoxType"
        '
        'LinkLabel2
        '
        resources.ApplyResources(Me.LinkLabel2, "LinkLabel2")
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.TabStop = True
        '
        'ButtonExcel
        '
        resources.ApplyResources(Me.ButtonExcel, "ButtonExcel")
        Me.ButtonExcel.Name = "ButtonExcel"
        Me.ButtonExcel.UseVisualStyleBackColor = True
        '
        'CheckBoxA4withClientContactName
        '
        resources.ApplyResources(Me.CheckBoxA4withClientContactName, "CheckBoxA4withClientContactName")
        Me.CheckBoxA4withClientContactName.Checked = My.MySettings.Default.A4withClientContactName
        Me.CheckBoxA4withClientContactName.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "A4withClientContactName", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxA4withClientContactName.Name = "CheckBoxA4withClientContactName"
        '
        'ButtonPageSetupAuto
        '
        resources.ApplyResources(Me.ButtonPageSetupAuto, "ButtonPageSetupAuto")
        Me.ButtonPageSetupAuto.Name = "ButtonPageSetupAuto"
        Me.ButtonPageSetupAuto.UseVisualStyleBackColor = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.报表预览ToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        resources.ApplyResources(Me.ContextMenuStrip1, "ContextMenuStrip1")
        '
        '报表预览ToolStripMenuItem
        '
        Me.报表预览ToolStripMenuItem.Name = "报表预览ToolStripMenuItem"
        resources.ApplyResources(Me.报表预览ToolStripMenuItem, "报表预览ToolStripMenuItem")
        '
        'Button升级
        '
        resources.ApplyResources(Me.Button升级, "Button升级")
        Me.Button升级.Name = "Button升级"
        Me.Button升级.UseVisualStyleBackColor = True
        '
        'ButtonExcelII
        '
        resources.ApplyResources(Me.ButtonExcelII, "ButtonExcelII")
        Me.ButtonExcelII.Name = "ButtonExcelII"
        Me.ButtonExcelII.UseVisualStyleBackColor = True
        '
        'FormOrdersA4_2
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Controls.Add(Me.ButtonExcelII)
        Me.Controls.Add(Me.Button升级)
        Me.Controls.Add(Me.ButtonPageSetupAuto)
        Me.Controls.Add(Me.CheckBoxA4withClientContactName)
        Me.Controls.Add(Me.ButtonExcel)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Controls.Add(Me.ComboBoxType)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.ButtonOnTop)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.LabelTaxDetails)
        Me.Controls.Add(Me.ButtonPDF)
        Me.Controls.Add(Me.CheckBoxA4AlbarabPrintHead)
        Me.Controls.Add(Me.ButtonClose)
        Me.Controls.Add(Me.ButtonPrint)
        Me.Controls.Add(Me.ButtonPageSetup)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.OrderDetails_TaxDataGridView)
        Me.KeyPreview = True
        Me.Name = "FormOrdersA4_2"
        Me.TopMost = True
        Me.WindowState = System.Windows.Forms.FormWindowState.Minimized
        CType(Me.DataTableA4BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.jalvitiaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Order_Details_TicketBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrderDetails_TaxBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrderDetails_TaxDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents jalvitiaDataSet As tienda_Sql.jalvitiaDataSet
    Friend WithEvents DataTableA4BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ButtonClose As System.Windows.Forms.Button
    Friend WithEvents ButtonPrint As System.Windows.Forms.Button
    Friend WithEvents ButtonPageSetup As System.Windows.Forms.Button
    Friend WithEvents OrdersTableAdapter As tienda_Sql.jalvitiaDataSetTableAdapters.OrdersTableAdapter
    Friend WithEvents CustomersTableAdapter As tienda_Sql.jalvitiaDataSetTableAdapters.CustomersTableAdapter
    Friend WithEvents DataTableA4TableAdapter As tienda_Sql.jalvitiaDataSetTableAdapters.DataTableA4TableAdapter
    Friend WithEvents TimerAutoExpPDF As Timer
    Friend WithEvents Order_Details_TicketBindingSource As BindingSource
    Friend WithEvents Order_Details_TicketTableAdapter As jalvitiaDataSetTableAdapters.Order_Details_TicketTableAdapter
    Friend WithEvents CheckBoxA4AlbarabPrintHead As CheckBox
    Friend WithEvents Timer2 As Timer
    Friend WithEvents ButtonPDF As Button
    Friend WithEvents OrderDetails_TaxBindingSource As BindingSource
    Friend WithEvents OrderDetails_TaxTableAdapter As jalvitiaDataSetTableAdapters.OrderDetails_TaxTableAdapter
    Friend WithEvents OrderDetails_TaxDataGridView As DataGridView
    Friend WithEvents LabelTaxDetails As Label
    Friend WithEvents Button2 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents TimerAutoNoOnTop As Timer
    Friend WithEvents ButtonOnTop As Button
    Friend WithEvents LinkLabel1 As LinkLabel
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents ComboBoxType As System.Windows.Forms.ComboBox
    Private WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents ButtonExcel As Button
    Friend WithEvents CheckBoxA4withClientContactName As CheckBox
    Friend WithEvents Subtotal As DataGridViewTextBoxColumn
    Friend WithEvents Tax As DataGridViewTextBoxColumn
    Friend WithEvents PriceBaseTotal As DataGridViewTextBoxColumn
    Friend WithEvents TaxTotal As DataGridViewTextBoxColumn
    Friend WithEvents ButtonPageSetupAuto As Button
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents 报表预览ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Button升级 As Button
    Friend WithEvents ButtonExcelII As Button

    Private m_streams As IList(Of System.IO.Stream)
    Private m_currentPageIndex As Integer
    Private baseIva1 As String
    Private TaxTotal1 As String
    Private apo As Boolean
    Private PrnFacturaIvaDetails As Boolean
    Private ReportPath As String
    Public Prn_OrderID As Integer
    Public ptype As Integer
    Private reportType As Integer
    Public SpecQueryString As String
    Public 输出PDF As Boolean
    Protected _公共 As DORVOLIO.Services.GlobalValue
    Protected _state As DORVOLIO.Models.SessionState
    Protected _logger As Microsoft.Extensions.Logging.ILogger(Of FormOrdersA4_2)
    Protected _reportService As DORVOLIO.Services.ReportService
    Protected _printService As DORVOLIO.Services.PrintService
    Protected _customer As DORVOLIO.Models.Dto.CustomersLite
    Protected _orders As DORVOLIO.Models.Dto.OrdersLite
    Protected _ordersOrderDetailsTicket As List(Of DORVOLIO.Models.Dto.OrderDetailsTicketDto)
    Private reloadTimes As Integer
    Private 浓酒 As Long
    Private 空箱 As Long
    Friend _log As DORVOLIO.Services.POSLogService
    Protected _classOrdersORM As ClassOrdersORM
    Protected appSettingAPIDataService As DORVOLIO.Services.AppSettingDataService
    Private 过滤中文类型 As DORVOLIO.Enums.过滤中文类型
    Private Isinvoice As Boolean
End Class
End Namespace
