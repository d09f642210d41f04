/*
 * Holds a block of settings as properties on the partial SettingsBase class. Each property has its
 * own backing field and calls OnPropertyChanged only when a set actually changes that field. Every
 * setter runs the same steps: compare the incoming value with the stored one and stop if they are
 * equal; otherwise read the old value through the getter, assign the field, read the new value
 * through the getter, and pass the property name and both boxed values to OnPropertyChanged.
 * Booleans and ints compare with !=, decimals with decimal.Equals and strings with ordinal
 * comparison, so what counts as a change depends on the type. No setter validates, clamps or trims
 * its value, and each setter touches only its own field.
 */
using System;
using System.ComponentModel;
using System.Text.Json.Serialization;
using System.Xml.Serialization;
using BootstrapBlazor.Components;
using FreeSql.DataAnnotations;

namespace DORVOLIO.Winforms;

/// <summary>
/// 设置基类
/// </summary>
public partial class SettingsBase:INotifyPropertyChanged
{

    /// <summary>
    /// Decimal setting with no range check, so zero or negative values are stored as given.
    /// decimal.Equals compares numeric value, not scale. With 30.0 stored, setting 30.00 counts as
    /// equal, so the setter returns early, keeps 30.0 and calls nothing.
    /// </summary>
    public decimal RemoteConnectTimeOut
    {
        get
        {
            return _RemoteConnectTimeOut;
        }
        set
        {
            // This setter returns early instead of wrapping the rest in an if. The result is the
            // same as in the other setters: an unchanged value reaches neither the assignment nor
            // OnPropertyChanged.
            if (decimal.Equals(_RemoteConnectTimeOut, value))
            {
                return;
            }
            // The old value must be read before the assignment below. If this line moved after it,
            // the new value would be reported as both old and new. Storing it in an object boxes
            // the decimal.
            object remoteConnectTimeOut = this.RemoteConnectTimeOut;
            this._RemoteConnectTimeOut = value;
            object newValue = this.RemoteConnectTimeOut;
            // The name is a string literal, not nameof. If the property is renamed, this argument
            // still carries the old name unless it is edited too.
            OnPropertyChanged("RemoteConnectTimeOut", remoteConnectTimeOut, newValue);
        }
    }

    /// <summary>
    /// Boolean settings notify only on a real flip. Assigning true while true is stored changes
    /// nothing and calls nothing. Going from false to true sends old false and new true.
    /// </summary>
    public bool BarcodeStock
    {
        get
        {
            return _BarcodeStock;
        }
        set
        {
            if (_BarcodeStock != value)
            {
                // Old and new values are read through the getter rather than the field. Because
                // the getter returns the field directly, they equal the field's value before and
                // after the assignment.
                object barcodeStock = this.BarcodeStock;
                this._BarcodeStock = value;
                object newValue = this.BarcodeStock;
                // OnPropertyChanged runs after the field already holds the new value, so anything
                // it triggers that reads BarcodeStock sees the updated value.
                OnPropertyChanged("BarcodeStock", barcodeStock, newValue);
            }
        }
    }

    public bool CusAlwaysDelEnable
    {
        get
        {
            return _CusAlwaysDelEnable;
        }
        set
        {
            if (_CusAlwaysDelEnable != value)
            {
                object cusAlwaysDelEnable = this.CusAlwaysDelEnable;
                this._CusAlwaysDelEnable = value;
                object newValue = this.CusAlwaysDelEnable;
                OnPropertyChanged("CusAlwaysDelEnable", cusAlwaysDelEnable, newValue);
            }
        }
    }

    /// <summary>
    /// String settings compare ordinally, so case matters and null differs from an empty string.
    /// Changing "label.txt" to "LABEL.txt" notifies. Setting the same text again, or null over
    /// null, does not.
    /// </summary>
    public string BarCodeFileName
    {
        get
        {
            return _BarCodeFileName;
        }
        set
        {
            // string.Equals returns true for two nulls, so assigning null to a name that is
            // already null does nothing. Assigning null over existing text sends that text as old
            // and null as new.
            if (!string.Equals(_BarCodeFileName, value, StringComparison.Ordinal))
            {
                object barcodeFileName = BarCodeFileName;
                this._BarCodeFileName = value;
                object newValue = BarCodeFileName;
                OnPropertyChanged("BarCodeFileName", barcodeFileName, newValue);
            }
        }
    }

    public bool BarCode2012
    {
        get
        {
            return _BarCode2012;
        }
        set
        {
            // Same flip-only guard as the other booleans. The literal below must spell BarCode2012
            // exactly as the property does.
            if (_BarCode2012 != value)
            {
                object barcode = this.BarCode2012;
                this._BarCode2012 = value;
                object newValue = this.BarCode2012;
                OnPropertyChanged("BarCode2012", barcode, newValue);
            }
        }
    }

    public bool OrdersDtoDto2
    {
        get
        {
            return _OrdersDtoDto2;
        }
        set
        {
            // The literal passed below repeats the property's full name, including both Dto parts;
            // it has to stay identical to the property name.
            if (_OrdersDtoDto2 != value)
            {
                object ordersDtoDto = this.OrdersDtoDto2;
                this._OrdersDtoDto2 = value;
                object newValue = this.OrdersDtoDto2;
                OnPropertyChanged("OrdersDtoDto2", ordersDtoDto, newValue);
            }
        }
    }

