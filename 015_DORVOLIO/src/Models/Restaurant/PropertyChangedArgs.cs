using System.ComponentModel;

namespace DORVOLIO.Models.Restaurant
{
    /// <summary>
    /// Cached change notices of the properties that raise them through this class.
    /// </summary>
    internal static class Columns
    {
        internal static readonly PropertyChangedEventArgs AddID = new PropertyChangedEventArgs("AddID");
        internal static readonly PropertyChangedEventArgs Adds = new PropertyChangedEventArgs("Adds");
        internal static readonly PropertyChangedEventArgs Allergens = new PropertyChangedEventArgs("Allergens");
        internal static readonly PropertyChangedEventArgs Image = new PropertyChangedEventArgs("Image");
        internal static readonly PropertyChangedEventArgs Name = new PropertyChangedEventArgs("Name");
        internal static readonly PropertyChangedEventArgs NameCompact = new PropertyChangedEventArgs("NameCompact");
        internal static readonly PropertyChangedEventArgs NameES = new PropertyChangedEventArgs("NameES");
        internal static readonly PropertyChangedEventArgs OptionID = new PropertyChangedEventArgs("OptionID");
        internal static readonly PropertyChangedEventArgs Picture = new PropertyChangedEventArgs("Picture");
        internal static readonly PropertyChangedEventArgs PrintChannels = new PropertyChangedEventArgs("PrintChannels");
        internal static readonly PropertyChangedEventArgs ProductID = new PropertyChangedEventArgs("ProductID");
        internal static readonly PropertyChangedEventArgs UnitPrice = new PropertyChangedEventArgs("UnitPrice");
        internal static readonly PropertyChangedEventArgs UserCode = new PropertyChangedEventArgs("UserCode");
    }

    /// <summary>
    /// Cached change notices of the properties that raise them through this class.
    /// </summary>
    internal static class _
    {
        internal static readonly PropertyChangedEventArgs AppOrderDetailLite = new PropertyChangedEventArgs("AppOrderDetailLite");
        internal static readonly PropertyChangedEventArgs ClientInfo = new PropertyChangedEventArgs("ClientInfo");
        internal static readonly PropertyChangedEventArgs DeletePicture = new PropertyChangedEventArgs("DeletePicture");
        internal static readonly PropertyChangedEventArgs FingerCode = new PropertyChangedEventArgs("FingerCode");
        internal static readonly PropertyChangedEventArgs ID = new PropertyChangedEventArgs("ID");
        internal static readonly PropertyChangedEventArgs IconSelectedItem = new PropertyChangedEventArgs("IconSelectedItem");
        internal static readonly PropertyChangedEventArgs IsBackgroundColorWhite = new PropertyChangedEventArgs("IsBackgroundColorWhite");
        internal static readonly PropertyChangedEventArgs IsBackgroundColorWhiteWhenFormatJpg = new PropertyChangedEventArgs("IsBackgroundColorWhiteWhenFormatJpg");
        internal static readonly PropertyChangedEventArgs IsFormatJpg = new PropertyChangedEventArgs("IsFormatJpg");
        internal static readonly PropertyChangedEventArgs Name = new PropertyChangedEventArgs("Name");
        internal static readonly PropertyChangedEventArgs OrderDate = new PropertyChangedEventArgs("OrderDate");
        internal static readonly PropertyChangedEventArgs OrderDetailss = new PropertyChangedEventArgs("OrderDetailss");
        internal static readonly PropertyChangedEventArgs OrderID = new PropertyChangedEventArgs("OrderID");
        internal static readonly PropertyChangedEventArgs Picture = new PropertyChangedEventArgs("Picture");
        internal static readonly PropertyChangedEventArgs PictureID = new PropertyChangedEventArgs("PictureID");
        internal static readonly PropertyChangedEventArgs PictureItem = new PropertyChangedEventArgs("PictureItem");
        internal static readonly PropertyChangedEventArgs PictureUrl = new PropertyChangedEventArgs("PictureUrl");
        internal static readonly PropertyChangedEventArgs Printer = new PropertyChangedEventArgs("Printer");
        internal static readonly PropertyChangedEventArgs PrinterID = new PropertyChangedEventArgs("PrinterID");
        internal static readonly PropertyChangedEventArgs Purchases = new PropertyChangedEventArgs("Purchases");
        internal static readonly PropertyChangedEventArgs Quantity = new PropertyChangedEventArgs("Quantity");
        internal static readonly PropertyChangedEventArgs Type = new PropertyChangedEventArgs("Type");
        internal static readonly PropertyChangedEventArgs UnitPrice = new PropertyChangedEventArgs("UnitPrice");
        internal static readonly PropertyChangedEventArgs UserCode = new PropertyChangedEventArgs("UserCode");
    }

