' Connects eight text boxes of this user control two-way to properties of the single item object
' exposed by the given data service, so editing a box writes straight into that object.
Imports DORVOLIO.Models
Imports DORVOLIO.Services

Namespace tienda_Sql
Public Class UcAdress

    ''' <summary>
    ''' Call once per control: a second call would try to bind each box's Text again, which WinForms
    ''' rejects. The boxes stay tied to the objOneItem instance passed in now, even if the service
    ''' later replaces it.
    ''' </summary>
    Friend Sub 初始化(dataService2 As FacturaSerielInfoDataService)

        ' OnPropertyChanged pushes every keystroke into the object instead of waiting for the box
        ' to lose focus; False turns off formatting.
        Me.TextBoxInvoiceTitle.DataBindings.Add("Text",
                                 dataService2.objOneItem, "InvoiceTitle", False, DataSourceUpdateMode.OnPropertyChanged)

        Me.TextBoxInvoiceTitle2.DataBindings.Add("Text",
                                 dataService2.objOneItem, "InvoiceTitle2", False, DataSourceUpdateMode.OnPropertyChanged)

        Me.TaxNoTextBox.DataBindings.Add("Text",
                                 dataService2.objOneItem, "TaxNumber", False, DataSourceUpdateMode.OnPropertyChanged)

        Me.TextBoxAdress.DataBindings.Add("Text",
                                 dataService2.objOneItem, "Address", False, DataSourceUpdateMode.OnPropertyChanged)

        Me.TextBoxCity.DataBindings.Add("Text",
                                 dataService2.objOneItem, "City", False, DataSourceUpdateMode.OnPropertyChanged)

        Me.TextBoxRegion.DataBindings.Add("Text",
                                 dataService2.objOneItem, "Region", False, DataSourceUpdateMode.OnPropertyChanged)

        Me.TextBoxPostalCode.DataBindings.Add("Text",
                                 dataService2.objOneItem, "PostalCode", False, DataSourceUpdateMode.OnPropertyChanged)

        ' Property names are plain strings, so the compiler does not catch a renamed property on
        ' the item.
        Me.TextBoxPhone.DataBindings.Add("Text",
                                 dataService2.objOneItem, "Phone", False, DataSourceUpdateMode.OnPropertyChanged)
    End Sub
End Class
End Namespace
