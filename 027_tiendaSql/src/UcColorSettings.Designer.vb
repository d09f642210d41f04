Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class UcColorSettings
        Inherits System.Windows.Forms.UserControl

        'UserControl 重写 Dispose，以清理组件列表。
        <System.Diagnostics.DebuggerNonUserCode()>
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
        <System.Diagnostics.DebuggerStepThrough()>
        Private Sub InitializeComponent()
        Dim Label108 As Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UcColorSettings))
        Me.SetColor_ComboBoxGlobal = New System.Windows.Forms.ComboBox()
        Me.SetColor_LinkLabelSetAll = New System.Windows.Forms.LinkLabel()
        Me.SetColor_LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.SetColor_ButtonReset = New System.Windows.Forms.Button()
        Me.SetColor_ComboBoxConfig = New System.Windows.Forms.ComboBox()
        Me.SetColor_ComboBoxReport = New System.Windows.Forms.ComboBox()
        Me.SetColor_ComboBoxProduct = New System.Windows.Forms.ComboBox()
        Me.SetColor_ComboBoxCustomer = New System.Windows.Forms.ComboBox()
        Me.SetColor_ComboBoxPurchaseList = New System.Windows.Forms.ComboBox()
        Me.SetColor_ComboBoxPurchase = New System.Windows.Forms.ComboBox()
        Me.SetColor_ComboBoxOrderList = New System.Windows.Forms.ComboBox()
        Me.SetColor_ComboBoxOrder = New System.Windows.Forms.ComboBox()
        Me.SetColor_ButtonSet = New System.Windows.Forms.Button()
        Me.SetColor_ComboBoxLogin = New System.Windows.Forms.ComboBox()
        Label108 = New System.Windows.Forms.Label()
        Dim SetColor_LabelCFG As System.Windows.Forms.Label
        Dim SetColor_LabelReport As System.Windows.Forms.Label
        Dim SetColor_LabelProduct As System.Windows.Forms.Label
        Dim SetColor_LabelCus As System.Windows.Forms.Label
        Dim SetColor_LabelPurcharseList As System.Windows.Forms.Label
        Dim SetColor_LabelPurchase As System.Windows.Forms.Label
        Dim SetColor_LabelPrdersList As System.Windows.Forms.Label
        Dim SetColor_LabelOrders As System.Windows.Forms.Label
        Dim SetColor_LabelLogin As System.Windows.Forms.Label
        SetColor_LabelCFG = New System.Windows.Forms.Label()
        SetColor_LabelReport = New System.Windows.Forms.Label()
        SetColor_LabelProduct = New System.Windows.Forms.Label()
        SetColor_LabelCus = New System.Windows.Forms.Label()
        SetColor_LabelPurcharseList = New System.Windows.Forms.Label()
        SetColor_LabelPurchase = New System.Windows.Forms.Label()
        SetColor_LabelPrdersList = New System.Windows.Forms.Label()
        SetColor_LabelOrders = New System.Windows.Forms.Label()
        SetColor_LabelLogin = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label108
        '
        resources.ApplyResources(Label108, "Label108")
        Label108.Name = "Label108"
        '
        'SetColor_LabelCFG
        '
        resources.ApplyResources(SetColor_LabelCFG, "SetColor_LabelCFG")
        SetColor_LabelCFG.Name = "SetColor_LabelCFG"
        '
        'SetColor_LabelReport
        '
        resources.ApplyResources(SetColor_LabelReport, "SetColor_LabelReport")
        SetColor_LabelReport.Name = "SetColor_LabelReport"
        '
        'SetColor_LabelProduct
        '
        resources.ApplyResources(SetColor_LabelProduct, "SetColor_LabelProduct")
        SetColor_LabelProduct.Name = "SetColor_LabelProduct"
        '
        'SetColor_LabelCus
        '
        resources.ApplyResources(SetColor_LabelCus, "SetColor_LabelCus")
        SetColor_LabelCus.Name = "SetColor_LabelCus"
        '
        'SetColor_LabelPurcharseList
        '
        resources.ApplyResources(SetColor_LabelPurcharseList, "SetColor_LabelPurcharseList")
        SetColor_LabelPurcharseList.Name = "SetColor_LabelPurcharseList"
        '
        'SetColor_LabelPurchase
        '
        resources.ApplyResources(SetColor_LabelPurchase, "SetColor_LabelPurchase")
        SetColor_LabelPurchase.Name = "SetColor_LabelPurchase"
        '
        'SetColor_LabelPrdersList
        '
        resources.ApplyResources(SetColor_LabelPrdersList, "SetColor_LabelPrdersList")
        SetColor_LabelPrdersList.Name = "SetColor_LabelPrdersList"
        '
        'SetColor_LabelOrders
        '
        resources.ApplyResources(SetColor_LabelOrders, "SetColor_LabelOrders")
        SetColor_LabelOrders.Name = "SetColor_LabelOrders"
        '
        'SetColor_LabelLogin
        '
        resources.ApplyResources(SetColor_LabelLogin, "SetColor_LabelLogin")
        SetColor_LabelLogin.Name = "SetColor_LabelLogin"
        '
        'SetColor_ComboBoxGlobal
        '
        resources.ApplyResources(Me.SetColor_ComboBoxGlobal, "SetColor_ComboBoxGlobal")
        Me.SetColor_ComboBoxGlobal.FormattingEnabled = True
        Me.SetColor_ComboBoxGlobal.Name = "SetColor_ComboBoxGlobal"
        '
        'SetColor_LinkLabelSetAll
        '
        resources.ApplyResources(Me.SetColor_LinkLabelSetAll, "SetColor_LinkLabelSetAll")
        Me.SetColor_LinkLabelSetAll.Name = "SetColor_LinkLabelSetAll"
        Me.SetColor_LinkLabelSetAll.TabStop = True
        '
        'SetColor_LinkLabel1
        '
        resources.ApplyResources(Me.SetColor_LinkLabel1, "SetColor_LinkLabel1")
        Me.SetColor_LinkLabel1.Name = "SetColor_LinkLabel1"
        Me.SetColor_LinkLabel1.TabStop = True
        '
        'SetColor_ButtonReset
        '
        resources.ApplyResources(Me.SetColor_ButtonReset, "SetColor_ButtonReset")
        Me.SetColor_ButtonReset.Name = "SetColor_ButtonReset"
        Me.SetColor_ButtonReset.UseVisualStyleBackColor = True
        '
        'SetColor_ComboBoxConfig
        '
        resources.ApplyResources(Me.SetColor_ComboBoxConfig, "SetColor_ComboBoxConfig")
        Me.SetColor_ComboBoxConfig.FormattingEnabled = True
        Me.SetColor_ComboBoxConfig.Name = "SetColor_ComboBoxConfig"
        '
        'SetColor_ComboBoxReport
        '
        resources.ApplyResources(Me.SetColor_ComboBoxReport, "SetColor_ComboBoxReport")
        Me.SetColor_ComboBoxReport.FormattingEnabled = True
        Me.SetColor_ComboBoxReport.Name = "SetColor_ComboBoxReport"
        '
        'SetColor_ComboBoxProduct
        '
        resources.ApplyResources(Me.SetColor_ComboBoxProduct, "SetColor_ComboBoxProducts")
        Me.SetColor_ComboBoxProduct.FormattingEnabled = True
        Me.SetColor_ComboBoxProduct.Name = "SetColor_ComboBoxProduct"
        '
        'SetColor_ComboBoxCustomer
        '
        resources.ApplyResources(Me.SetColor_ComboBoxCustomer, "SetColor_ComboBoxCus")
        Me.SetColor_ComboBoxCustomer.FormattingEnabled = True
        Me.SetColor_ComboBoxCustomer.Name = "SetColor_ComboBoxCustomer"
        '
        'SetColor_ComboBoxPurchaseList
        '
        resources.ApplyResources(Me.SetColor_ComboBoxPurchaseList, "SetColor_ComboBoxPurchaseList")
        Me.SetColor_ComboBoxPurchaseList.FormattingEnabled = True
        Me.SetColor_ComboBoxPurchaseList.Name = "SetColor_ComboBoxPurchaseList"
        '
        'SetColor_ComboBoxPurchase
        '
        resources.ApplyResources(Me.SetColor_ComboBoxPurchase, "SetColor_ComboBoxPurchase")
        Me.SetColor_ComboBoxPurchase.FormattingEnabled = True
        Me.SetColor_ComboBoxPurchase.Name = "SetColor_ComboBoxPurchase"
        '
        'SetColor_ComboBoxOrderList
        '
        resources.ApplyResources(Me.SetColor_ComboBoxOrderList, "SetColor_ComboBoxOrdersList")
        Me.SetColor_ComboBoxOrderList.FormattingEnabled = True
        Me.SetColor_ComboBoxOrderList.Name = "SetColor_ComboBoxOrderList"
        '
        'SetColor_ComboBoxOrder
        '
        resources.ApplyResources(Me.SetColor_ComboBoxOrder, "SetColor_ComboBoxOrders")
        Me.SetColor_ComboBoxOrder.FormattingEnabled = True
        Me.SetColor_ComboBoxOrder.Name = "SetColor_ComboBoxOrder"
        '
        'SetColor_ButtonSet
        '
        resources.ApplyResources(Me.SetColor_ButtonSet, "SetColor_ButtonSet")
        Me.SetColor_ButtonSet.Name = "SetColor_ButtonSet"
        Me.SetColor_ButtonSet.UseVisualStyleBackColor = True
        '
        'SetColor_ComboBoxLogin
        '
        resources.ApplyResources(Me.SetColor_ComboBoxLogin, "SetColor_ComboBoxLogin")
        Me.SetColor_ComboBoxLogin.FormattingEnabled = True
        Me.SetColor_ComboBoxLogin.Name = "SetColor_ComboBoxLogin"
        '
        'ColorSettings
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.SetColor_LinkLabelSetAll)
        Me.Controls.Add(Label108)
        Me.Controls.Add(Me.SetColor_ComboBoxGlobal)
        Me.Controls.Add(Me.SetColor_LinkLabel1)
        Me.Controls.Add(Me.SetColor_ButtonReset)
        Me.Controls.Add(SetColor_LabelCFG)
        Me.Controls.Add(Me.SetColor_ComboBoxConfig)
        Me.Controls.Add(SetColor_LabelReport)
        Me.Controls.Add(Me.SetColor_ComboBoxReport)
        Me.Controls.Add(SetColor_LabelProduct)
        Me.Controls.Add(Me.SetColor_ComboBoxProduct)
        Me.Controls.Add(SetColor_LabelCus)
        Me.Controls.Add(Me.SetColor_ComboBoxCustomer)
        Me.Controls.Add(SetColor_LabelPurcharseList)
        Me.Controls.Add(Me.SetColor_ComboBoxPurchaseList)
        Me.Controls.Add(SetColor_LabelPurchase)
        Me.Controls.Add(Me.SetColor_ComboBoxPurchase)
        Me.Controls.Add(SetColor_LabelPrdersList)
        Me.Controls.Add(Me.SetColor_ComboBoxOrderList)
        Me.Controls.Add(SetColor_LabelOrders)
        Me.Controls.Add(Me.SetColor_ComboBoxOrder)
        Me.Controls.Add(Me.SetColor_ButtonSet)
        Me.Controls.Add(SetColor_LabelLogin)
        Me.Controls.Add(Me.SetColor_ComboBoxLogin)
        Me.Name = "ColorSettings"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SetColor_ComboBoxGlobal As ComboBox
    Friend WithEvents SetColor_LinkLabelSetAll As LinkLabel
    Friend WithEvents SetColor_LinkLabel1 As LinkLabel
    Friend WithEvents SetColor_ButtonReset As Button
    Friend WithEvents SetColor_ComboBoxConfig As ComboBox
    Friend WithEvents SetColor_ComboBoxReport As ComboBox
    Friend WithEvents SetColor_ComboBoxProduct As ComboBox
    Friend WithEvents SetColor_ComboBoxCustomer As ComboBox
    Friend WithEvents SetColor_ComboBoxPurchaseList As ComboBox
    Friend WithEvents SetColor_ComboBoxPurchase As ComboBox
    Friend WithEvents SetColor_ComboBoxOrderList As ComboBox
    Friend WithEvents SetColor_ComboBoxOrder As ComboBox
    Friend WithEvents SetColor_ButtonSet As Button
    Friend WithEvents SetColor_ComboBoxLogin As ComboBox
End Class
End Namespace