    public bool OrdersShowPrice2
    {
        get
        {
            return _OrdersShowPrice2;
        }
        set
        {
            // This setter reads the property without this., which works here because no local
            // shares its name; compare remoteSaveDatas further down.
            if (_OrdersShowPrice2 != value)
            {
                object ordersShowPrice = OrdersShowPrice2;
                _OrdersShowPrice2 = value;
                object newValue = OrdersShowPrice2;
                OnPropertyChanged("OrdersShowPrice2", ordersShowPrice, newValue);
            }
        }
    }

    public bool StockInDefault_UseInteface1
    {
        get
        {
            return _StockInDefault_UseInteface1;
        }
        set
        {
            // A flip from true to false sends boxed true as old and boxed false as new. Setting
            // false again afterwards sends nothing.
            if (_StockInDefault_UseInteface1 != value)
            {
                object stockInDefault_UseInteface = this.StockInDefault_UseInteface1;
                this._StockInDefault_UseInteface1 = value;
                object newValue = this.StockInDefault_UseInteface1;
                OnPropertyChanged("StockInDefault_UseInteface1", stockInDefault_UseInteface, newValue);
            }
        }
    }

    /// <summary>
    /// Getter and setter both use the field ayy. The guard, the assignment and the getter must keep
    /// using the same field, or the setter would compare against one value and report another.
    /// </summary>
    public string PrinterUsbName
    {
        get
        {
            return ayy;
        }
        set
        {
            // Ordinal comparison: a printer name that differs only in case from the stored one
            // counts as a change and is notified.
            if (!string.Equals(ayy, value, StringComparison.Ordinal))
            {
                object printerUsbName = PrinterUsbName;
                this.ayy = value;
                object newValue = PrinterUsbName;
                OnPropertyChanged("PrinterUsbName", printerUsbName, newValue);
            }
        }
    }

    public bool SavePtoP3
    {
        get
        {
            return _SavePtoP3;
        }
        set
        {
            if (_SavePtoP3 != value)
            {
                // Local p holds the value from before the assignment; it is passed below as the
                // old-value argument.
                object p = this.SavePtoP3;
                this._SavePtoP3 = value;
                object newValue = this.SavePtoP3;
                OnPropertyChanged("SavePtoP3", p, newValue);
            }
        }
    }

    public bool DDNS_Active
    {
        get
        {
            return _DDNS_Active;
        }
        set
        {
            // Only a change of the boolean reaches OnPropertyChanged; repeated assignments of the
            // same state are silent.
            if (_DDNS_Active != value)
            {
                object dDNS_Active = this.DDNS_Active;
                this._DDNS_Active = value;
                object newValue = this.DDNS_Active;
                OnPropertyChanged("DDNS_Active", dDNS_Active, newValue);
            }
        }
    }

    /// <summary>
    /// Backed by azb. A change sends the previous and the new text to OnPropertyChanged under the
    /// name DDNS_Username.
    /// </summary>
    public string DDNS_Username
    {
        get
        {
            return azb;
        }
        set
        {
            if (!string.Equals(azb, value, StringComparison.Ordinal))
            {
                object dDNS_Username = DDNS_Username;
                this.azb = value;
                object newValue = DDNS_Username;
                OnPropertyChanged("DDNS_Username", dDNS_Username, newValue);
            }
        }
    }

    /// <summary>
    /// Backed by azc, with the same ordinal guard as the other string settings. Setting an
    /// identical value again sends nothing, while any difference in case or whitespace counts as a
    /// change.
    /// </summary>
    public string DDNS_Password
    {
        get
        {
            return azc;
        }
        set
        {
            if (!string.Equals(azc, value, StringComparison.Ordinal))
            {
                object dDNS_Password = DDNS_Password;
                this.azc = value;
                object newValue = DDNS_Password;
                OnPropertyChanged("DDNS_Password", dDNS_Password, newValue);
            }
        }
    }

    public bool DefClientNoDto
    {
        get
        {
            return _DefClientNoDto;
        }
        set
        {
            // A flip-only boolean like the rest: the guard, the reads through the getter and the
            // call stay in the same order.
            if (_DefClientNoDto != value)
            {
                object defClientNo = this.DefClientNoDto;
                this._DefClientNoDto = value;
                object newValue = this.DefClientNoDto;
                OnPropertyChanged("DefClientNoDto", defClientNo, newValue);
            }
        }
    }

    /// <summary>
    /// The property name starts with a lower-case letter, so the local variable in the setter below
    /// has exactly the same name.
    /// </summary>
    public bool remoteSaveDatas
    {
        get
        {
            return _remoteSaveDatas;
        }
        set
        {
            if (_remoteSaveDatas != value)
            {
                // The local shadows the property throughout this block, so this. is required to
                // read the property. Without it, the right side would name the unassigned local
                // and the code would not compile.
                object remoteSaveDatas = this.remoteSaveDatas;
                this._remoteSaveDatas = value;
                // this. again selects the property over the local of the same name; the local
                // still holds the old value.
                object newValue = this.remoteSaveDatas;
                // The first remoteSaveDatas here is the string literal and the second is the local
                // holding the old value, not the property.
                OnPropertyChanged("remoteSaveDatas", remoteSaveDatas, newValue);
            }
        }
    }

