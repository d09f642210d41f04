Namespace DORVOLIO.vb
''' <summary>
''' The rights of the user who logged in (FormLogin fills them from his row of the Config table,
''' the employees' logins). Before a login every right is False.
''' </summary>
Public NotInheritable Class AuthoritysOld
    Public Shared Config As Boolean
    Public Shared ReportMonth As Boolean
    Public Shared ReportHide As Boolean
    Public Shared OrderList As Boolean
    Public Shared DelDB As Boolean
    Public Shared Sale_Product_Customer As Boolean
    Public Shared Purchase_PricePurchase As Boolean
    Public Shared CustomerPay As Boolean
End Class
End Namespace
