' Holds one order line's data as an entity whose properties are mostly auto-implemented. Only
' ProductName, ProductName2, UnitPrice and Quantity use private backing fields and raise
' PropertyChanged with their own name on each assignment. Bound views therefore refresh only when
' those four change; setting any other property raises no notification.
Imports System.ComponentModel
Namespace tienda_Sql.POS.Models.Entity
Public Class OrderDetails
    Implements INotifyPropertyChanged

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged


    ''' <summary>
    ''' Raises PropertyChanged for the given name, which must match the property name exactly for
    ''' listeners to match it; with no subscribers RaiseEvent does nothing.
    ''' </summary>
    Protected Sub OnPropertyChanged(ByVal name As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(name))
    End Sub

#Region "Persistent Properties"

    Public Property ID As Int32


    ''' <summary>
    ''' Nullable, so a line can exist without any order assigned.
    ''' </summary>
    Public Property OrderID As Int32?


    Public Property ProductID As Int32


    Public Property BarCode As String

    Public Property UserCode As String

    Private _ProductName As String

    Public Property ProductName As String
        Get
            Return _ProductName
        End Get
        Set(ByVal value As String)
            _ProductName = value
            ' Raised after the field is stored, so handlers that read ProductName see the new
            ' value; it fires even when the value is unchanged.
            OnPropertyChanged("ProductName")
        End Set
    End Property

    Private _ProductName2 As String

    Public Property ProductName2 As String
        Get
            Return _ProductName2
        End Get
        Set(ByVal value As String)
            _ProductName2 = value
            OnPropertyChanged("ProductName2")
        End Set
    End Property
    Public Property UnitPricePuchase As Decimal?


    Private _UnitPrice As Decimal
    Public Property UnitPrice As Decimal

        Get
            Return _UnitPrice
        End Get
        Set(ByVal value As Decimal)
            _UnitPrice = value
            OnPropertyChanged("UnitPrice")
        End Set
    End Property

    Public Property Bultos2nd As Int32?


    Public Property Bultos As Int32?

    Public Property QuantityPerUnit2nd As Int32?

    Public Property QuantityPerUnit As Int32?

    Private _Quantity As Decimal
    Public Property Quantity As Decimal
        Get
            Return _Quantity
        End Get
        Set(ByVal value As Decimal)
            _Quantity = value
            ' Quantity is Decimal, so fractional amounts such as 1.5 are kept exactly.
            OnPropertyChanged("Quantity")
        End Set
    End Property

    ''' <summary>
    ''' Discount is Double while the prices are Decimal, so combining them needs an explicit
    ''' conversion.
    ''' </summary>
    Public Property Discount As Double?


    Public Property Tax As Single?


    Public Property TaxC As Decimal?


    Public Property PriceBase As Decimal?


    Public Property PriceIncTax As Decimal?


    Public Property Fjson As String


    Public Property EDiscount As Double?


    Public Property EC As Decimal?


    Public Property Length As Double?


    Public Property Width As Double?


    Public Property Height As Double?


    Public Property Weight As Double?


    Public Property Remark As String


    Public Property Action As String


    Public Property PrnQty As Decimal?


    Public Property PickupLevel As Int32?


    Public Property Option1 As Int32?


    Public Property Remark1 As String


    Public Property EDvip As Int32?


    Public Property DGvip As Int32?



#End Region

End Class
End Namespace