    public string RemotePServer
    {
        get
        {
            return _RemotePServer;
        }
        set
        {
            // Ordinal comparison, so server text that differs only by case or by a trailing space
            // counts as a new value and is notified.
            if (!string.Equals(_RemotePServer, value, StringComparison.Ordinal))
            {
                object remotePServer = RemotePServer;
                this._RemotePServer = value;
                object newValue = RemotePServer;
                OnPropertyChanged("RemotePServer", remotePServer, newValue);
            }
        }
    }

    /// <summary>
    /// Although the name reads like a flag, this property is a string and is compared as text.
    /// Changing "1" to "01" is therefore a change and is notified.
    /// </summary>
    public string RemoteNoLoadUpdated
    {
        get
        {
            return _RemoteNoLoadUpdated;
        }
        set
        {
            if (!string.Equals(_RemoteNoLoadUpdated, value, StringComparison.Ordinal))
            {
                object remoteNoLoadUpdated = RemoteNoLoadUpdated;
                this._RemoteNoLoadUpdated = value;
                object newValue = RemoteNoLoadUpdated;
                OnPropertyChanged("RemoteNoLoadUpdated", remoteNoLoadUpdated, newValue);
            }
        }
    }

    public bool bakServer_InvoiceOnly
    {
        get
        {
            return _bakServer_InvoiceOnly;
        }
        set
        {
            if (_bakServer_InvoiceOnly != value)
            {
                // Same shadowing as remoteSaveDatas: the local matches the property name, so this.
                // is needed on both property reads.
                object bakServer_InvoiceOnly = this.bakServer_InvoiceOnly;
                this._bakServer_InvoiceOnly = value;
                object newValue = this.bakServer_InvoiceOnly;
                OnPropertyChanged("bakServer_InvoiceOnly", bakServer_InvoiceOnly, newValue);
            }
        }
    }

    public bool DoubleUnitsFixRule
    {
        get
        {
            return _DoubleUnitsFixRule;
        }
        set
        {
            // A flip-only boolean guard; the value passes straight into the field with no
            // dependency on any other setting.
            if (_DoubleUnitsFixRule != value)
            {
                object doubleUnitsFixRule = this.DoubleUnitsFixRule;
                this._DoubleUnitsFixRule = value;
                object newValue = this.DoubleUnitsFixRule;
                OnPropertyChanged("DoubleUnitsFixRule", doubleUnitsFixRule, newValue);
            }
        }
    }

    public bool OrdersRefBarcodeReadOnly
    {
        get
        {
            return _OrdersRefBarcodeReadOnly;
        }
        set
        {
            // Assigning true twice in a row raises one notification for the first assignment and
            // none for the second.
            if (_OrdersRefBarcodeReadOnly != value)
            {
                object ordersRefBarcodeReadOnly = this.OrdersRefBarcodeReadOnly;
                this._OrdersRefBarcodeReadOnly = value;
                object newValue = this.OrdersRefBarcodeReadOnly;
                OnPropertyChanged("OrdersRefBarcodeReadOnly", ordersRefBarcodeReadOnly, newValue);
            }
        }
    }

    public bool OrderA4PrnFoot
    {
        get
        {
            return _OrderA4PrnFoot;
        }
        set
        {
            if (_OrderA4PrnFoot != value)
            {
                object orderA4PrnFoot = this.OrderA4PrnFoot;
                this._OrderA4PrnFoot = value;
                object newValue = this.OrderA4PrnFoot;
                OnPropertyChanged("OrderA4PrnFoot", orderA4PrnFoot, newValue);
            }
        }
    }

    public bool Order2010PIC_noColPic
    {
        get
        {
            return _Order2010PIC_noColPic;
        }
        set
        {
            // The literal below must match the property name exactly, including case and the
            // underscore.
            if (_Order2010PIC_noColPic != value)
            {
                object order2010PIC_noColPic = this.Order2010PIC_noColPic;
                this._Order2010PIC_noColPic = value;
                object newValue = this.Order2010PIC_noColPic;
                OnPropertyChanged("Order2010PIC_noColPic", order2010PIC_noColPic, newValue);
            }
        }
    }

    public bool OrderListShowOrderID
    {
        get
        {
            return _OrderListShowOrderID;
        }
        set
        {
            // OrderListShowOrderID and the three flags after it are separate fields, so each one
            // toggles and notifies on its own.
            if (_OrderListShowOrderID != value)
            {
                object orderListShowOrderID = this.OrderListShowOrderID;
                this._OrderListShowOrderID = value;
                object newValue = this.OrderListShowOrderID;
                OnPropertyChanged("OrderListShowOrderID", orderListShowOrderID, newValue);
            }
        }
    }