    /// <summary>
    /// Cached change notices of the properties that raise them through this class.
    /// </summary>
    internal static class ecCustomers
    {
        internal static readonly PropertyChangedEventArgs Address = new PropertyChangedEventArgs("Address");
        internal static readonly PropertyChangedEventArgs Body = new PropertyChangedEventArgs("Body");
        internal static readonly PropertyChangedEventArgs City = new PropertyChangedEventArgs("City");
        internal static readonly PropertyChangedEventArgs Color = new PropertyChangedEventArgs("Color");
        internal static readonly PropertyChangedEventArgs CompanyName = new PropertyChangedEventArgs("CompanyName");
        internal static readonly PropertyChangedEventArgs CusGroup = new PropertyChangedEventArgs("CusGroup");
        internal static readonly PropertyChangedEventArgs CusGroupname = new PropertyChangedEventArgs("CusGroupname");
        internal static readonly PropertyChangedEventArgs CustomerID = new PropertyChangedEventArgs("CustomerID");
        internal static readonly PropertyChangedEventArgs CustomerType = new PropertyChangedEventArgs("CustomerType");
        internal static readonly PropertyChangedEventArgs ForeColor = new PropertyChangedEventArgs("ForeColor");
        internal static readonly PropertyChangedEventArgs OrderID = new PropertyChangedEventArgs("OrderID");
        internal static readonly PropertyChangedEventArgs Orderss = new PropertyChangedEventArgs("Orderss");
        internal static readonly PropertyChangedEventArgs Phone = new PropertyChangedEventArgs("Phone");
        internal static readonly PropertyChangedEventArgs Picture = new PropertyChangedEventArgs("Picture");
        internal static readonly PropertyChangedEventArgs PostalCode = new PropertyChangedEventArgs("PostalCode");
        internal static readonly PropertyChangedEventArgs Remark = new PropertyChangedEventArgs("Remark");
        internal static readonly PropertyChangedEventArgs RequiredDate = new PropertyChangedEventArgs("RequiredDate");
        internal static readonly PropertyChangedEventArgs ShipCustomerID = new PropertyChangedEventArgs("ShipCustomerID");
        internal static readonly PropertyChangedEventArgs ShipCustomerInfo = new PropertyChangedEventArgs("ShipCustomerInfo");
        internal static readonly PropertyChangedEventArgs ShipCustomerStr = new PropertyChangedEventArgs("ShipCustomerStr");
        internal static readonly PropertyChangedEventArgs ShipType = new PropertyChangedEventArgs("ShipType");
        internal static readonly PropertyChangedEventArgs Status = new PropertyChangedEventArgs("Status");
        internal static readonly PropertyChangedEventArgs StoreMaps = new PropertyChangedEventArgs("StoreMaps");
        internal static readonly PropertyChangedEventArgs SubTotal = new PropertyChangedEventArgs("SubTotal");
        internal static readonly PropertyChangedEventArgs SubTotalFormat = new PropertyChangedEventArgs("SubTotalFormat");
        internal static readonly PropertyChangedEventArgs Synced = new PropertyChangedEventArgs("Synced");
        internal static readonly PropertyChangedEventArgs TaxNumber = new PropertyChangedEventArgs("TaxNumber");
        internal static readonly PropertyChangedEventArgs groupName = new PropertyChangedEventArgs("groupName");
    }

    /// <summary>
    /// Cached change notices of the properties that raise them through this class.
    /// </summary>
    internal static class ecOrders
    {
        internal static readonly PropertyChangedEventArgs CustomerID = new PropertyChangedEventArgs("CustomerID");
    }
}
