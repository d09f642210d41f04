Namespace tienda_Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormPucharsePreBarcodeLoad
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormPucharsePreBarcodeLoad))
        Me.PuechasePreBarcodeBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.PuechasePreBarcodeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.JalvitiaDataSet = New tienda_Sql.jalvitiaDataSet()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.PuechasePreBarcodeBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.PuechasePreBarcodeDataGridView = New System.Windows.Forms.DataGridView()
        Me.PuechasePreBarcodeTableAdapter = New tienda_Sql.jalvitiaDataSetTableAdapters.PuechasePreBarcodeTableAdapter()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.PurchaseID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PricePurchase = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Barcode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Date1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ShelfLifeDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Sale = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Remark = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.PuechasePreBarcodeBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PuechasePreBarcodeBindingNavigator.SuspendLayout()
        CType(Me.PuechasePreBarcodeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PuechasePreBarcodeDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PuechasePreBarcodeBindingNavigator
        '
        Me.PuechasePreBarcodeBindingNavigator.AccessibleDescription = Nothing
        Me.PuechasePreBarcodeBindingNavigator.AccessibleName = Nothing
        Me.PuechasePreBarcodeBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        resources.ApplyResources(Me.PuechasePreBarcodeBindingNavigator, "PuechasePreBarcodeBindingNavigator")
        Me.PuechasePreBarcodeBindingNavigator.BackgroundImage = Nothing
        Me.PuechasePreBarcodeBindingNavigator.BindingSource = Me.PuechasePreBarcodeBindingSource
        Me.PuechasePreBarcodeBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.PuechasePreBarcodeBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.PuechasePreBarcodeBindingNavigator.Font = Nothing
        Me.PuechasePreBarcodeBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.PuechasePreBarcodeBindingNavigatorSaveItem, Me.ToolStripButton1})
        Me.PuechasePreBarcodeBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.PuechasePreBarcodeBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.PuechasePreBarcodeBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.PuechasePreBarcodeBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.PuechasePreBarcodeBindingNavigator.Name = "PuechasePreBarcodeBindingNavigator"
        Me.PuechasePreBarcodeBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.AccessibleDescription = Nothing
        Me.BindingNavigatorAddNewItem.AccessibleName = Nothing
        resources.ApplyResources(Me.BindingNavigatorAddNewItem, "BindingNavigatorAddNewItem")
        Me.BindingNavigatorAddNewItem.BackgroundImage = Nothing
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        '
        'PuechasePreBarcodeBindingSource
        '
        Me.PuechasePreBarcodeBindingSource.DataMember = "PuechasePreBarcode"
        Me.PuechasePreBarcodeBindingSource.DataSource = Me.JalvitiaDataSet
        '
        'JalvitiaDataSet
        '
        Me.JalvitiaDataSet.DataSetName = "jalvitiaDataSet"
        Me.JalvitiaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.AccessibleDescription = Nothing
        Me.BindingNavigatorCountItem.AccessibleName = Nothing
        resources.ApplyResources(Me.BindingNavigatorCountItem, "BindingNavigatorCountItem")
        Me.BindingNavigatorCountItem.BackgroundImage = Nothing
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.AccessibleDescription = Nothing
        Me.BindingNavigatorDeleteItem.AccessibleName = Nothing
        resources.ApplyResources(Me.BindingNavigatorDeleteItem, "BindingNavigatorDeleteItem")
        Me.BindingNavigatorDeleteItem.BackgroundImage = Nothing
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.AccessibleDescription = Nothing
        Me.BindingNavigatorMoveFirstItem.AccessibleName = Nothing
        resources.ApplyResources(Me.BindingNavigatorMoveFirstItem, "BindingNavigatorMoveFirstItem")
        Me.BindingNavigatorMoveFirstItem.BackgroundImage = Nothing
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.AccessibleDescription = Nothing
        Me.BindingNavigatorMovePreviousItem.AccessibleName = Nothing
        resources.ApplyResources(Me.BindingNavigatorMovePreviousItem, "BindingNavigatorMovePreviousItem")
        Me.BindingNavigatorMovePreviousItem.BackgroundImage = Nothing
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.AccessibleDescription = Nothing
        Me.BindingNavigatorSeparator.AccessibleName = Nothing
        resources.ApplyResources(Me.BindingNavigatorSeparator, "BindingNavigatorSeparator")
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleDescription = Nothing
        resources.ApplyResources(Me.BindingNavigatorPositionItem, "BindingNavigatorPositionItem")
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.AccessibleDescription = Nothing
        Me.BindingNavigatorSeparator1.AccessibleName = Nothing
        resources.ApplyResources(Me.BindingNavigatorSeparator1, "BindingNavigatorSeparator1")
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.AccessibleDescription = Nothing
        Me.BindingNavigatorMoveNextItem.AccessibleName = Nothing
        resources.ApplyResources(Me.BindingNavigatorMoveNextItem, "BindingNavigatorMoveNextItem")
        Me.BindingNavigatorMoveNextItem.BackgroundImage = Nothing
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.AccessibleDescription = Nothing
        Me.BindingNavigatorMoveLastItem.AccessibleName = Nothing
        resources.ApplyResources(Me.BindingNavigatorMoveLastItem, "BindingNavigatorMoveLastItem")
        Me.BindingNavigatorMoveLastItem.BackgroundImage = Nothing
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.AccessibleDescription = Nothing
        Me.BindingNavigatorSeparator2.AccessibleName = Nothing
        resources.ApplyResources(Me.BindingNavigatorSeparator2, "BindingNavigatorSeparator2")
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        '
        'PuechasePreBarcodeBindingNavigatorSaveItem
        '
        Me.PuechasePreBarcodeBindingNavigatorSaveItem.AccessibleDescription = Nothing
        Me.PuechasePreBarcodeBindingNavigatorSaveItem.AccessibleName = Nothing
        resources.ApplyResources(Me.PuechasePreBarcodeBindingNavigatorSaveItem, "PuechasePreBarcodeBindingNavigatorSaveItem")
        Me.PuechasePreBarcodeBindingNavigatorSaveItem.BackgroundImage = Nothing
        Me.PuechasePreBarcodeBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PuechasePreBarcodeBindingNavigatorSaveItem.Name = "PuechasePreBarcodeBindingNavigatorSaveItem"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.AccessibleDescription = Nothing
        Me.ToolStripButton1.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripButton1, "ToolStripButton1")
        Me.ToolStripButton1.BackgroundImage = Nothing
        Me.ToolStripButton1.Name = "ToolStripButton1"
        '
        'PuechasePreBarcodeDataGridView
        '
        Me.PuechasePreBarcodeDataGridView.AccessibleDescription = Nothing
        Me.PuechasePreBarcodeDataGridView.AccessibleName = Nothing
        Me.PuechasePreBarcodeDataGridView.AllowUserToAddRows = False
        resources.ApplyResources(Me.PuechasePreBarcodeDataGridView, "PuechasePreBarcodeDataGridView")
        Me.PuechasePreBarcodeDataGridView.AutoGenerateColumns = False
        Me.PuechasePreBarcodeDataGridView.BackgroundImage = Nothing
        Me.PuechasePreBarcodeDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.PuechasePreBarcodeDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PurchaseID, Me.ProductID, Me.PricePurchase, Me.Barcode, Me.Date1, Me.ShelfLifeDate, Me.Sale, Me.Remark})
        Me.PuechasePreBarcodeDataGridView.DataSource = Me.PuechasePreBarcodeBindingSource
        Me.PuechasePreBarcodeDataGridView.Font = Nothing
        Me.PuechasePreBarcodeDataGridView.Name = "PuechasePreBarcodeDataGridView"
        Me.PuechasePreBarcodeDataGridView.ReadOnly = True
        Me.PuechasePreBarcodeDataGridView.RowTemplate.Height = 23
        '
        'PuechasePreBarcodeTableAdapter
        '
        Me.PuechasePreBarcodeTableAdapter.ClearBeforeFill = True
        '
        'Button1
        '
        Me.Button1.AccessibleDescription = Nothing
        Me.Button1.AccessibleName = Nothing
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.BackgroundImage = Nothing
        Me.Button1.Font = Nothing
        Me.Button1.Name = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'PurchaseID
        '
        Me.PurchaseID.DataPropertyName = "PurchaseID"
        resources.ApplyResources(Me.PurchaseID, "PurchaseID")
        Me.PurchaseID.Name = "PurchaseID"
        Me.PurchaseID.ReadOnly = True
        '
        'ProductID
        '
        Me.ProductID.DataPropertyName = "ProductID"
        resources.ApplyResources(Me.ProductID, "ProductID")
        Me.ProductID.Name = "ProductID"
        Me.ProductID.ReadOnly = True
        '
        'PricePurchase
        '
        Me.PricePurchase.DataPropertyName = "PricePurchase"
        resources.ApplyResources(Me.PricePurchase, "PricePurchase")
        Me.PricePurchase.Name = "PricePurchase"
        Me.PricePurchase.ReadOnly = True
        '
        'Barcode
        '
        Me.Barcode.DataPropertyName = "Barcode"
        resources.ApplyResources(Me.Barcode, "Barcode")
        Me.Barcode.Name = "Barcode"
        Me.Barcode.ReadOnly = True
        '
        'Date1
        '
        Me.Date1.DataPropertyName = "Date"
        resources.ApplyResources(Me.Date1, "Date1")
        Me.Date1.Name = "Date1"
        Me.Date1.ReadOnly = True
        '
        'ShelfLifeDate
        '
        Me.ShelfLifeDate.DataPropertyName = "ShelfLifeDate"
        resources.ApplyResources(Me.ShelfLifeDate, "ShelfLifeDate")
        Me.ShelfLifeDate.Name = "ShelfLifeDate"
        Me.ShelfLifeDate.ReadOnly = True
        '
        'Sale
        '
        Me.Sale.DataPropertyName = "Sale"
        resources.ApplyResources(Me.Sale, "Sale")
        Me.Sale.Name = "Sale"
        Me.Sale.ReadOnly = True
        '
        'Remark
        '
        Me.Remark.DataPropertyName = "Remark"
        resources.ApplyResources(Me.Remark, "Remark")
        Me.Remark.Name = "Remark"
        Me.Remark.ReadOnly = True
        '
        'FormPucharsePreBarcodeLoad
        '
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Nothing
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.PuechasePreBarcodeDataGridView)
        Me.Controls.Add(Me.PuechasePreBarcodeBindingNavigator)
        Me.Font = Nothing
        Me.Icon = Nothing
        Me.Name = "FormPucharsePreBarcodeLoad"
        CType(Me.PuechasePreBarcodeBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PuechasePreBarcodeBindingNavigator.ResumeLayout(False)
        Me.PuechasePreBarcodeBindingNavigator.PerformLayout()
        CType(Me.PuechasePreBarcodeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PuechasePreBarcodeDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents JalvitiaDataSet As jalvitiaDataSet
    Friend WithEvents PuechasePreBarcodeBindingSource As BindingSource
    Friend WithEvents PuechasePreBarcodeTableAdapter As jalvitiaDataSetTableAdapters.PuechasePreBarcodeTableAdapter
    Friend WithEvents PuechasePreBarcodeBindingNavigator As BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As ToolStripSeparator
    Friend WithEvents PuechasePreBarcodeBindingNavigatorSaveItem As ToolStripButton
    Friend WithEvents PuechasePreBarcodeDataGridView As DataGridView
    Friend WithEvents ToolStripButton1 As ToolStripButton
    Friend WithEvents Button1 As Button
    Friend WithEvents PurchaseID As DataGridViewTextBoxColumn
    Friend WithEvents ProductID As DataGridViewTextBoxColumn
    Friend WithEvents PricePurchase As DataGridViewTextBoxColumn
    Friend WithEvents Barcode As DataGridViewTextBoxColumn
    Friend WithEvents Date1 As DataGridViewTextBoxColumn
    Friend WithEvents ShelfLifeDate As DataGridViewTextBoxColumn
    Friend WithEvents Sale As DataGridViewCheckBoxColumn
    Friend WithEvents Remark As DataGridViewTextBoxColumn
End Class
End Namespace
