' Declares the controls, data components and a few state fields of a Windows Forms screen built
' around product data; its layout, event handlers and logic live in the other parts of this
' partial class. Each control is a Friend WithEvents field, so handlers elsewhere in the class can
' attach through Handles clauses, and code in the same assembly can reach the controls directly.
' The table adapters fill tables of the typed dataset, and binding sources are the layer through
' which grids, text boxes and navigators show those rows and move through them. The private fields
' at the end carry state between handlers.
Imports CashlogyConnectorDLL
Imports Microsoft.Reporting.WinForms 'Report Viewer
Imports System.IO.Ports
Imports System.Math
Imports DORVOLIO.Extensions
Namespace tienda_Sql
    <Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
    Partial Public Class FormOrderPic2013
        Inherits System.Windows.Forms.Form

        ''' <summary>
        ''' Container in which non-visual components such as the timer and binding sources can be
        ''' registered, so that they are disposed together with the form.
        ''' </summary>
        Private components As System.ComponentModel.IContainer

        ''' <summary>
        ''' A BindingNavigator only moves the Position of the BindingSource assigned to it, so a
        ''' grid or text box bound to that same source follows the current row automatically.
        ''' </summary>
        Friend WithEvents ProductsRemoteBindingNavigator As Windows.Forms.BindingNavigator
        Friend WithEvents ProductsRemoteBindingSource As Windows.Forms.BindingSource
        ''' <summary>
        ''' The table adapters declared here are generated for this typed dataset and fill its
        ''' tables. A schema change in jalvitiaDataSet must be matched by regenerated adapters.
        ''' </summary>
        Friend WithEvents JalvitiaDataSet As tienda_Sql.jalvitiaDataSet
        ''' <summary>
        ''' These items fill the navigator's standard slots (count, first, previous, position, next,
        ''' last), whose behaviour comes from the BindingNavigator itself rather than from handlers.
        ''' </summary>
        Friend WithEvents BindingNavigatorCountItem As Windows.Forms.ToolStripLabel
        Friend WithEvents BindingNavigatorMoveFirstItem As Windows.Forms.ToolStripButton
        Friend WithEvents BindingNavigatorMovePreviousItem As Windows.Forms.ToolStripButton
        Friend WithEvents BindingNavigatorSeparator As Windows.Forms.ToolStripSeparator
        Friend WithEvents BindingNavigatorPositionItem As Windows.Forms.ToolStripTextBox
        Friend WithEvents BindingNavigatorSeparator1 As Windows.Forms.ToolStripSeparator
        Friend WithEvents BindingNavigatorMoveNextItem As Windows.Forms.ToolStripButton
        Friend WithEvents BindingNavigatorMoveLastItem As Windows.Forms.ToolStripButton
        Friend WithEvents BindingNavigatorSeparator2 As Windows.Forms.ToolStripSeparator
        ''' <summary>
        ''' Assigning a new adapter instance to a WithEvents field detaches handlers from the old
        ''' instance and attaches them to the new one, which holds for every WithEvents field here.
        ''' </summary>
        Friend WithEvents ProductsRemoteTableAdapter As tienda_Sql.jalvitiaDataSetTableAdapters.ProductsRemoteTableAdapter
        Friend WithEvents ProductsRemoteDataGridViewInit As Windows.Forms.DataGridView
        Friend WithEvents PictureBox1 As Windows.Forms.PictureBox
        Friend WithEvents PictureBox2 As Windows.Forms.PictureBox
        Friend WithEvents PictureBox3 As Windows.Forms.PictureBox
        Friend WithEvents PictureBox4 As Windows.Forms.PictureBox
        Friend WithEvents Label1 As Windows.Forms.Label
        Friend WithEvents Label2 As Windows.Forms.Label
        Friend WithEvents Label3 As Windows.Forms.Label
        Friend WithEvents Label4 As Windows.Forms.Label
        ''' <summary>
        ''' These ToolStrip buttons and the text box are plain items and do nothing unless handlers
        ''' in this class move a binding source themselves.
        ''' </summary>
        Friend WithEvents ButtonFirst As Windows.Forms.ToolStripButton
        Friend WithEvents ButtonPrevious As Windows.Forms.ToolStripButton
        Friend WithEvents ToolStripSeparator2 As Windows.Forms.ToolStripSeparator
        Friend WithEvents ToolStripTextBox1 As Windows.Forms.ToolStripTextBox
        Friend WithEvents ToolStripLabel1 As Windows.Forms.ToolStripLabel
        Friend WithEvents ToolStripSeparator3 As Windows.Forms.ToolStripSeparator
        Friend WithEvents ButtonNext As Windows.Forms.ToolStripButton
        Friend WithEvents ButtonLast As Windows.Forms.ToolStripButton
        Friend WithEvents ToolStripSeparator4 As Windows.Forms.ToolStripSeparator
        Friend WithEvents ToolStripDropDownButton1 As Windows.Forms.ToolStripDropDownButton
        ''' <summary>
        ''' Menu item names are used as they stand; each raises Click independently, so any
        ''' filtering they trigger has to be reset by whichever handler runs next.
        ''' </summary>
        Friend WithEvents 类别ToolStripMenuItem As Windows.Forms.ToolStripMenuItem
        Friend WithEvents 供应商ToolStripMenuItem As Windows.Forms.ToolStripMenuItem
        Friend WithEvents 显示全部ToolStripMenuItem As Windows.Forms.ToolStripMenuItem
        Friend WithEvents ProductsBindingNavigator As Windows.Forms.BindingNavigator
        Friend WithEvents SplitContainer1 As Windows.Forms.SplitContainer
        Friend WithEvents SplitContainer2 As Windows.Forms.SplitContainer
        Friend WithEvents SplitContainer3 As Windows.Forms.SplitContainer
        Friend WithEvents LabelP1 As Windows.Forms.Label
        Friend WithEvents LabelP2 As Windows.Forms.Label
        Friend WithEvents LabelP4 As Windows.Forms.Label
        Friend WithEvents LabelP3 As Windows.Forms.Label
        Friend WithEvents ProductsBindingSource As Windows.Forms.BindingSource
        Friend WithEvents CategoriesTableAdapter As tienda_Sql.jalvitiaDataSetTableAdapters.CategoriesTableAdapter
        Friend WithEvents CategoriesBindingSource As Windows.Forms.BindingSource
        Friend WithEvents ProductsTableAdapter As tienda_Sql.jalvitiaDataSetTableAdapters.ProductsTableAdapter
        ''' <summary>
        ''' A Windows Forms timer raises Tick on the UI thread, so its handler can touch controls
        ''' without Invoke, but a slow handler also blocks the screen.
        ''' </summary>
        Friend WithEvents Timer2 As Windows.Forms.Timer
        Friend WithEvents Products11BindingSource As Windows.Forms.BindingSource
        Friend WithEvents Products1BindingSource As Windows.Forms.BindingSource
        Friend WithEvents Products1TableAdapter As tienda_Sql.jalvitiaDataSetTableAdapters.Products1TableAdapter
        Friend WithEvents Products11TableAdapter As tienda_Sql.jalvitiaDataSetTableAdapters.Products11TableAdapter
        Friend WithEvents PanelUP As Windows.Forms.Panel
        Friend WithEvents TextBox1 As Windows.Forms.TextBox
        Friend WithEvents Label5 As Windows.Forms.Label
        Friend WithEvents PanelP2 As Windows.Forms.Panel
        Friend WithEvents UnitPriceTextBox2 As Windows.Forms.TextBox
        Friend WithEvents QuantityPerUnitTextBox As Windows.Forms.TextBox
        Friend WithEvents ProductName2TextBox As Windows.Forms.TextBox
        Friend WithEvents LabelQuantityPerUnit2nd_2 As Windows.Forms.Label
        Friend WithEvents LabelSize As Windows.Forms.Label
        Friend WithEvents PanelBulto2 As Windows.Forms.Panel
        Friend WithEvents TextBoxQuantityPerUnit As Windows.Forms.TextBox
        Friend WithEvents BarCodeTextBox As Windows.Forms.TextBox
        Friend WithEvents TextBoxPID As Windows.Forms.TextBox
        Friend WithEvents TextBoxQuantityPerUnit2nd As Windows.Forms.TextBox
        Friend WithEvents UserCodeTextBox As Windows.Forms.TextBox
        Friend WithEvents ProductNameTextBox As Windows.Forms.TextBox
        Friend WithEvents TextBoxUnitsInStock As Windows.Forms.TextBox
        Friend WithEvents UnitPriceTextBox As Windows.Forms.TextBox
        Friend WithEvents ButtonHide As Windows.Forms.Button
        Friend WithEvents PicturePictureBox As Windows.Forms.PictureBox
        Friend WithEvents CheckBox1 As Windows.Forms.CheckBox
        Friend WithEvents CheckBoxPrice2 As Windows.Forms.CheckBox
        ''' <summary>
        ''' Clicks arrive through LinkClicked, not Click, so handlers must be wired to that event.
        ''' </summary>
        Friend WithEvents LinkLabelUpdate As Windows.Forms.LinkLabel
        Friend WithEvents CheckBoxOrder2010PIC_showPrice2 As Windows.Forms.CheckBox
        Friend WithEvents CheckBoxOrderPIC2010_Bulto2 As Windows.Forms.CheckBox
        Friend WithEvents CategoryIDComboBox As Windows.Forms.ComboBox
        Friend WithEvents DateTimePicker1 As Windows.Forms.DateTimePicker
        ''' <summary>
        ''' Text is always a String, so quantities and prices shown here must be parsed before
        ''' arithmetic, and decimal parsing follows the current culture's separator.
        ''' </summary>
        Friend WithEvents TextBoxCantidad As Windows.Forms.TextBox
        Friend WithEvents TextBoxFind As Windows.Forms.TextBox
        Friend WithEvents ButtonFind As Windows.Forms.Button
        Friend WithEvents ButtonADD As Windows.Forms.Button
        Friend WithEvents ButtonReset As Windows.Forms.Button
        Friend WithEvents ButtonADDPerdido As Windows.Forms.Button
        Friend WithEvents ProductsRemoteDataGridView As Windows.Forms.DataGridView
        Friend WithEvents ProductID As Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents BarCode As Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents Cantidad As Windows.Forms.DataGridViewTextBoxColumn
        ''' <summary>
        ''' A button column raises CellContentClick on the grid rather than an event of its own, so
        ''' the handler must check the column index before acting on a row, and header clicks arrive
        ''' with a row index of -1.
        ''' </summary>
        Friend WithEvents ColumnDel As Windows.Forms.DataGridViewButtonColumn
        Friend WithEvents price As Windows.Forms.DataGridViewTextBoxColumn
        ''' <summary>
        ''' Image cells display whatever Image object they hold; an empty cell shows the column's
        ''' default image instead of failing.
        ''' </summary>
        Friend WithEvents ColumnPIC As Windows.Forms.DataGridViewImageColumn
        Friend WithEvents PicturePictureBox2 As Windows.Forms.PictureBox
        ''' <summary>
        ''' PowerPacks shapes cannot be placed directly on a form; RectangleShape1 is drawn only
        ''' inside this container control, which must stay in the form's Controls collection.
        ''' </summary>
        Friend WithEvents ShapeContainer1 As PowerPacks.ShapeContainer
        Friend WithEvents RectangleShape1 As PowerPacks.RectangleShape
        Friend WithEvents LabelTOTAL As Windows.Forms.Label
        Friend WithEvents CheckBox2 As Windows.Forms.CheckBox
        Friend WithEvents CheckBox4 As Windows.Forms.CheckBox
        Friend WithEvents CheckBox3 As Windows.Forms.CheckBox
        Friend WithEvents CheckBox5 As Windows.Forms.CheckBox
        Friend WithEvents ProductID1 As Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents BarCode1 As Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents UnitPrice1 As Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents LinkLabelConfig As Windows.Forms.LinkLabel
        Friend WithEvents ProductIDDataGridViewTextBoxColumn As Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents BarCodeDataGridViewTextBoxColumn As Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents UserCodeDataGridViewTextBoxColumn As Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents ProductNameDataGridViewTextBoxColumn As Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents PricePurchaseDataGridViewTextBoxColumn As Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents UnitPriceDataGridViewTextBoxColumn As Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents DiscountDataGridViewTextBoxColumn As Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents QuantityPerUnit2ndDataGridViewTextBoxColumn As Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents QuantityPerUnitDataGridViewTextBoxColumn As Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents UnitsInStockDataGridViewTextBoxColumn As Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents UnitPrice2DataGridViewTextBoxColumn As Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents ProductName3DataGridViewTextBoxColumn As Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents UnitPrice3DataGridViewTextBoxColumn As Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents UnitPrice4DataGridViewTextBoxColumn As Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents SupplierIDDataGridViewTextBoxColumn As Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents Units2InStockDataGridViewTextBoxColumn As Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents Units3InStockDataGridViewTextBoxColumn As Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents DtoExipDateDataGridViewTextBoxColumn As Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents ProductName4DataGridViewTextBoxColumn As Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents ProductName2DataGridViewTextBoxColumn As Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents CategoryIDDataGridViewTextBoxColumn As Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents Button1 As Windows.Forms.Button

        ''' <summary>
        ''' Class-level Dim makes these fields Private; until assigned they are Nothing, so
        ''' concatenating them acts as an empty string, but calling a method on them throws
        ''' NullReferenceException.
        ''' </summary>
        Dim CRLF2 As String
        Dim msg1, msg2 As String
        Dim Out_mem As Boolean 'Sirve para sacar todos los datos de la Memoria si es true.
        ''' <summary>
        ''' Both flags start as False when the form is constructed and change only through code
        ''' elsewhere in this class.
        ''' </summary>
        Dim init As Boolean
        Dim test_add As Boolean


        ''' <summary>
        ''' Declared without an initializer, so it is Nothing until assigned, and any logging call
        ''' made before then throws NullReferenceException.
        ''' </summary>
        Friend _log As DORVOLIO.Services.POSLogService

    End Class

End Namespace