    public bool OrderListShowAlbID
    {
        get
        {
            return _OrderListShowAlbID;
        }
        set
        {
            if (_OrderListShowAlbID != value)
            {
                object orderListShowAlbID = this.OrderListShowAlbID;
                this._OrderListShowAlbID = value;
                object newValue = this.OrderListShowAlbID;
                OnPropertyChanged("OrderListShowAlbID", orderListShowAlbID, newValue);
            }
        }
    }

    public bool OrderListShowFacID
    {
        get
        {
            return _OrderListShowFacID;
        }
        set
        {
            if (_OrderListShowFacID != value)
            {
                object orderListShowFacID = this.OrderListShowFacID;
                this._OrderListShowFacID = value;
                object newValue = this.OrderListShowFacID;
                OnPropertyChanged("OrderListShowFacID", orderListShowFacID, newValue);
            }
        }
    }

    public bool OrderListShowRemark
    {
        get
        {
            return _OrderListShowRemark;
        }
        set
        {
            if (_OrderListShowRemark != value)
            {
                object orderListShowRemark = this.OrderListShowRemark;
                this._OrderListShowRemark = value;
                object newValue = this.OrderListShowRemark;
                OnPropertyChanged("OrderListShowRemark", orderListShowRemark, newValue);
            }
        }
    }

    public bool OrderListSaveLocation
    {
        get
        {
            return _OrderListSaveLocation;
        }
        set
        {
            // This boolean and the two ints after it are independent fields. Setting the flag does
            // not touch the stored height or width.
            if (_OrderListSaveLocation != value)
            {
                object orderListSaveLocation = this.OrderListSaveLocation;
                this._OrderListSaveLocation = value;
                object newValue = this.OrderListSaveLocation;
                OnPropertyChanged("OrderListSaveLocation", orderListSaveLocation, newValue);
            }
        }
    }

    /// <summary>
    /// Int with no bounds, so zero or negative heights are stored as given. Setting 600 when 600 is
    /// stored raises nothing; changing 600 to 720 sends boxed 600 and 720.
    /// </summary>
    public int OrderListHeight
    {
        get
        {
            return _OrderListHeight;
        }
        set
        {
            if (_OrderListHeight != value)
            {
                object orderListHeight = this.OrderListHeight;
                this._OrderListHeight = value;
                object newValue = this.OrderListHeight;
                OnPropertyChanged("OrderListHeight", orderListHeight, newValue);
            }
        }
    }

    /// <summary>
    /// Set independently of OrderListHeight, so resizing both makes two separate OnPropertyChanged
    /// calls, in whatever order the caller sets them.
    /// </summary>
    public int OrderListWidth
    {
        get
        {
            return _OrderListWidth;
        }
        set
        {
            if (_OrderListWidth != value)
            {
                object orderListWidth = this.OrderListWidth;
                this._OrderListWidth = value;
                object newValue = this.OrderListWidth;
                OnPropertyChanged("OrderListWidth", orderListWidth, newValue);
            }
        }
    }

    public bool Order_SaveLocation
    {
        get
        {
            return _Order_SaveLocation;
        }
        set
        {
            if (_Order_SaveLocation != value)
            {
                object order_SaveLocation = this.Order_SaveLocation;
                this._Order_SaveLocation = value;
                object newValue = this.Order_SaveLocation;
                OnPropertyChanged("Order_SaveLocation", order_SaveLocation, newValue);
            }
        }
    }

    /// <summary>
    /// Int compared with !=, so any different value, including 0, is stored and notified.
    /// </summary>
    public int Order_Height
    {
        get
        {
            return _Order_Height;
        }
        set
        {
            if (_Order_Height != value)
            {
                object order_Height = this.Order_Height;
                this._Order_Height = value;
                object newValue = this.Order_Height;
                OnPropertyChanged("Order_Height", order_Height, newValue);
            }
        }
    }

    /// <summary>
    /// Width is stored unchanged; any minimum or maximum size has to be enforced wherever the value
    /// is used.
    /// </summary>
    public int Order_Width
    {
        get
        {
            return _Order_Width;
        }
        set
        {
            if (_Order_Width != value)
            {
                object order_Width = this.Order_Width;
                this._Order_Width = value;
                object newValue = this.Order_Width;
                OnPropertyChanged("Order_Width", order_Width, newValue);
            }
        }
    }

    public bool Purchase_SaveLocation
    {
        get
        {
            return _Purchase_SaveLocation;
        }
        set
        {
            // A flip-only boolean that sits beside Purchase_H and Purchase_W; no setter here links
            // the three.
            if (_Purchase_SaveLocation != value)
            {
                object purchase_SaveLocation = this.Purchase_SaveLocation;
                this._Purchase_SaveLocation = value;
                object newValue = this.Purchase_SaveLocation;
                OnPropertyChanged("Purchase_SaveLocation", purchase_SaveLocation, newValue);
            }
        }
    }

    public int Purchase_H
    {
        get
        {
            return _Purchase_H;
        }
        set
        {
            // With 0 stored, assigning 0 is silent, and assigning -1 stores -1 and notifies with
            // old 0 and new -1.
            if (_Purchase_H != value)
            {
                object purchase_H = this.Purchase_H;
                this._Purchase_H = value;
                object newValue = this.Purchase_H;
                OnPropertyChanged("Purchase_H", purchase_H, newValue);
            }
        }
    }

