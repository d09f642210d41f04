Imports Microsoft.Reporting.WinForms

Partial Public Class 手撸控件

    Partial Class 打印大票
        Inherits System.Windows.Forms.Form

        Private WithEvents myForm As New Form
        Private WithEvents btn As New Button
        Friend WithEvents ButtonPrint As New Button
        Friend WithEvents ReportDataSource3 As New ReportDataSource
        Friend WithEvents ReportDataSource4 As New ReportDataSource
        Friend WithEvents DataTableA4BindingSource As New BindingSource
        Friend WithEvents CustomersBindingSource As New BindingSource
        Friend WithEvents OrdersBindingSource As New BindingSource
        Friend WithEvents Order_Details_TicketBindingSource As New BindingSource
        Friend WithEvents OrderDetails_TaxDataGridView As New DataGridView
        Friend WithEvents CustomerIDTextBox As New Label
        Friend WithEvents FacturaIDTextBox As New Label
        Friend WithEvents EmployeTextBox As New Label
        Friend WithEvents SubTotalTextBox As New Label
        Friend WithEvents RequiredDateDateTimePicker As New DateTimePicker
        Friend WithEvents DateTimePickerOrderDate As New DateTimePicker
        Friend WithEvents OrderIDTextBox As New Label
        Friend WithEvents F3 As New Label
        Friend WithEvents F2 As New Label
        Friend WithEvents AlbaranIDTextBox As New Label
        Friend WithEvents PhoneTextBox As New Label
        Friend WithEvents LabelRemark As New Label
        Friend WithEvents TextBoxCash As New Label
        Friend WithEvents TextBoxVISA As New Label
        Friend WithEvents TextBoxPayOthers As New Label
        Friend WithEvents TextBoxBank As New Label
        Friend WithEvents CompanyNameTextBox As New Label
        Friend WithEvents AddressTextBox As New Label
        Friend WithEvents LabelContactName As New Label
        Friend WithEvents PostalCodeTextBox As New Label
        Friend WithEvents AddressNumberTextBox As New Label
        Friend WithEvents CityTextBox As New Label
        Friend WithEvents RegionTextBox As New Label
        Friend WithEvents PayModeTextBox As New Label
        Friend WithEvents TaxNumberTextBox As New Label
        Friend WithEvents LabelTaxNo2 As New Label
        Friend WithEvents TextBoxBase As New Label
        Friend WithEvents TextBoxTax As New Label
        Friend WithEvents TextBoxAttachTax As New Label
        Friend WithEvents DiscountTextBox As New Label
        Friend WithEvents DtoTotalTextBox As New Label
        Friend WithEvents TextBoxAtttt As New Label
        Friend WithEvents TaxIncludeCheckBox As New CheckBox
        Friend WithEvents Label2 As New Label
        Friend WithEvents TextBoxTaxType As New Label
        Friend WithEvents ReportViewer1 As New ReportViewer

        Private Sub InitializeComponent()
            Init()
        End Sub

    End Class

End Class
