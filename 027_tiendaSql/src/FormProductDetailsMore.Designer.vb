Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormProductDetailsMore
    Inherits System.Windows.Forms.Form

    'Form1 重写 Dispose，以清理组件列表。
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

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Dim BarCodeLabel As System.Windows.Forms.Label
		Dim ProductNameLabel As System.Windows.Forms.Label
		Dim UserCodeLabel As System.Windows.Forms.Label
		Dim Label1 As System.Windows.Forms.Label
		Dim RemarkLabel As System.Windows.Forms.Label
		Dim Label2 As System.Windows.Forms.Label
		Dim Label3 As System.Windows.Forms.Label
		Dim Label4 As System.Windows.Forms.Label
		Dim Label5 As System.Windows.Forms.Label
		Dim Label7 As System.Windows.Forms.Label
		Dim Label6 As System.Windows.Forms.Label
		Dim Label9 As System.Windows.Forms.Label
		Dim Label8 As System.Windows.Forms.Label
		Dim Label10 As System.Windows.Forms.Label
		Dim ProductName3Label As System.Windows.Forms.Label
		Dim Label11 As System.Windows.Forms.Label
		Dim Label12 As System.Windows.Forms.Label
		Dim Label13 As System.Windows.Forms.Label
		Dim Label14 As System.Windows.Forms.Label
		Dim Label15 As System.Windows.Forms.Label
		Dim Label16 As System.Windows.Forms.Label
		Dim Label17 As System.Windows.Forms.Label
		Dim Label18 As System.Windows.Forms.Label
		Dim Label19 As System.Windows.Forms.Label
		Dim Label20 As System.Windows.Forms.Label
		Dim Label21 As System.Windows.Forms.Label
		Dim Label22 As System.Windows.Forms.Label
		Dim Label23 As System.Windows.Forms.Label
		Dim Label24 As System.Windows.Forms.Label
		Dim Label25 As System.Windows.Forms.Label
		Dim Label26 As System.Windows.Forms.Label
		Dim Label27 As System.Windows.Forms.Label
		Dim Label28 As System.Windows.Forms.Label
		Dim Label31 As System.Windows.Forms.Label
		Dim Label32 As System.Windows.Forms.Label
		Dim Label33 As System.Windows.Forms.Label
		Dim Label34 As System.Windows.Forms.Label
		Dim Label35 As System.Windows.Forms.Label
		Dim Label36 As System.Windows.Forms.Label
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormProductDetailsMore))
		Me.BarCodeTextBox = New System.Windows.Forms.TextBox()
		Me.ProductsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
		Me.JalvitiaDataSet = New tienda_Sql.jalvitiaDataSet()
		Me.ProductNameTextBox = New System.Windows.Forms.TextBox()
		Me.UserCodeTextBox = New System.Windows.Forms.TextBox()
		Me.ButtonCancel = New System.Windows.Forms.Button()
		Me.ButtonOK = New System.Windows.Forms.Button()
		Me.TextBox1 = New System.Windows.Forms.TextBox()
		Me.TabControl1 = New System.Windows.Forms.TabControl()
		Me.TabPage6 = New System.Windows.Forms.TabPage()
		Me.NumericUpDown10 = New System.Windows.Forms.NumericUpDown()
		Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
		Me.NumericUpDown9 = New System.Windows.Forms.NumericUpDown()
		Me.NumericUpDown11 = New System.Windows.Forms.NumericUpDown()
		Me.TabPage1 = New System.Windows.Forms.TabPage()
		Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
		Me.TabPage2 = New System.Windows.Forms.TabPage()
		Me.RichTextBox3 = New System.Windows.Forms.RichTextBox()
		Me.TextBox3 = New System.Windows.Forms.TextBox()
		Me.TabPage3 = New System.Windows.Forms.TabPage()
		Me.RichTextBox4 = New System.Windows.Forms.RichTextBox()
		Me.TextBox4 = New System.Windows.Forms.TextBox()
		Me.TabPage4 = New System.Windows.Forms.TabPage()
		Me.RichTextBox5 = New System.Windows.Forms.RichTextBox()
		Me.TextBox5 = New System.Windows.Forms.TextBox()
		Me.TabPage5 = New System.Windows.Forms.TabPage()
		Me.CheckBoxDiscountRatio = New System.Windows.Forms.CheckBox()
		Me.UnitPriceTextBox4 = New System.Windows.Forms.TextBox()
		Me.UnitPriceTextBox3 = New System.Windows.Forms.TextBox()
		Me.UnitPriceTextBox2 = New System.Windows.Forms.TextBox()
		Me.UnitPriceTextBox1 = New System.Windows.Forms.TextBox()
		Me.UnitPriceTextBox8 = New System.Windows.Forms.TextBox()
		Me.UnitPriceTextBox7 = New System.Windows.Forms.TextBox()
		Me.UnitPriceTextBox6 = New System.Windows.Forms.TextBox()
		Me.UnitPriceTextBox5 = New System.Windows.Forms.TextBox()
		Me.GroupBox1 = New System.Windows.Forms.GroupBox()
		Me.NumericUpDown8 = New System.Windows.Forms.NumericUpDown()
		Me.NumericUpDown7 = New System.Windows.Forms.NumericUpDown()
		Me.NumericUpDown6 = New System.Windows.Forms.NumericUpDown()
		Me.NumericUpDown5 = New System.Windows.Forms.NumericUpDown()
		Me.NumericUpDown4 = New System.Windows.Forms.NumericUpDown()
		Me.NumericUpDown3 = New System.Windows.Forms.NumericUpDown()
		Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown()
		Me.RemarkRichTextBox = New System.Windows.Forms.RichTextBox()
		Me.TextBox2 = New System.Windows.Forms.TextBox()
		Me.RichTextBox2 = New System.Windows.Forms.RichTextBox()
		Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
		Me.TextBoxEditDate = New System.Windows.Forms.TextBox()
		Me.LabeTimeStamp = New System.Windows.Forms.Label()
		Me.ProductsTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.ProductsTableAdapter()
		Me.RichTextBox6 = New System.Windows.Forms.RichTextBox()
		Me.NumWeight = New System.Windows.Forms.NumericUpDown()
		Me.NumSize = New System.Windows.Forms.NumericUpDown()
		Me.Label29 = New System.Windows.Forms.Label()
		Me.TextBoxMU = New System.Windows.Forms.TextBox()
		Me.TextBoxpreQty = New System.Windows.Forms.TextBox()
		Me.Label30 = New System.Windows.Forms.Label()
		Me.TextBoxWarehouse = New System.Windows.Forms.TextBox()
		Me.RichTextBoxPICS = New System.Windows.Forms.RichTextBox()
		BarCodeLabel = New System.Windows.Forms.Label()
		ProductNameLabel = New System.Windows.Forms.Label()
		UserCodeLabel = New System.Windows.Forms.Label()
		Label1 = New System.Windows.Forms.Label()
		RemarkLabel = New System.Windows.Forms.Label()
		Label2 = New System.Windows.Forms.Label()
		Label3 = New System.Windows.Forms.Label()
		Label4 = New System.Windows.Forms.Label()
		Label5 = New System.Windows.Forms.Label()
		Label7 = New System.Windows.Forms.Label()
		Label6 = New System.Windows.Forms.Label()
		Label9 = New System.Windows.Forms.Label()
		Label8 = New System.Windows.Forms.Label()
		Label10 = New System.Windows.Forms.Label()
		ProductName3Label = New System.Windows.Forms.Label()
		Label11 = New System.Windows.Forms.Label()
		Label12 = New System.Windows.Forms.Label()
		Label13 = New System.Windows.Forms.Label()
		Label14 = New System.Windows.Forms.Label()
		Label15 = New System.Windows.Forms.Label()
		Label16 = New System.Windows.Forms.Label()
		Label17 = New System.Windows.Forms.Label()
		Label18 = New System.Windows.Forms.Label()
		Label19 = New System.Windows.Forms.Label()
		Label20 = New System.Windows.Forms.Label()
		Label21 = New System.Windows.Forms.Label()
		Label22 = New System.Windows.Forms.Label()
		Label23 = New System.Windows.Forms.Label()
		Label24 = New System.Windows.Forms.Label()
		Label25 = New System.Windows.Forms.Label()
		Label26 = New System.Windows.Forms.Label()
		Label27 = New System.Windows.Forms.Label()
		Label28 = New System.Windows.Forms.Label()
		Label31 = New System.Windows.Forms.Label()
		Label32 = New System.Windows.Forms.Label()
		Label33 = New System.Windows.Forms.Label()
		Label34 = New System.Windows.Forms.Label()
		Label35 = New System.Windows.Forms.Label()
		Label36 = New System.Windows.Forms.Label()
		CType(Me.ProductsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.TabControl1.SuspendLayout()
		Me.TabPage6.SuspendLayout()
		CType(Me.NumericUpDown10, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.NumericUpDown9, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.NumericUpDown11, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.TabPage1.SuspendLayout()
		Me.TabPage2.SuspendLayout()
		Me.TabPage3.SuspendLayout()
		Me.TabPage4.SuspendLayout()
		Me.TabPage5.SuspendLayout()
		Me.GroupBox1.SuspendLayout()
		CType(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.NumWeight, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.NumSize, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'BarCodeLabel
		'
		BarCodeLabel.AutoSize = True
		BarCodeLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
		BarCodeLabel.Location = New System.Drawing.Point(18, 45)
		BarCodeLabel.Name = "BarCodeLabel"
		BarCodeLabel.Size = New System.Drawing.Size(71, 12)
		BarCodeLabel.TabIndex = 12
		BarCodeLabel.Text = "条形码/EAN:"
		'
		'ProductNameLabel
		'
		ProductNameLabel.AutoSize = True
		ProductNameLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
		ProductNameLabel.Location = New System.Drawing.Point(18, 74)
		ProductNameLabel.Name = "ProductNameLabel"
		ProductNameLabel.Size = New System.Drawing.Size(35, 12)
		ProductNameLabel.TabIndex = 14
		ProductNameLabel.Text = "名称:"
		'
		'UserCodeLabel
		'
		UserCodeLabel.AutoSize = True
		UserCodeLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
		UserCodeLabel.Location = New System.Drawing.Point(18, 16)
		UserCodeLabel.Name = "UserCodeLabel"
		UserCodeLabel.Size = New System.Drawing.Size(59, 12)
		UserCodeLabel.TabIndex = 13
		UserCodeLabel.Text = "用户编号:"
		'
		'Label1
		'
		Label1.AutoSize = True
		Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Label1.Location = New System.Drawing.Point(19, 19)
		Label1.Name = "Label1"
		Label1.Size = New System.Drawing.Size(35, 12)
		Label1.TabIndex = 18
		Label1.Text = "名称:"
		'
		'RemarkLabel
		'
		RemarkLabel.AutoSize = True
		RemarkLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
		RemarkLabel.Location = New System.Drawing.Point(18, 154)
		RemarkLabel.Name = "RemarkLabel"
		RemarkLabel.Size = New System.Drawing.Size(35, 12)
		RemarkLabel.TabIndex = 54
		RemarkLabel.Text = "备注:"
		'
		'Label2
		'
		Label2.AutoSize = True
		Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Label2.Location = New System.Drawing.Point(19, 56)
		Label2.Name = "Label2"
		Label2.Size = New System.Drawing.Size(35, 12)
		Label2.TabIndex = 56
		Label2.Text = "备注:"
		'
		'Label3
		'
		Label3.AutoSize = True
		Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Label3.Location = New System.Drawing.Point(18, 101)
		Label3.Name = "Label3"
		Label3.Size = New System.Drawing.Size(59, 12)
		Label3.TabIndex = 56
		Label3.Text = "存放位置:"
		'
		'Label4
		'
		Label4.AutoSize = True
		Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Label4.Location = New System.Drawing.Point(12, 276)
		Label4.Name = "Label4"
		Label4.Size = New System.Drawing.Size(65, 12)
		Label4.TabIndex = 58
		Label4.Text = "颜色/尺寸:"
		'
		'Label5
		'
		Label5.AutoSize = True
		Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Label5.Location = New System.Drawing.Point(22, 56)
		Label5.Name = "Label5"
		Label5.Size = New System.Drawing.Size(35, 12)
		Label5.TabIndex = 60
		Label5.Text = "备注:"
		'
		'Label7
		'
		Label7.AutoSize = True
		Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Label7.Location = New System.Drawing.Point(22, 56)
		Label7.Name = "Label7"
		Label7.Size = New System.Drawing.Size(35, 12)
		Label7.TabIndex = 60
		Label7.Text = "备注:"
		'
		'Label6
		'
		Label6.AutoSize = True
		Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Label6.Location = New System.Drawing.Point(22, 19)
		Label6.Name = "Label6"
		Label6.Size = New System.Drawing.Size(35, 12)
		Label6.TabIndex = 58
		Label6.Text = "名称:"
		'
		'Label9
		'
		Label9.AutoSize = True
		Label9.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Label9.Location = New System.Drawing.Point(22, 56)
		Label9.Name = "Label9"
		Label9.Size = New System.Drawing.Size(35, 12)
		Label9.TabIndex = 60
		Label9.Text = "备注:"
		'
		'Label8
		'
		Label8.AutoSize = True
		Label8.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Label8.Location = New System.Drawing.Point(22, 19)
		Label8.Name = "Label8"
		Label8.Size = New System.Drawing.Size(35, 12)
		Label8.TabIndex = 58
		Label8.Text = "名称:"
		'
		'Label10
		'
		Label10.AutoSize = True
		Label10.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Label10.Location = New System.Drawing.Point(22, 19)
		Label10.Name = "Label10"
		Label10.Size = New System.Drawing.Size(35, 12)
		Label10.TabIndex = 58
		Label10.Text = "名称:"
		'
		'ProductName3Label
		'
		ProductName3Label.AutoSize = True
		ProductName3Label.ImeMode = System.Windows.Forms.ImeMode.NoControl
		ProductName3Label.Location = New System.Drawing.Point(498, 413)
		ProductName3Label.Name = "ProductName3Label"
		ProductName3Label.Size = New System.Drawing.Size(59, 12)
		ProductName3Label.TabIndex = 61
		ProductName3Label.Text = "编辑日期:"
		'
		'Label11
		'
		Label11.AutoSize = True
		Label11.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Label11.Location = New System.Drawing.Point(19, 126)
		Label11.Name = "Label11"
		Label11.Size = New System.Drawing.Size(41, 12)
		Label11.TabIndex = 20
		Label11.Text = "价格5:"
		'
		'Label12
		'
		Label12.AutoSize = True
		Label12.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Label12.Location = New System.Drawing.Point(19, 154)
		Label12.Name = "Label12"
		Label12.Size = New System.Drawing.Size(41, 12)
		Label12.TabIndex = 22
		Label12.Text = "价格6:"
		'
		'Label13
		'
		Label13.AutoSize = True
		Label13.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Label13.Location = New System.Drawing.Point(19, 182)
		Label13.Name = "Label13"
		Label13.Size = New System.Drawing.Size(41, 12)
		Label13.TabIndex = 24
		Label13.Text = "价格7:"
		'
		'Label14
		'
		Label14.AutoSize = True
		Label14.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Label14.Location = New System.Drawing.Point(19, 210)
		Label14.Name = "Label14"
		Label14.Size = New System.Drawing.Size(41, 12)
		Label14.TabIndex = 26
		Label14.Text = "价格8:"
		'
		'Label15
		'
		Label15.AutoSize = True
		Label15.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Label15.Location = New System.Drawing.Point(494, 307)
		Label15.Name = "Label15"
		Label15.Size = New System.Drawing.Size(41, 12)
		Label15.TabIndex = 69
		Label15.Text = "FJSON:"
		'
		'Label16
		'
		Label16.AutoSize = True
		Label16.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Label16.Location = New System.Drawing.Point(19, 98)
		Label16.Name = "Label16"
		Label16.Size = New System.Drawing.Size(41, 12)
		Label16.TabIndex = 34
		Label16.Text = "价格4:"
		'
		'Label17
		'
		Label17.AutoSize = True
		Label17.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Label17.Location = New System.Drawing.Point(19, 70)
		Label17.Name = "Label17"
		Label17.Size = New System.Drawing.Size(41, 12)
		Label17.TabIndex = 33
		Label17.Text = "价格3:"
		'
		'Label18
		'
		Label18.AutoSize = True
		Label18.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Label18.Location = New System.Drawing.Point(19, 42)
		Label18.Name = "Label18"
		Label18.Size = New System.Drawing.Size(41, 12)
		Label18.TabIndex = 32
		Label18.Text = "价格2:"
		'
		'Label19
		'
		Label19.AutoSize = True
		Label19.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Label19.Location = New System.Drawing.Point(19, 14)
		Label19.Name = "Label19"
		Label19.Size = New System.Drawing.Size(41, 12)
		Label19.TabIndex = 31
		Label19.Text = "价格1:"
		'
		'Label20
		'
		Label20.AutoSize = True
		Label20.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Label20.Location = New System.Drawing.Point(16, 84)
		Label20.Name = "Label20"
		Label20.Size = New System.Drawing.Size(53, 12)
		Label20.TabIndex = 41
		Label20.Text = "(4)数量>"
		'
		'Label21
		'
		Label21.AutoSize = True
		Label21.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Label21.Location = New System.Drawing.Point(16, 56)
		Label21.Name = "Label21"
		Label21.Size = New System.Drawing.Size(53, 12)
		Label21.TabIndex = 40
		Label21.Text = "(3)数量>"
		'
		'Label22
		'
		Label22.AutoSize = True
		Label22.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Label22.Location = New System.Drawing.Point(16, 28)
		Label22.Name = "Label22"
		Label22.Size = New System.Drawing.Size(53, 12)
		Label22.TabIndex = 39
		Label22.Text = "(2)数量>"
		'
		'Label23
		'
		Label23.AutoSize = True
		Label23.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Label23.Location = New System.Drawing.Point(16, 196)
		Label23.Name = "Label23"
		Label23.Size = New System.Drawing.Size(53, 12)
		Label23.TabIndex = 38
		Label23.Text = "(8)数量>"
		'
		'Label24
		'
		Label24.AutoSize = True
		Label24.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Label24.Location = New System.Drawing.Point(16, 168)
		Label24.Name = "Label24"
		Label24.Size = New System.Drawing.Size(53, 12)
		Label24.TabIndex = 37
		Label24.Text = "(7)数量>"
		'
		'Label25
		'
		Label25.AutoSize = True
		Label25.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Label25.Location = New System.Drawing.Point(16, 140)
		Label25.Name = "Label25"
		Label25.Size = New System.Drawing.Size(53, 12)
		Label25.TabIndex = 36
		Label25.Text = "(6)数量>"
		'
		'Label26
		'
		Label26.AutoSize = True
		Label26.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Label26.Location = New System.Drawing.Point(16, 112)
		Label26.Name = "Label26"
		Label26.Size = New System.Drawing.Size(53, 12)
		Label26.TabIndex = 35
		Label26.Text = "(5)数量>"
		'
		'Label27
		'
		Label27.AutoSize = True
		Label27.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Label27.Location = New System.Drawing.Point(18, 397)
		Label27.Name = "Label27"
		Label27.Size = New System.Drawing.Size(35, 12)
		Label27.TabIndex = 71
		Label27.Text = "体积:"
		'
		'Label28
		'
		Label28.AutoSize = True
		Label28.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Label28.Location = New System.Drawing.Point(18, 424)
		Label28.Name = "Label28"
		Label28.Size = New System.Drawing.Size(35, 12)
		Label28.TabIndex = 73
		Label28.Text = "重量:"
		'
		'Label31
		'
		Label31.AutoSize = True
		Label31.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Label31.Location = New System.Drawing.Point(18, 128)
		Label31.Name = "Label31"
		Label31.Size = New System.Drawing.Size(35, 12)
		Label31.TabIndex = 81
		Label31.Text = "库位:"
		'
		'Label32
		'
		Label32.AutoSize = True
		Label32.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Label32.Location = New System.Drawing.Point(12, 225)
		Label32.Name = "Label32"
		Label32.Size = New System.Drawing.Size(83, 24)
		Label32.TabIndex = 83
		Label32.Text = "多图片" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(图1,图2,图3)"
		'
		'Label33
		'
		Label33.AutoSize = True
		Label33.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Label33.Location = New System.Drawing.Point(38, 63)
		Label33.Name = "Label33"
		Label33.Size = New System.Drawing.Size(23, 12)
		Label33.TabIndex = 85
		Label33.Text = "宽:"
		'
		'Label34
		'
		Label34.AutoSize = True
		Label34.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Label34.Location = New System.Drawing.Point(38, 36)
		Label34.Name = "Label34"
		Label34.Size = New System.Drawing.Size(23, 12)
		Label34.TabIndex = 84
		Label34.Text = "长:"
		'
		'Label35
		'
		Label35.AutoSize = True
		Label35.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Label35.Location = New System.Drawing.Point(37, 121)
		Label35.Name = "Label35"
		Label35.Size = New System.Drawing.Size(23, 12)
		Label35.TabIndex = 89
		Label35.Text = "重:"
		'
		'Label36
		'
		Label36.AutoSize = True
		Label36.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Label36.Location = New System.Drawing.Point(38, 93)
		Label36.Name = "Label36"
		Label36.Size = New System.Drawing.Size(23, 12)
		Label36.TabIndex = 88
		Label36.Text = "高:"
		'
		'BarCodeTextBox
		'
		Me.BarCodeTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.BarCodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "BarCode", True))
		Me.BarCodeTextBox.Location = New System.Drawing.Point(98, 41)
		Me.BarCodeTextBox.Name = "BarCodeTextBox"
		Me.BarCodeTextBox.Size = New System.Drawing.Size(375, 21)
		Me.BarCodeTextBox.TabIndex = 1
		'
		'ProductsBindingSource
		'
		Me.ProductsBindingSource.DataMember = "Products"
		Me.ProductsBindingSource.DataSource = Me.JalvitiaDataSet
		'
		'JalvitiaDataSet
		'
		Me.JalvitiaDataSet.DataSetName = "jalvitiaDataSet"
		Me.JalvitiaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
		'
		'ProductNameTextBox
		'
		Me.ProductNameTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.ProductNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "ProductName", True))
		Me.ProductNameTextBox.Location = New System.Drawing.Point(98, 70)
		Me.ProductNameTextBox.Name = "ProductNameTextBox"
		Me.ProductNameTextBox.Size = New System.Drawing.Size(375, 21)
		Me.ProductNameTextBox.TabIndex = 2
		'
		'UserCodeTextBox
		'
		Me.UserCodeTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.UserCodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "UserCode", True))
		Me.UserCodeTextBox.Location = New System.Drawing.Point(98, 12)
		Me.UserCodeTextBox.Name = "UserCodeTextBox"
		Me.UserCodeTextBox.Size = New System.Drawing.Size(375, 21)
		Me.UserCodeTextBox.TabIndex = 0
		'
		'ButtonCancel
		'
		Me.ButtonCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.ButtonCancel.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.ButtonCancel.Location = New System.Drawing.Point(547, 484)
		Me.ButtonCancel.Name = "ButtonCancel"
		Me.ButtonCancel.Size = New System.Drawing.Size(120, 30)
		Me.ButtonCancel.TabIndex = 8
		Me.ButtonCancel.Text = "取消"
		Me.ButtonCancel.UseVisualStyleBackColor = True
		'
		'ButtonOK
		'
		Me.ButtonOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.ButtonOK.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.ButtonOK.Location = New System.Drawing.Point(302, 484)
		Me.ButtonOK.Name = "ButtonOK"
		Me.ButtonOK.Size = New System.Drawing.Size(120, 30)
		Me.ButtonOK.TabIndex = 7
		Me.ButtonOK.Text = "确定"
		Me.ButtonOK.UseVisualStyleBackColor = True
		'
		'TextBox1
		'
		Me.TextBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "Leng2ProductName", True))
		Me.TextBox1.Location = New System.Drawing.Point(69, 16)
		Me.TextBox1.Name = "TextBox1"
		Me.TextBox1.Size = New System.Drawing.Size(337, 21)
		Me.TextBox1.TabIndex = 17
		'
		'TabControl1
		'
		Me.TabControl1.Controls.Add(Me.TabPage6)
		Me.TabControl1.Controls.Add(Me.TabPage1)
		Me.TabControl1.Controls.Add(Me.TabPage2)
		Me.TabControl1.Controls.Add(Me.TabPage3)
		Me.TabControl1.Controls.Add(Me.TabPage4)
		Me.TabControl1.Controls.Add(Me.TabPage5)
		Me.TabControl1.Location = New System.Drawing.Point(492, 12)
		Me.TabControl1.Name = "TabControl1"
		Me.TabControl1.SelectedIndex = 0
		Me.TabControl1.Size = New System.Drawing.Size(438, 282)
		Me.TabControl1.TabIndex = 6
		'
		'TabPage6
		'
		Me.TabPage6.Controls.Add(Label34)
		Me.TabPage6.Controls.Add(Me.NumericUpDown10)
		Me.TabPage6.Controls.Add(Label36)
		Me.TabPage6.Controls.Add(Label35)
		Me.TabPage6.Controls.Add(Me.NumericUpDown1)
		Me.TabPage6.Controls.Add(Label33)
		Me.TabPage6.Controls.Add(Me.NumericUpDown9)
		Me.TabPage6.Controls.Add(Me.NumericUpDown11)
		Me.TabPage6.Location = New System.Drawing.Point(4, 22)
		Me.TabPage6.Name = "TabPage6"
		Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
		Me.TabPage6.Size = New System.Drawing.Size(430, 256)
		Me.TabPage6.TabIndex = 5
		Me.TabPage6.Text = "尺寸"
		Me.TabPage6.UseVisualStyleBackColor = True
		'
		'NumericUpDown10
		'
		Me.NumericUpDown10.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ProductsBindingSource, "weight", True))
		Me.NumericUpDown10.DecimalPlaces = 3
		Me.NumericUpDown10.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.NumericUpDown10.ForeColor = System.Drawing.Color.SteelBlue
		Me.NumericUpDown10.Location = New System.Drawing.Point(66, 118)
		Me.NumericUpDown10.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
		Me.NumericUpDown10.Name = "NumericUpDown10"
		Me.NumericUpDown10.Size = New System.Drawing.Size(94, 23)
		Me.NumericUpDown10.TabIndex = 91
		Me.NumericUpDown10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'NumericUpDown1
		'
		Me.NumericUpDown1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ProductsBindingSource, "width", True))
		Me.NumericUpDown1.DecimalPlaces = 3
		Me.NumericUpDown1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.NumericUpDown1.ForeColor = System.Drawing.Color.SteelBlue
		Me.NumericUpDown1.Location = New System.Drawing.Point(67, 60)
		Me.NumericUpDown1.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
		Me.NumericUpDown1.Name = "NumericUpDown1"
		Me.NumericUpDown1.Size = New System.Drawing.Size(94, 23)
		Me.NumericUpDown1.TabIndex = 87
		Me.NumericUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'NumericUpDown9
		'
		Me.NumericUpDown9.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ProductsBindingSource, "length", True))
		Me.NumericUpDown9.DecimalPlaces = 3
		Me.NumericUpDown9.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.NumericUpDown9.ForeColor = System.Drawing.Color.SteelBlue
		Me.NumericUpDown9.Location = New System.Drawing.Point(67, 32)
		Me.NumericUpDown9.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
		Me.NumericUpDown9.Name = "NumericUpDown9"
		Me.NumericUpDown9.Size = New System.Drawing.Size(94, 23)
		Me.NumericUpDown9.TabIndex = 86
		Me.NumericUpDown9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'NumericUpDown11
		'
		Me.NumericUpDown11.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ProductsBindingSource, "height", True))
		Me.NumericUpDown11.DecimalPlaces = 3
		Me.NumericUpDown11.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.NumericUpDown11.ForeColor = System.Drawing.Color.SteelBlue
		Me.NumericUpDown11.Location = New System.Drawing.Point(67, 89)
		Me.NumericUpDown11.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
		Me.NumericUpDown11.Name = "NumericUpDown11"
		Me.NumericUpDown11.Size = New System.Drawing.Size(94, 23)
		Me.NumericUpDown11.TabIndex = 90
		Me.NumericUpDown11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TabPage1
		'
		Me.TabPage1.Controls.Add(Me.RichTextBox1)
		Me.TabPage1.Controls.Add(Label2)
		Me.TabPage1.Controls.Add(Me.TextBox1)
		Me.TabPage1.Controls.Add(Label1)
		Me.TabPage1.Location = New System.Drawing.Point(4, 22)
		Me.TabPage1.Name = "TabPage1"
		Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
		Me.TabPage1.Size = New System.Drawing.Size(430, 256)
		Me.TabPage1.TabIndex = 0
		Me.TabPage1.Text = "语言2"
		Me.TabPage1.UseVisualStyleBackColor = True
		'
		'RichTextBox1
		'
		Me.RichTextBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.RichTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "Leng2Remark", True))
		Me.RichTextBox1.Location = New System.Drawing.Point(69, 56)
		Me.RichTextBox1.Name = "RichTextBox1"
		Me.RichTextBox1.Size = New System.Drawing.Size(334, 194)
		Me.RichTextBox1.TabIndex = 55
		Me.RichTextBox1.Text = ""
		'
		'TabPage2
		'
		Me.TabPage2.Controls.Add(Me.RichTextBox3)
		Me.TabPage2.Controls.Add(Label5)
		Me.TabPage2.Controls.Add(Me.TextBox3)
		Me.TabPage2.Controls.Add(Label6)
		Me.TabPage2.Location = New System.Drawing.Point(4, 22)
		Me.TabPage2.Name = "TabPage2"
		Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
		Me.TabPage2.Size = New System.Drawing.Size(430, 256)
		Me.TabPage2.TabIndex = 1
		Me.TabPage2.Text = "语言3"
		Me.TabPage2.UseVisualStyleBackColor = True
		'
		'RichTextBox3
		'
		Me.RichTextBox3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.RichTextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "Leng3Remark", True))
		Me.RichTextBox3.Location = New System.Drawing.Point(72, 56)
		Me.RichTextBox3.Name = "RichTextBox3"
		Me.RichTextBox3.Size = New System.Drawing.Size(334, 194)
		Me.RichTextBox3.TabIndex = 59
		Me.RichTextBox3.Text = ""
		'
		'TextBox3
		'
		Me.TextBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.TextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "Leng3ProductName", True))
		Me.TextBox3.Location = New System.Drawing.Point(72, 16)
		Me.TextBox3.Name = "TextBox3"
		Me.TextBox3.Size = New System.Drawing.Size(337, 21)
		Me.TextBox3.TabIndex = 57
		'
		'TabPage3
		'
		Me.TabPage3.Controls.Add(Me.RichTextBox4)
		Me.TabPage3.Controls.Add(Label7)
		Me.TabPage3.Controls.Add(Me.TextBox4)
		Me.TabPage3.Controls.Add(Label8)
		Me.TabPage3.Location = New System.Drawing.Point(4, 22)
		Me.TabPage3.Name = "TabPage3"
		Me.TabPage3.Size = New System.Drawing.Size(430, 256)
		Me.TabPage3.TabIndex = 2
		Me.TabPage3.Text = "语言4"
		Me.TabPage3.UseVisualStyleBackColor = True
		'
		'RichTextBox4
		'
		Me.RichTextBox4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.RichTextBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "Leng4Remark", True))
		Me.RichTextBox4.Location = New System.Drawing.Point(72, 56)
		Me.RichTextBox4.Name = "RichTextBox4"
		Me.RichTextBox4.Size = New System.Drawing.Size(334, 186)
		Me.RichTextBox4.TabIndex = 59
		Me.RichTextBox4.Text = ""
		'
		'TextBox4
		'
		Me.TextBox4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.TextBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "Leng4ProductName", True))
		Me.TextBox4.Location = New System.Drawing.Point(72, 16)
		Me.TextBox4.Name = "TextBox4"
		Me.TextBox4.Size = New System.Drawing.Size(337, 21)
		Me.TextBox4.TabIndex = 57
		'
		'TabPage4
		'
		Me.TabPage4.Controls.Add(Me.RichTextBox5)
		Me.TabPage4.Controls.Add(Label9)
		Me.TabPage4.Controls.Add(Me.TextBox5)
		Me.TabPage4.Controls.Add(Label10)
		Me.TabPage4.Location = New System.Drawing.Point(4, 22)
		Me.TabPage4.Name = "TabPage4"
		Me.TabPage4.Size = New System.Drawing.Size(430, 256)
		Me.TabPage4.TabIndex = 3
		Me.TabPage4.Text = "语言5"
		Me.TabPage4.UseVisualStyleBackColor = True
		'
		'RichTextBox5
		'
		Me.RichTextBox5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.RichTextBox5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "Leng5Remark", True))
		Me.RichTextBox5.Location = New System.Drawing.Point(72, 56)
		Me.RichTextBox5.Name = "RichTextBox5"
		Me.RichTextBox5.Size = New System.Drawing.Size(334, 184)
		Me.RichTextBox5.TabIndex = 59
		Me.RichTextBox5.Text = ""
		'
		'TextBox5
		'
		Me.TextBox5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.TextBox5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "Leng5ProductName", True))
		Me.TextBox5.Location = New System.Drawing.Point(72, 16)
		Me.TextBox5.Name = "TextBox5"
		Me.TextBox5.Size = New System.Drawing.Size(337, 21)
		Me.TextBox5.TabIndex = 57
		'
		'TabPage5
		'
		Me.TabPage5.Controls.Add(Me.CheckBoxDiscountRatio)
		Me.TabPage5.Controls.Add(Me.UnitPriceTextBox4)
		Me.TabPage5.Controls.Add(Label16)
		Me.TabPage5.Controls.Add(Me.UnitPriceTextBox3)
		Me.TabPage5.Controls.Add(Label17)
		Me.TabPage5.Controls.Add(Me.UnitPriceTextBox2)
		Me.TabPage5.Controls.Add(Label18)
		Me.TabPage5.Controls.Add(Me.UnitPriceTextBox1)
		Me.TabPage5.Controls.Add(Label19)
		Me.TabPage5.Controls.Add(Me.UnitPriceTextBox8)
		Me.TabPage5.Controls.Add(Label14)
		Me.TabPage5.Controls.Add(Me.UnitPriceTextBox7)
		Me.TabPage5.Controls.Add(Label13)
		Me.TabPage5.Controls.Add(Me.UnitPriceTextBox6)
		Me.TabPage5.Controls.Add(Label12)
		Me.TabPage5.Controls.Add(Me.UnitPriceTextBox5)
		Me.TabPage5.Controls.Add(Label11)
		Me.TabPage5.Controls.Add(Me.GroupBox1)
		Me.TabPage5.Location = New System.Drawing.Point(4, 22)
		Me.TabPage5.Name = "TabPage5"
		Me.TabPage5.Size = New System.Drawing.Size(430, 256)
		Me.TabPage5.TabIndex = 4
		Me.TabPage5.Text = "其他价格"
		Me.TabPage5.UseVisualStyleBackColor = True
		'
		'CheckBoxDiscountRatio
		'
		Me.CheckBoxDiscountRatio.AutoSize = True
		Me.CheckBoxDiscountRatio.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.CheckBoxDiscountRatio.Location = New System.Drawing.Point(230, 12)
		Me.CheckBoxDiscountRatio.Name = "CheckBoxDiscountRatio"
		Me.CheckBoxDiscountRatio.Size = New System.Drawing.Size(198, 16)
		Me.CheckBoxDiscountRatio.TabIndex = 1048
		Me.CheckBoxDiscountRatio.Text = "量比折扣（数量>n,使用某价格）"
		Me.CheckBoxDiscountRatio.UseVisualStyleBackColor = True
		'
		'UnitPriceTextBox4
		'
		Me.UnitPriceTextBox4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.UnitPriceTextBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "UnitPrice4", True))
		Me.UnitPriceTextBox4.Location = New System.Drawing.Point(69, 95)
		Me.UnitPriceTextBox4.Name = "UnitPriceTextBox4"
		Me.UnitPriceTextBox4.Size = New System.Drawing.Size(143, 21)
		Me.UnitPriceTextBox4.TabIndex = 30
		'
		'UnitPriceTextBox3
		'
		Me.UnitPriceTextBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.UnitPriceTextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "UnitPrice3", True))
		Me.UnitPriceTextBox3.Location = New System.Drawing.Point(69, 67)
		Me.UnitPriceTextBox3.Name = "UnitPriceTextBox3"
		Me.UnitPriceTextBox3.Size = New System.Drawing.Size(143, 21)
		Me.UnitPriceTextBox3.TabIndex = 29
		'
		'UnitPriceTextBox2
		'
		Me.UnitPriceTextBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.UnitPriceTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "UnitPrice2", True))
		Me.UnitPriceTextBox2.Location = New System.Drawing.Point(69, 39)
		Me.UnitPriceTextBox2.Name = "UnitPriceTextBox2"
		Me.UnitPriceTextBox2.Size = New System.Drawing.Size(143, 21)
		Me.UnitPriceTextBox2.TabIndex = 28
		'
		'UnitPriceTextBox1
		'
		Me.UnitPriceTextBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.UnitPriceTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "UnitPrice", True))
		Me.UnitPriceTextBox1.Location = New System.Drawing.Point(69, 11)
		Me.UnitPriceTextBox1.Name = "UnitPriceTextBox1"
		Me.UnitPriceTextBox1.Size = New System.Drawing.Size(143, 21)
		Me.UnitPriceTextBox1.TabIndex = 27
		'
		'UnitPriceTextBox8
		'
		Me.UnitPriceTextBox8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.UnitPriceTextBox8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "UnitPrice8", True))
		Me.UnitPriceTextBox8.Location = New System.Drawing.Point(69, 207)
		Me.UnitPriceTextBox8.Name = "UnitPriceTextBox8"
		Me.UnitPriceTextBox8.Size = New System.Drawing.Size(143, 21)
		Me.UnitPriceTextBox8.TabIndex = 3
		'
		'UnitPriceTextBox7
		'
		Me.UnitPriceTextBox7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.UnitPriceTextBox7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "UnitPrice7", True))
		Me.UnitPriceTextBox7.Location = New System.Drawing.Point(69, 179)
		Me.UnitPriceTextBox7.Name = "UnitPriceTextBox7"
		Me.UnitPriceTextBox7.Size = New System.Drawing.Size(143, 21)
		Me.UnitPriceTextBox7.TabIndex = 2
		'
		'UnitPriceTextBox6
		'
		Me.UnitPriceTextBox6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.UnitPriceTextBox6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "UnitPrice6", True))
		Me.UnitPriceTextBox6.Location = New System.Drawing.Point(69, 151)
		Me.UnitPriceTextBox6.Name = "UnitPriceTextBox6"
		Me.UnitPriceTextBox6.Size = New System.Drawing.Size(143, 21)
		Me.UnitPriceTextBox6.TabIndex = 1
		'
		'UnitPriceTextBox5
		'
		Me.UnitPriceTextBox5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.UnitPriceTextBox5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "UnitPrice5", True))
		Me.UnitPriceTextBox5.Location = New System.Drawing.Point(69, 123)
		Me.UnitPriceTextBox5.Name = "UnitPriceTextBox5"
		Me.UnitPriceTextBox5.Size = New System.Drawing.Size(143, 21)
		Me.UnitPriceTextBox5.TabIndex = 0
		'
		'GroupBox1
		'
		Me.GroupBox1.Controls.Add(Me.NumericUpDown8)
		Me.GroupBox1.Controls.Add(Me.NumericUpDown7)
		Me.GroupBox1.Controls.Add(Me.NumericUpDown6)
		Me.GroupBox1.Controls.Add(Me.NumericUpDown5)
		Me.GroupBox1.Controls.Add(Me.NumericUpDown4)
		Me.GroupBox1.Controls.Add(Me.NumericUpDown3)
		Me.GroupBox1.Controls.Add(Label20)
		Me.GroupBox1.Controls.Add(Label21)
		Me.GroupBox1.Controls.Add(Label22)
		Me.GroupBox1.Controls.Add(Label23)
		Me.GroupBox1.Controls.Add(Label24)
		Me.GroupBox1.Controls.Add(Label25)
		Me.GroupBox1.Controls.Add(Label26)
		Me.GroupBox1.Controls.Add(Me.NumericUpDown2)
		Me.GroupBox1.Location = New System.Drawing.Point(222, 14)
		Me.GroupBox1.Name = "GroupBox1"
		Me.GroupBox1.Size = New System.Drawing.Size(195, 221)
		Me.GroupBox1.TabIndex = 1050
		Me.GroupBox1.TabStop = False
		'
		'NumericUpDown8
		'
		Me.NumericUpDown8.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.NumericUpDown8.ForeColor = System.Drawing.Color.SteelBlue
		Me.NumericUpDown8.Location = New System.Drawing.Point(79, 191)
		Me.NumericUpDown8.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
		Me.NumericUpDown8.Name = "NumericUpDown8"
		Me.NumericUpDown8.Size = New System.Drawing.Size(94, 23)
		Me.NumericUpDown8.TabIndex = 47
		Me.NumericUpDown8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'NumericUpDown7
		'
		Me.NumericUpDown7.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.NumericUpDown7.ForeColor = System.Drawing.Color.SteelBlue
		Me.NumericUpDown7.Location = New System.Drawing.Point(79, 163)
		Me.NumericUpDown7.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
		Me.NumericUpDown7.Name = "NumericUpDown7"
		Me.NumericUpDown7.Size = New System.Drawing.Size(94, 23)
		Me.NumericUpDown7.TabIndex = 46
		Me.NumericUpDown7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'NumericUpDown6
		'
		Me.NumericUpDown6.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.NumericUpDown6.ForeColor = System.Drawing.Color.SteelBlue
		Me.NumericUpDown6.Location = New System.Drawing.Point(79, 135)
		Me.NumericUpDown6.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
		Me.NumericUpDown6.Name = "NumericUpDown6"
		Me.NumericUpDown6.Size = New System.Drawing.Size(94, 23)
		Me.NumericUpDown6.TabIndex = 45
		Me.NumericUpDown6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'NumericUpDown5
		'
		Me.NumericUpDown5.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.NumericUpDown5.ForeColor = System.Drawing.Color.SteelBlue
		Me.NumericUpDown5.Location = New System.Drawing.Point(79, 107)
		Me.NumericUpDown5.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
		Me.NumericUpDown5.Name = "NumericUpDown5"
		Me.NumericUpDown5.Size = New System.Drawing.Size(94, 23)
		Me.NumericUpDown5.TabIndex = 44
		Me.NumericUpDown5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'NumericUpDown4
		'
		Me.NumericUpDown4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.NumericUpDown4.ForeColor = System.Drawing.Color.SteelBlue
		Me.NumericUpDown4.Location = New System.Drawing.Point(79, 79)
		Me.NumericUpDown4.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
		Me.NumericUpDown4.Name = "NumericUpDown4"
		Me.NumericUpDown4.Size = New System.Drawing.Size(94, 23)
		Me.NumericUpDown4.TabIndex = 43
		Me.NumericUpDown4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'NumericUpDown3
		'
		Me.NumericUpDown3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.NumericUpDown3.ForeColor = System.Drawing.Color.SteelBlue
		Me.NumericUpDown3.Location = New System.Drawing.Point(79, 51)
		Me.NumericUpDown3.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
		Me.NumericUpDown3.Name = "NumericUpDown3"
		Me.NumericUpDown3.Size = New System.Drawing.Size(94, 23)
		Me.NumericUpDown3.TabIndex = 42
		Me.NumericUpDown3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'NumericUpDown2
		'
		Me.NumericUpDown2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.NumericUpDown2.ForeColor = System.Drawing.Color.SteelBlue
		Me.NumericUpDown2.Location = New System.Drawing.Point(79, 23)
		Me.NumericUpDown2.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
		Me.NumericUpDown2.Name = "NumericUpDown2"
		Me.NumericUpDown2.Size = New System.Drawing.Size(94, 23)
		Me.NumericUpDown2.TabIndex = 19
		Me.NumericUpDown2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'RemarkRichTextBox
		'
		Me.RemarkRichTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.RemarkRichTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "Remark", True))
		Me.RemarkRichTextBox.Location = New System.Drawing.Point(98, 154)
		Me.RemarkRichTextBox.Name = "RemarkRichTextBox"
		Me.RemarkRichTextBox.Size = New System.Drawing.Size(375, 62)
		Me.RemarkRichTextBox.TabIndex = 4
		Me.RemarkRichTextBox.Text = ""
		'
		'TextBox2
		'
		Me.TextBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "StorageLocation", True))
		Me.TextBox2.Location = New System.Drawing.Point(98, 97)
		Me.TextBox2.Name = "TextBox2"
		Me.TextBox2.Size = New System.Drawing.Size(375, 21)
		Me.TextBox2.TabIndex = 3
		'
		'RichTextBox2
		'
		Me.RichTextBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.RichTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "colorsize", True))
		Me.RichTextBox2.Location = New System.Drawing.Point(98, 273)
		Me.RichTextBox2.Name = "RichTextBox2"
		Me.RichTextBox2.Size = New System.Drawing.Size(375, 73)
		Me.RichTextBox2.TabIndex = 5
		Me.RichTextBox2.Text = ""
		'
		'LinkLabel1
		'
		Me.LinkLabel1.AutoSize = True
		Me.LinkLabel1.Location = New System.Drawing.Point(96, 352)
		Me.LinkLabel1.Name = "LinkLabel1"
		Me.LinkLabel1.Size = New System.Drawing.Size(113, 24)
		Me.LinkLabel1.TabIndex = 59
		Me.LinkLabel1.TabStop = True
		Me.LinkLabel1.Text = "分号分割，例子:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "黑;蓝;桃红;大红;白"
		'
		'TextBoxEditDate
		'
		Me.TextBoxEditDate.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.TextBoxEditDate.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "ProductName3", True))
		Me.TextBoxEditDate.Enabled = False
		Me.TextBoxEditDate.Location = New System.Drawing.Point(578, 409)
		Me.TextBoxEditDate.Name = "TextBoxEditDate"
		Me.TextBoxEditDate.ReadOnly = True
		Me.TextBoxEditDate.Size = New System.Drawing.Size(130, 21)
		Me.TextBoxEditDate.TabIndex = 60
		Me.TextBoxEditDate.TabStop = False
		'
		'LabeTimeStamp
		'
		Me.LabeTimeStamp.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "timestamp", True))
		Me.LabeTimeStamp.Font = New System.Drawing.Font("Times New Roman", 8.0!)
		Me.LabeTimeStamp.ForeColor = System.Drawing.SystemColors.AppWorkspace
		Me.LabeTimeStamp.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.LabeTimeStamp.Location = New System.Drawing.Point(733, 414)
		Me.LabeTimeStamp.Name = "LabeTimeStamp"
		Me.LabeTimeStamp.Size = New System.Drawing.Size(169, 12)
		Me.LabeTimeStamp.TabIndex = 67
		Me.LabeTimeStamp.Text = "时间戳"
		'
		'ProductsTableAdapter
		'
		Me.ProductsTableAdapter.ClearBeforeFill = True
		'
		'RichTextBox6
		'
		Me.RichTextBox6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.RichTextBox6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "fjson", True))
		Me.RichTextBox6.Location = New System.Drawing.Point(492, 322)
		Me.RichTextBox6.Name = "RichTextBox6"
		Me.RichTextBox6.Size = New System.Drawing.Size(438, 71)
		Me.RichTextBox6.TabIndex = 68
		Me.RichTextBox6.Text = ""
		'
		'NumWeight
		'
		Me.NumWeight.DecimalPlaces = 3
		Me.NumWeight.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.NumWeight.ForeColor = System.Drawing.Color.SteelBlue
		Me.NumWeight.Location = New System.Drawing.Point(98, 421)
		Me.NumWeight.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
		Me.NumWeight.Name = "NumWeight"
		Me.NumWeight.Size = New System.Drawing.Size(94, 23)
		Me.NumWeight.TabIndex = 75
		Me.NumWeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'NumSize
		'
		Me.NumSize.DecimalPlaces = 3
		Me.NumSize.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
		Me.NumSize.ForeColor = System.Drawing.Color.SteelBlue
		Me.NumSize.Location = New System.Drawing.Point(98, 393)
		Me.NumSize.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
		Me.NumSize.Name = "NumSize"
		Me.NumSize.Size = New System.Drawing.Size(94, 23)
		Me.NumSize.TabIndex = 74
		Me.NumSize.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label29
		'
		Me.Label29.AutoSize = True
		Me.Label29.Location = New System.Drawing.Point(235, 397)
		Me.Label29.Name = "Label29"
		Me.Label29.Size = New System.Drawing.Size(53, 12)
		Me.Label29.TabIndex = 76
		Me.Label29.Text = "服装鞋帽"
		'
		'TextBoxMU
		'
		Me.TextBoxMU.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.TextBoxMU.Location = New System.Drawing.Point(315, 394)
		Me.TextBoxMU.Name = "TextBoxMU"
		Me.TextBoxMU.Size = New System.Drawing.Size(94, 21)
		Me.TextBoxMU.TabIndex = 77
		'
		'TextBoxpreQty
		'
		Me.TextBoxpreQty.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.TextBoxpreQty.Location = New System.Drawing.Point(315, 421)
		Me.TextBoxpreQty.Name = "TextBoxpreQty"
		Me.TextBoxpreQty.Size = New System.Drawing.Size(94, 21)
		Me.TextBoxpreQty.TabIndex = 78
		'
		'Label30
		'
		Me.Label30.AutoSize = True
		Me.Label30.Location = New System.Drawing.Point(235, 423)
		Me.Label30.Name = "Label30"
		Me.Label30.Size = New System.Drawing.Size(53, 12)
		Me.Label30.TabIndex = 79
		Me.Label30.Text = "计划数量"
		'
		'TextBoxWarehouse
		'
		Me.TextBoxWarehouse.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.TextBoxWarehouse.Location = New System.Drawing.Point(98, 124)
		Me.TextBoxWarehouse.Name = "TextBoxWarehouse"
		Me.TextBoxWarehouse.Size = New System.Drawing.Size(375, 21)
		Me.TextBoxWarehouse.TabIndex = 80
		'
		'RichTextBoxPICS
		'
		Me.RichTextBoxPICS.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.RichTextBoxPICS.Location = New System.Drawing.Point(98, 222)
		Me.RichTextBoxPICS.Name = "RichTextBoxPICS"
		Me.RichTextBoxPICS.Size = New System.Drawing.Size(375, 46)
		Me.RichTextBoxPICS.TabIndex = 82
		Me.RichTextBoxPICS.Text = ""
		'
		'FormProductDetailsMore
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(942, 541)
		Me.Controls.Add(Me.RichTextBoxPICS)
		Me.Controls.Add(Label32)
		Me.Controls.Add(Me.TextBoxWarehouse)
		Me.Controls.Add(Label31)
		Me.Controls.Add(Me.Label30)
		Me.Controls.Add(Me.TextBoxpreQty)
		Me.Controls.Add(Me.TextBoxMU)
		Me.Controls.Add(Me.Label29)
		Me.Controls.Add(Me.NumWeight)
		Me.Controls.Add(Me.NumSize)
		Me.Controls.Add(Label28)
		Me.Controls.Add(Label27)
		Me.Controls.Add(Me.RichTextBox6)
		Me.Controls.Add(Label15)
		Me.Controls.Add(Me.LabeTimeStamp)
		Me.Controls.Add(ProductName3Label)
		Me.Controls.Add(Me.TextBoxEditDate)
		Me.Controls.Add(Me.LinkLabel1)
		Me.Controls.Add(Me.RichTextBox2)
		Me.Controls.Add(Label4)
		Me.Controls.Add(Me.TextBox2)
		Me.Controls.Add(Label3)
		Me.Controls.Add(Me.RemarkRichTextBox)
		Me.Controls.Add(RemarkLabel)
		Me.Controls.Add(Me.TabControl1)
		Me.Controls.Add(Me.ButtonCancel)
		Me.Controls.Add(Me.ButtonOK)
		Me.Controls.Add(Me.BarCodeTextBox)
		Me.Controls.Add(Me.ProductNameTextBox)
		Me.Controls.Add(BarCodeLabel)
		Me.Controls.Add(ProductNameLabel)
		Me.Controls.Add(Me.UserCodeTextBox)
		Me.Controls.Add(UserCodeLabel)
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Name = "FormProductDetailsMore"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "商品附加资料"
		CType(Me.ProductsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
		Me.TabControl1.ResumeLayout(False)
		Me.TabPage6.ResumeLayout(False)
		Me.TabPage6.PerformLayout()
		CType(Me.NumericUpDown10, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.NumericUpDown9, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.NumericUpDown11, System.ComponentModel.ISupportInitialize).EndInit()
		Me.TabPage1.ResumeLayout(False)
		Me.TabPage1.PerformLayout()
		Me.TabPage2.ResumeLayout(False)
		Me.TabPage2.PerformLayout()
		Me.TabPage3.ResumeLayout(False)
		Me.TabPage3.PerformLayout()
		Me.TabPage4.ResumeLayout(False)
		Me.TabPage4.PerformLayout()
		Me.TabPage5.ResumeLayout(False)
		Me.TabPage5.PerformLayout()
		Me.GroupBox1.ResumeLayout(False)
		Me.GroupBox1.PerformLayout()
		CType(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.NumWeight, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.NumSize, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub

    Friend WithEvents ProductsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents JalvitiaDataSet As tienda_Sql.jalvitiaDataSet
    Friend WithEvents ProductsTableAdapter As tienda_Sql.jalvitiaDataSetTableAdapters.ProductsTableAdapter
    Friend WithEvents BarCodeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ProductNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UserCodeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ButtonCancel As System.Windows.Forms.Button
    Friend WithEvents ButtonOK As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents RemarkRichTextBox As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents RichTextBox2 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox3 As System.Windows.Forms.RichTextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents RichTextBox4 As System.Windows.Forms.RichTextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents RichTextBox5 As System.Windows.Forms.RichTextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents TextBoxEditDate As System.Windows.Forms.TextBox
    Friend WithEvents LabeTimeStamp As System.Windows.Forms.Label
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents UnitPriceTextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents UnitPriceTextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents UnitPriceTextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents UnitPriceTextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents RichTextBox6 As System.Windows.Forms.RichTextBox
    Friend WithEvents UnitPriceTextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents UnitPriceTextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents UnitPriceTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents UnitPriceTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBoxDiscountRatio As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents NumericUpDown2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumWeight As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumSize As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents TextBoxMU As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxpreQty As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents TextBoxWarehouse As System.Windows.Forms.TextBox
    Friend WithEvents RichTextBoxPICS As System.Windows.Forms.RichTextBox
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown9 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown11 As System.Windows.Forms.NumericUpDown
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
End Class
End Namespace