    public int Purchase_W
    {
        get
        {
            return _Purchase_W;
        }
        set
        {
            // The same int rule as Purchase_H: no clamping, and notification only when the number
            // differs.
            if (_Purchase_W != value)
            {
                object purchase_W = this.Purchase_W;
                this._Purchase_W = value;
                object newValue = this.Purchase_W;
                OnPropertyChanged("Purchase_W", purchase_W, newValue);
            }
        }
    }

    public bool Product_SaveLocation
    {
        get
        {
            return _Product_SaveLocation;
        }
        set
        {
            if (_Product_SaveLocation != value)
            {
                object product_SaveLocation = this.Product_SaveLocation;
                this._Product_SaveLocation = value;
                object newValue = this.Product_SaveLocation;
                OnPropertyChanged("Product_SaveLocation", product_SaveLocation, newValue);
            }
        }
    }

    public int Product_H
    {
        get
        {
            return _Product_H;
        }
        set
        {
            // Changing Product_H leaves Product_W alone; each size property guards and notifies
            // only itself.
            if (_Product_H != value)
            {
                object product_H = this.Product_H;
                this._Product_H = value;
                object newValue = this.Product_H;
                OnPropertyChanged("Product_H", product_H, newValue);
            }
        }
    }

    public int Product_W
    {
        get
        {
            return _Product_W;
        }
        set
        {
            if (_Product_W != value)
            {
                object product_W = this.Product_W;
                this._Product_W = value;
                object newValue = this.Product_W;
                OnPropertyChanged("Product_W", product_W, newValue);
            }
        }
    }

    public bool PurchaseList_SaveLocation
    {
        get
        {
            return _PurchaseList_SaveLocation;
        }
        set
        {
            if (_PurchaseList_SaveLocation != value)
            {
                object purchaseList_SaveLocation = this.PurchaseList_SaveLocation;
                this._PurchaseList_SaveLocation = value;
                object newValue = this.PurchaseList_SaveLocation;
                OnPropertyChanged("PurchaseList_SaveLocation", purchaseList_SaveLocation, newValue);
            }
        }
    }

    public int PurchaseList_H
    {
        get
        {
            return _PurchaseList_H;
        }
        set
        {
            // Purchase list height follows the same unbounded int pattern; callers that need a
            // valid size must check it themselves.
            if (_PurchaseList_H != value)
            {
                object purchaseList_H = this.PurchaseList_H;
                this._PurchaseList_H = value;
                object newValue = this.PurchaseList_H;
                OnPropertyChanged("PurchaseList_H", purchaseList_H, newValue);
            }
        }
    }

    public int PurchaseList_W
    {
        get
        {
            return _PurchaseList_W;
        }
        set
        {
            if (_PurchaseList_W != value)
            {
                object purchaseList_W = this.PurchaseList_W;
                this._PurchaseList_W = value;
                object newValue = this.PurchaseList_W;
                OnPropertyChanged("PurchaseList_W", purchaseList_W, newValue);
            }
        }
    }

    public bool bakServer_CopyToOrderForm
    {
        get
        {
            return _bakServer_CopyToOrderForm;
        }
        set
        {
            if (_bakServer_CopyToOrderForm != value)
            {
                // The local shares the property's lower-case name, so both reads of the property
                // need this.; the local passed below carries the old value.
                object bakServer_CopyToOrderForm = this.bakServer_CopyToOrderForm;
                this._bakServer_CopyToOrderForm = value;
                object newValue = this.bakServer_CopyToOrderForm;
                OnPropertyChanged("bakServer_CopyToOrderForm", bakServer_CopyToOrderForm, newValue);
            }
        }
    }

    public bool bakServer_Pucharse
    {
        get
        {
            return _bakServer_Pucharse;
        }
        set
        {
            if (_bakServer_Pucharse != value)
            {
                // Same shadowing as bakServer_CopyToOrderForm: this. distinguishes the property
                // from the local that holds its old value.
                object bakServer_Pucharse = this.bakServer_Pucharse;
                this._bakServer_Pucharse = value;
                object newValue = this.bakServer_Pucharse;
                OnPropertyChanged("bakServer_Pucharse", bakServer_Pucharse, newValue);
            }
        }
    }

    public bool RemoteSQLStockAndPuchaseTotal
    {
        get
        {
            return _RemoteSQLStockAndPuchaseTotal;
        }
        set
        {
            // One of several RemoteSQL flags; each has its own field and guard, so they can be set
            // in any combination.
            if (_RemoteSQLStockAndPuchaseTotal != value)
            {
                object remoteSQLStockAndPuchaseTotal = this.RemoteSQLStockAndPuchaseTotal;
                this._RemoteSQLStockAndPuchaseTotal = value;
                object newValue = this.RemoteSQLStockAndPuchaseTotal;
                OnPropertyChanged("RemoteSQLStockAndPuchaseTotal", remoteSQLStockAndPuchaseTotal, newValue);
            }
        }
    }

    public bool RemoteSQLNoCalcLocal
    {
        get
        {
            return _RemoteSQLNoCalcLocal;
        }
        set
        {
            if (_RemoteSQLNoCalcLocal != value)
            {
                object remoteSQLNoCalcLocal = this.RemoteSQLNoCalcLocal;
                this._RemoteSQLNoCalcLocal = value;
                object newValue = this.RemoteSQLNoCalcLocal;
                OnPropertyChanged("RemoteSQLNoCalcLocal", remoteSQLNoCalcLocal, newValue);
            }
        }
    }

    public bool RemoteSQLnoOrderByDate
    {
        get
        {
            return _RemoteSQLnoOrderByDate;
        }
        set
        {
            if (_RemoteSQLnoOrderByDate != value)
            {
                object remoteSQLnoOrderByDate = this.RemoteSQLnoOrderByDate;
                this._RemoteSQLnoOrderByDate = value;
                object newValue = this.RemoteSQLnoOrderByDate;
                OnPropertyChanged("RemoteSQLnoOrderByDate", remoteSQLnoOrderByDate, newValue);
            }
        }
    }

    public bool RemotePicShowCatalog1
    {
        get
        {
            return _RemotePicShowCatalog1;
        }
        set
        {
            if (_RemotePicShowCatalog1 != value)
            {
                object remotePicShowCatalog = this.RemotePicShowCatalog1;
                this._RemotePicShowCatalog1 = value;
                object newValue = this.RemotePicShowCatalog1;
                OnPropertyChanged("RemotePicShowCatalog1", remotePicShowCatalog, newValue);
            }
        }
    }

    /// <summary>
    /// The JsonConverter attribute makes System.Text.Json read and write this property through
    /// CryptAESJsonConverter instead of the default string handling. FreeSql's Column(StringLength
    /// = -1) maps it to an unlimited-length text column rather than one with a fixed size.
    /// </summary>
    [JsonConverter(typeof(CryptAESJsonConverter))]
    [Column(StringLength = -1)]
    public string ConnectionString_bak
    {
        get
        {
            return _ConnectionString_bak;
        }
        set
        {
            // The setter stores the value as given. Whatever the converter does applies only
            // during JSON serialization, not on assignment.
            if (!string.Equals(_ConnectionString_bak, value, StringComparison.Ordinal))
            {
                object connectionString_bak = this.ConnectionString_bak;
                this._ConnectionString_bak = value;
                object newValue = this.ConnectionString_bak;
                OnPropertyChanged("ConnectionString_bak", connectionString_bak, newValue);
            }
        }
    }

    public string BakupPath
    {
        get
        {
            return _BakupPath;
        }
        set
        {
            // Ordinal comparison of path text. "C:\bak" and "C:\bak\" are different strings, so
            // switching between them stores and notifies even if they mean the same folder.
            if (!string.Equals(_BakupPath, value, StringComparison.Ordinal))
            {
                object bakupPath = this.BakupPath;
                this._BakupPath = value;
                object newValue = this.BakupPath;
                OnPropertyChanged("BakupPath", bakupPath, newValue);
            }
        }
    }

    public bool XianSBFB
    {
        get
        {
            return _XianSBFB;
        }
        set
        {
            // A flip-only boolean; the literal passed below must stay identical to the property
            // name XianSBFB.
            if (_XianSBFB != value)
            {
                object xianSBFB = this.XianSBFB;
                this._XianSBFB = value;
                object newValue = this.XianSBFB;
                OnPropertyChanged("XianSBFB", xianSBFB, newValue);
            }
        }
    }

    public bool OrdersVarioNameFijo
    {
        get
        {
            return _OrdersVarioNameFijo;
        }
        set
        {
            if (_OrdersVarioNameFijo != value)
            {
                object ordersVarioNameFijo = this.OrdersVarioNameFijo;
                this._OrdersVarioNameFijo = value;
                object newValue = this.OrdersVarioNameFijo;
                OnPropertyChanged("OrdersVarioNameFijo", ordersVarioNameFijo, newValue);
            }
        }
    }

    public bool MainNoDateTime
    {
        get
        {
            return _MainNoDateTime;
        }
        set
        {
            // Assigning the stored value again is a no-op, so code can set this flag repeatedly
            // without causing repeated notifications.
            if (_MainNoDateTime != value)
            {
                object mainNoDateTime = this.MainNoDateTime;
                this._MainNoDateTime = value;
                object newValue = this.MainNoDateTime;
                OnPropertyChanged("MainNoDateTime", mainNoDateTime, newValue);
            }
        }
    }

    public bool Remind_Orders_ChgProduct
    {
        get
        {
            return _Remind_Orders_ChgProduct;
        }
        set
        {
            if (_Remind_Orders_ChgProduct != value)
            {
                object remind_Orders_ChgProduct = this.Remind_Orders_ChgProduct;
                this._Remind_Orders_ChgProduct = value;
                object newValue = this.Remind_Orders_ChgProduct;
                OnPropertyChanged("Remind_Orders_ChgProduct", remind_Orders_ChgProduct, newValue);
            }
        }
    }

    public bool Remind_Bakup_dbsize_more_then_500mb
    {
        get
        {
            return _Remind_Bakup_dbsize_more_then_500mb;
        }
        set
        {
            // The long property name is repeated as a literal in the call below; both must change
            // together if the property is renamed.
            if (_Remind_Bakup_dbsize_more_then_500mb != value)
            {
                object remind_Bakup_dbsize_more_then_500mb = this.Remind_Bakup_dbsize_more_then_500mb;
                this._Remind_Bakup_dbsize_more_then_500mb = value;
                object newValue = this.Remind_Bakup_dbsize_more_then_500mb;
                OnPropertyChanged("Remind_Bakup_dbsize_more_then_500mb", remind_Bakup_dbsize_more_then_500mb, newValue);
            }
        }
    }

    public bool OrdersFindIncPname
    {
        get
        {
            return _OrdersFindIncPname;
        }
        set
        {
            if (_OrdersFindIncPname != value)
            {
                object ordersFindIncPname = this.OrdersFindIncPname;
                this._OrdersFindIncPname = value;
                object newValue = this.OrdersFindIncPname;
                OnPropertyChanged("OrdersFindIncPname", ordersFindIncPname, newValue);
            }
        }
    }

    public bool Order2010PIC_ColPriceShow
    {
        get
        {
            return _Order2010PIC_ColPriceShow;
        }
        set
        {
            // A boolean independent of Order2010PIC_noColPic; setting one flag does not touch the
            // other.
            if (_Order2010PIC_ColPriceShow != value)
            {
                object order2010PIC_ColPriceShow = this.Order2010PIC_ColPriceShow;
                this._Order2010PIC_ColPriceShow = value;
                object newValue = this.Order2010PIC_ColPriceShow;
                OnPropertyChanged("Order2010PIC_ColPriceShow", order2010PIC_ColPriceShow, newValue);
            }
        }
    }

    public int PrnHead
    {
        get
        {
            return _PrnHead;
        }
        set
        {
            // Int with no range check, so any number, including negatives, is stored and notified
            // when it differs from the current value.
            if (_PrnHead != value)
            {
                object prnHead = this.PrnHead;
                this._PrnHead = value;
                object newValue = this.PrnHead;
                OnPropertyChanged("PrnHead", prnHead, newValue);
            }
        }
    }

    public bool TicketPrintHead1
    {
        get
        {
            return _TicketPrintHead1;
        }
        set
        {
            // The local name drops the trailing 1, but the literal passed below keeps the full
            // property name TicketPrintHead1.
            if (_TicketPrintHead1 != value)
            {
                object ticketPrintHead = this.TicketPrintHead1;
                this._TicketPrintHead1 = value;
                object newValue = this.TicketPrintHead1;
                OnPropertyChanged("TicketPrintHead1", ticketPrintHead, newValue);
            }
        }
    }

    public bool PrintTicketTaxDetails
    {
        get
        {
            return _PrintTicketTaxDetails;
        }
        set
        {
            if (_PrintTicketTaxDetails != value)
            {
                object printTicketTaxDetails = this.PrintTicketTaxDetails;
                this._PrintTicketTaxDetails = value;
                object newValue = this.PrintTicketTaxDetails;
                OnPropertyChanged("PrintTicketTaxDetails", printTicketTaxDetails, newValue);
            }
        }
    }

    /// <summary>
    /// Getter and setter share the field bay. The ordinal guard treats a label differing only in
    /// case as a change.
    /// </summary>
    public string BarCodeSimpleLabel
    {
        get
        {
            return bay;
        }
        set
        {
            if (!string.Equals(bay, value, StringComparison.Ordinal))
            {
                object barCodeSimpleLabel = this.BarCodeSimpleLabel;
                this.bay = value;
                object newValue = this.BarCodeSimpleLabel;
                OnPropertyChanged("BarCodeSimpleLabel", barCodeSimpleLabel, newValue);
            }
        }
    }

    /// <summary>
    /// decimal.Equals compares numeric value: with 0.5 stored, setting 0.50 is ignored and 0.5
    /// stays. Setting 0.6 sends old 0.5 and new 0.6. Values are not rounded.
    /// </summary>
    public decimal ChnTicketSubTotalCusSpace
    {
        get
        {
            return _ChnTicketSubTotalCusSpace;
        }
        set
        {
            if (!decimal.Equals(_ChnTicketSubTotalCusSpace, value))
            {
                object chnTicketSubTotalCusSpace = this.ChnTicketSubTotalCusSpace;
                this._ChnTicketSubTotalCusSpace = value;
                object newValue = this.ChnTicketSubTotalCusSpace;
                OnPropertyChanged("ChnTicketSubTotalCusSpace", chnTicketSubTotalCusSpace, newValue);
            }
        }
    }

    public bool OrderReturnToXX2
    {
        get
        {
            return _OrderReturnToXX2;
        }
        set
        {
            // A flip-only boolean. Its local drops the trailing 2, but the literal below still
            // names OrderReturnToXX2.
            if (_OrderReturnToXX2 != value)
            {
                object orderReturnToXX = this.OrderReturnToXX2;
                this._OrderReturnToXX2 = value;
                object newValue = this.OrderReturnToXX2;
                OnPropertyChanged("OrderReturnToXX2", orderReturnToXX, newValue);
            }
        }
    }

    public bool IsClientPC
    {
        get
        {
            return _IsClientPC;
        }
        set
        {
            // IsClientPC is stored and notified like the other flags. This setter makes no other
            // setting depend on it.
            if (_IsClientPC != value)
            {
                object isClientPC = this.IsClientPC;
                this._IsClientPC = value;
                object newValue = this.IsClientPC;
                OnPropertyChanged("IsClientPC", isClientPC, newValue);
            }
        }
    }

    public bool PuntoEnCode
    {
        get
        {
            return _PuntoEnCode;
        }
        set
        {
            if (_PuntoEnCode != value)
            {
                object puntoEnCode = this.PuntoEnCode;
                this._PuntoEnCode = value;
                object newValue = this.PuntoEnCode;
                OnPropertyChanged("PuntoEnCode", puntoEnCode, newValue);
            }
        }
    }

    public bool RemindSyncDatetime
    {
        get
        {
            return _RemindSyncDatetime;
        }
        set
        {
            // Only a real change from false to true, or back, reaches OnPropertyChanged.
            if (_RemindSyncDatetime != value)
            {
                object remindSyncDatetime = this.RemindSyncDatetime;
                this._RemindSyncDatetime = value;
                object newValue = this.RemindSyncDatetime;
                OnPropertyChanged("RemindSyncDatetime", remindSyncDatetime, newValue);
            }
        }
    }

    public decimal OrderValeUseDateLimit
    {
        get
        {
            return _OrderValeUseDateLimit;
        }
        set
        {
            // Decimal limit with no bounds or rounding. With 0 stored, setting 0.00 is silent;
            // setting 7.5 stores 7.5 and notifies with old 0 and new 7.5.
            if (!decimal.Equals(_OrderValeUseDateLimit, value))
            {
                object orderValeUseDateLimit = this.OrderValeUseDateLimit;
                this._OrderValeUseDateLimit = value;
                object newValue = this.OrderValeUseDateLimit;
                OnPropertyChanged("OrderValeUseDateLimit", orderValeUseDateLimit, newValue);
            }
        }
    }

    public bool OrderValeNoIncStarProducts
    {
        get
        {
            return _OrderValeNoIncStarProducts;
        }
        set
        {
            // A flip-only guard; the property, its field and the literal all share the name
            // OrderValeNoIncStarProducts.
            if (_OrderValeNoIncStarProducts != value)
            {
                object orderValeNoIncStarProducts = this.OrderValeNoIncStarProducts;
                this._OrderValeNoIncStarProducts = value;
                object newValue = this.OrderValeNoIncStarProducts;
                OnPropertyChanged("OrderValeNoIncStarProducts", orderValeNoIncStarProducts, newValue);
            }
        }
    }

    public bool CusPriceTrack
    {
        get
        {
            return _CusPriceTrack;
        }
        set
        {
            if (_CusPriceTrack != value)
            {
                object cusPriceTrack = this.CusPriceTrack;
                this._CusPriceTrack = value;
                object newValue = this.CusPriceTrack;
                OnPropertyChanged("CusPriceTrack", cusPriceTrack, newValue);
            }
        }
    }

    public bool OrderExactCalcProfit
    {
        get
        {
            return _OrderExactCalcProfit;
        }
        set
        {
            // Setting this flag changes only its own field. Nothing in this setter recalculates
            // anything else.
            if (_OrderExactCalcProfit != value)
            {
                object orderExactCalcProfit = this.OrderExactCalcProfit;
                this._OrderExactCalcProfit = value;
                object newValue = this.OrderExactCalcProfit;
                OnPropertyChanged("OrderExactCalcProfit", orderExactCalcProfit, newValue);
            }
        }
    }

    public bool PurchaseUpdateSupplier
    {
        get
        {
            return _PurchaseUpdateSupplier;
        }
        set
        {
            if (_PurchaseUpdateSupplier != value)
            {
                object purchaseUpdateSupplier = this.PurchaseUpdateSupplier;
                this._PurchaseUpdateSupplier = value;
                object newValue = this.PurchaseUpdateSupplier;
                OnPropertyChanged("PurchaseUpdateSupplier", purchaseUpdateSupplier, newValue);
            }
        }
    }

    public bool OrderOrderByLastCode
    {
        get
        {
            return _OrderOrderByLastCode;
        }
        set
        {
            // Same boolean pattern: the old value is captured before assignment so that
            // OnPropertyChanged gets distinct before and after values.
            if (_OrderOrderByLastCode != value)
            {
                object orderOrderByLastCode = this.OrderOrderByLastCode;
                this._OrderOrderByLastCode = value;
                object newValue = this.OrderOrderByLastCode;
                OnPropertyChanged("OrderOrderByLastCode", orderOrderByLastCode, newValue);
            }
        }
    }

    public bool PayModeCusPrePay
    {
        get
        {
            return _PayModeCusPrePay;
        }
        set
        {
            // Same flip-only guard as every boolean setting in this class: a repeated identical
            // value stores nothing new and calls nothing.
            if (_PayModeCusPrePay != value)
            {
                object payModeCusPrePay = this.PayModeCusPrePay;
                this._PayModeCusPrePay = value;
                object newValue = this.PayModeCusPrePay;
                OnPropertyChanged("PayModeCusPrePay", payModeCusPrePay, newValue);
            }
        }
    }

}
