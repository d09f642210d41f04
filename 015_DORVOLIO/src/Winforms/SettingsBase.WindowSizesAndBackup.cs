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
    /// Decimal settings share one pattern: compare by numeric value, return early when equal, else
    /// capture the old value, store, capture the new value and report.
    /// </summary>
    public decimal RemoteConnectTimeOut
    {
        get
        {
            return ayq;
        }
        set
        {
            // decimal.Equals compares numeric value and ignores scale. Changing 30 to 30.0
            // therefore raises no notification and keeps the old scale, although a text display of
            // the two would differ.
            if (decimal.Equals(ayq, value))
            {
                return;
            }
            // The old value is read through the getter and boxed before the field is overwritten.
            // Moving this read after the assignment would report the new value twice.
            object remoteConnectTimeOut = this.RemoteConnectTimeOut;
            this.ayq = value;
            object newValue = this.RemoteConnectTimeOut;
            // The property name is passed as a literal. Renaming the property without changing
            // this string makes listeners receive a name that no longer matches any member.
            OnPropertyChanged("RemoteConnectTimeOut", remoteConnectTimeOut, newValue);
        }
    }

    /// <summary>
    /// Every setting below follows the same order: compare with the current field, read the old
    /// value through the getter, assign the field, read the new value through the getter, then
    /// report name, old and new. Keeping this order keeps the reported pair correct.
    /// </summary>
    public bool BarcodeStock
    {
        get
        {
            return ayr;
        }
        set
        {
            // Only a real change raises the event. Setting the same value again is silent, so
            // listeners can treat each event as a genuine transition.
            if (ayr != value)
            {
                // The bool is boxed here. A listener gets an object and must unbox it to bool.
                object barcodeStock = this.BarcodeStock;
                this.ayr = value;
                object newValue = this.BarcodeStock;
                OnPropertyChanged("BarcodeStock", barcodeStock, newValue);
            }
        }
    }

    public bool CusAlwaysDelEnable
    {
        get
        {
            return ays;
        }
        set
        {
            if (ays != value)
            {
                object cusAlwaysDelEnable = this.CusAlwaysDelEnable;
                this.ays = value;
                object newValue = this.CusAlwaysDelEnable;
                OnPropertyChanged("CusAlwaysDelEnable", cusAlwaysDelEnable, newValue);
            }
        }
    }

    public string BarCodeFileName
    {
        get
        {
            return ayt;
        }
        set
        {
            // The comparison is ordinal, so a case-only change such as "a.lbl" to "A.lbl" counts
            // as a change and is reported. null and "" are unequal here, so switching between them
            // also raises a notification.
            if (!string.Equals(ayt, value, StringComparison.Ordinal))
            {
                // Old and new values are captured as objects because the change event takes both
                // without knowing their type. For strings the boxed value may be null.
                object barcodeFileName = BarCodeFileName;
                this.ayt = value;
                object newValue = BarCodeFileName;
                OnPropertyChanged("BarCodeFileName", barcodeFileName, newValue);
            }
        }
    }

    public bool BarCode2012
    {
        get
        {
            return ayu;
        }
        set
        {
            if (ayu != value)
            {
                object barcode = this.BarCode2012;
                this.ayu = value;
                object newValue = this.BarCode2012;
                OnPropertyChanged("BarCode2012", barcode, newValue);
            }
        }
    }

    public bool OrdersDtoDto2
    {
        get
        {
            return ayv;
        }
        set
        {
            if (ayv != value)
            {
                object ordersDtoDto = this.OrdersDtoDto2;
                this.ayv = value;
                object newValue = this.OrdersDtoDto2;
                OnPropertyChanged("OrdersDtoDto2", ordersDtoDto, newValue);
            }
        }
    }

    public bool OrdersShowPrice2
    {
        get
        {
            return ayw;
        }
        set
        {
            if (ayw != value)
            {
                object ordersShowPrice = OrdersShowPrice2;
                ayw = value;
                object newValue = OrdersShowPrice2;
                OnPropertyChanged("OrdersShowPrice2", ordersShowPrice, newValue);
            }
        }
    }

    public bool StockInDefault_UseInteface1
    {
        get
        {
            return ayx;
        }
        set
        {
            if (ayx != value)
            {
                object stockInDefault_UseInteface = this.StockInDefault_UseInteface1;
                this.ayx = value;
                object newValue = this.StockInDefault_UseInteface1;
                OnPropertyChanged("StockInDefault_UseInteface1", stockInDefault_UseInteface, newValue);
            }
        }
    }

    public string PrinterUsbName
    {
        get
        {
            return ayy;
        }
        set
        {
            // Same ordinal rule as the other string settings. A printer name that differs only in
            // case is a different value to this setter.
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
            return ayz;
        }
        set
        {
            if (ayz != value)
            {
                object p = this.SavePtoP3;
                this.ayz = value;
                object newValue = this.SavePtoP3;
                OnPropertyChanged("SavePtoP3", p, newValue);
            }
        }
    }

    /// <summary>
    /// Turning this on or off only stores and reports the value. The user name and password are
    /// kept whatever state this switch is in.
    /// </summary>
    public bool DDNS_Active
    {
        get
        {
            return aza;
        }
        set
        {
            if (aza != value)
            {
                object dDNS_Active = this.DDNS_Active;
                this.aza = value;
                object newValue = this.DDNS_Active;
                OnPropertyChanged("DDNS_Active", dDNS_Active, newValue);
            }
        }
    }

    public string DDNS_Username
    {
        get
        {
            return azb;
        }
        set
        {
            // An empty user name and null are distinct values here. Moving from one to the other
            // is reported.
            if (!string.Equals(azb, value, StringComparison.Ordinal))
            {
                object dDNS_Username = DDNS_Username;
                this.azb = value;
                object newValue = DDNS_Username;
                OnPropertyChanged("DDNS_Username", dDNS_Username, newValue);
            }
        }
    }

    public string DDNS_Password
    {
        get
        {
            return azc;
        }
        set
        {
            // The old and new password text both travel through the change notification, so every
            // listener sees them in plain form.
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
            return azd;
        }
        set
        {
            if (azd != value)
            {
                object defClientNo = this.DefClientNoDto;
                this.azd = value;
                object newValue = this.DefClientNoDto;
                OnPropertyChanged("DefClientNoDto", defClientNo, newValue);
            }
        }
    }

    /// <summary>
    /// The property name starts in lower case, and the string passed to the notification matches it
    /// exactly. Both must change together.
    /// </summary>
    public bool remoteSaveDatas
    {
        get
        {
            return aze;
        }
        set
        {
            if (aze != value)
            {
                object remoteSaveDatas = this.remoteSaveDatas;
                this.aze = value;
                object newValue = this.remoteSaveDatas;
                OnPropertyChanged("remoteSaveDatas", remoteSaveDatas, newValue);
            }
        }
    }

    public string RemotePServer
    {
        get
        {
            return azf;
        }
        set
        {
            // A trailing space or a case difference in the server text is a change and raises a
            // notification.
            if (!string.Equals(azf, value, StringComparison.Ordinal))
            {
                object remotePServer = RemotePServer;
                this.azf = value;
                object newValue = RemotePServer;
                OnPropertyChanged("RemotePServer", remotePServer, newValue);
            }
        }
    }

    public string RemoteNoLoadUpdated
    {
        get
        {
            return azg;
        }
        set
        {
            // This string is compared ordinally like the others. null, "" and whitespace are all
            // distinct values.
            if (!string.Equals(azg, value, StringComparison.Ordinal))
            {
                object remoteNoLoadUpdated = RemoteNoLoadUpdated;
                this.azg = value;
                object newValue = RemoteNoLoadUpdated;
                OnPropertyChanged("RemoteNoLoadUpdated", remoteNoLoadUpdated, newValue);
            }
        }
    }

    /// <summary>
    /// The name passed to the notification keeps its lower-case start, matching the property
    /// exactly.
    /// </summary>
    public bool bakServer_InvoiceOnly
    {
        get
        {
            return azh;
        }
        set
        {
            if (azh != value)
            {
                object bakServer_InvoiceOnly = this.bakServer_InvoiceOnly;
                this.azh = value;
                object newValue = this.bakServer_InvoiceOnly;
                OnPropertyChanged("bakServer_InvoiceOnly", bakServer_InvoiceOnly, newValue);
            }
        }
    }

    public bool DoubleUnitsFixRule
    {
        get
        {
            return azi;
        }
        set
        {
            if (azi != value)
            {
                object doubleUnitsFixRule = this.DoubleUnitsFixRule;
                this.azi = value;
                object newValue = this.DoubleUnitsFixRule;
                OnPropertyChanged("DoubleUnitsFixRule", doubleUnitsFixRule, newValue);
            }
        }
    }

    public bool OrdersRefBarcodeReadOnly
    {
        get
        {
            return azj;
        }
        set
        {
            if (azj != value)
            {
                object ordersRefBarcodeReadOnly = this.OrdersRefBarcodeReadOnly;
                this.azj = value;
                object newValue = this.OrdersRefBarcodeReadOnly;
                OnPropertyChanged("OrdersRefBarcodeReadOnly", ordersRefBarcodeReadOnly, newValue);
            }
        }
    }

    public bool OrderA4PrnFoot
    {
        get
        {
            return azk;
        }
        set
        {
            if (azk != value)
            {
                object orderA4PrnFoot = this.OrderA4PrnFoot;
                this.azk = value;
                object newValue = this.OrderA4PrnFoot;
                OnPropertyChanged("OrderA4PrnFoot", orderA4PrnFoot, newValue);
            }
        }
    }

    public bool Order2010PIC_noColPic
    {
        get
        {
            return azl;
        }
        set
        {
            if (azl != value)
            {
                object order2010PIC_noColPic = this.Order2010PIC_noColPic;
                this.azl = value;
                object newValue = this.Order2010PIC_noColPic;
                OnPropertyChanged("Order2010PIC_noColPic", order2010PIC_noColPic, newValue);
            }
        }
    }

    public bool OrderListShowOrderID
    {
        get
        {
            return azm;
        }
        set
        {
            if (azm != value)
            {
                object orderListShowOrderID = this.OrderListShowOrderID;
                this.azm = value;
                object newValue = this.OrderListShowOrderID;
                OnPropertyChanged("OrderListShowOrderID", orderListShowOrderID, newValue);
            }
        }
    }

    public bool OrderListShowAlbID
    {
        get
        {
            return azn;
        }
        set
        {
            if (azn != value)
            {
                object orderListShowAlbID = this.OrderListShowAlbID;
                this.azn = value;
                object newValue = this.OrderListShowAlbID;
                OnPropertyChanged("OrderListShowAlbID", orderListShowAlbID, newValue);
            }
        }
    }

    public bool OrderListShowFacID
    {
        get
        {
            return azo;
        }
        set
        {
            if (azo != value)
            {
                object orderListShowFacID = this.OrderListShowFacID;
                this.azo = value;
                object newValue = this.OrderListShowFacID;
                OnPropertyChanged("OrderListShowFacID", orderListShowFacID, newValue);
            }
        }
    }

    public bool OrderListShowRemark
    {
        get
        {
            return azp;
        }
        set
        {
            if (azp != value)
            {
                object orderListShowRemark = this.OrderListShowRemark;
                this.azp = value;
                object newValue = this.OrderListShowRemark;
                OnPropertyChanged("OrderListShowRemark", orderListShowRemark, newValue);
            }
        }
    }

    public bool OrderListSaveLocation
    {
        get
        {
            return azq;
        }
        set
        {
            if (azq != value)
            {
                object orderListSaveLocation = this.OrderListSaveLocation;
                this.azq = value;
                object newValue = this.OrderListSaveLocation;
                OnPropertyChanged("OrderListSaveLocation", orderListSaveLocation, newValue);
            }
        }
    }

    /// <summary>
    /// Any int is accepted, including zero and negative numbers. Callers that restore a window size
    /// from this must apply their own bounds.
    /// </summary>
    public int OrderListHeight
    {
        get
        {
            return azr;
        }
        set
        {
            if (azr != value)
            {
                object orderListHeight = this.OrderListHeight;
                this.azr = value;
                object newValue = this.OrderListHeight;
                OnPropertyChanged("OrderListHeight", orderListHeight, newValue);
            }
        }
    }

    /// <summary>
    /// No lower bound is applied. A width of 0 is stored and reported as given.
    /// </summary>
    public int OrderListWidth
    {
        get
        {
            return azs;
        }
        set
        {
            if (azs != value)
            {
                object orderListWidth = this.OrderListWidth;
                this.azs = value;
                object newValue = this.OrderListWidth;
                OnPropertyChanged("OrderListWidth", orderListWidth, newValue);
            }
        }
    }

    public bool Order_SaveLocation
    {
        get
        {
            return azt;
        }
        set
        {
            if (azt != value)
            {
                object order_SaveLocation = this.Order_SaveLocation;
                this.azt = value;
                object newValue = this.Order_SaveLocation;
                OnPropertyChanged("Order_SaveLocation", order_SaveLocation, newValue);
            }
        }
    }

    /// <summary>
    /// The stored value is only saved and reported here. Sizing and limits are left to the code
    /// that applies it.
    /// </summary>
    public int Order_Height
    {
        get
        {
            return azu;
        }
        set
        {
            if (azu != value)
            {
                object order_Height = this.Order_Height;
                this.azu = value;
                object newValue = this.Order_Height;
                OnPropertyChanged("Order_Height", order_Height, newValue);
            }
        }
    }

    public int Order_Width
    {
        get
        {
            return azv;
        }
        set
        {
            if (azv != value)
            {
                object order_Width = this.Order_Width;
                this.azv = value;
                object newValue = this.Order_Width;
                OnPropertyChanged("Order_Width", order_Width, newValue);
            }
        }
    }

    public bool Purchase_SaveLocation
    {
        get
        {
            return azw;
        }
        set
        {
            if (azw != value)
            {
                object purchase_SaveLocation = this.Purchase_SaveLocation;
                this.azw = value;
                object newValue = this.Purchase_SaveLocation;
                OnPropertyChanged("Purchase_SaveLocation", purchase_SaveLocation, newValue);
            }
        }
    }

    /// <summary>
    /// The value is accepted as given, with no check against screen size.
    /// </summary>
    public int Purchase_H
    {
        get
        {
            return azx;
        }
        set
        {
            if (azx != value)
            {
                object purchase_H = this.Purchase_H;
                this.azx = value;
                object newValue = this.Purchase_H;
                OnPropertyChanged("Purchase_H", purchase_H, newValue);
            }
        }
    }

    public int Purchase_W
    {
        get
        {
            return azy;
        }
        set
        {
            if (azy != value)
            {
                object purchase_W = this.Purchase_W;
                this.azy = value;
                object newValue = this.Purchase_W;
                OnPropertyChanged("Purchase_W", purchase_W, newValue);
            }
        }
    }

    public bool Product_SaveLocation
    {
        get
        {
            return azz;
        }
        set
        {
            if (azz != value)
            {
                object product_SaveLocation = this.Product_SaveLocation;
                this.azz = value;
                object newValue = this.Product_SaveLocation;
                OnPropertyChanged("Product_SaveLocation", product_SaveLocation, newValue);
            }
        }
    }

    /// <summary>
    /// Zero and negative heights pass through unchanged.
    /// </summary>
    public int Product_H
    {
        get
        {
            return baa;
        }
        set
        {
            if (baa != value)
            {
                object product_H = this.Product_H;
                this.baa = value;
                object newValue = this.Product_H;
                OnPropertyChanged("Product_H", product_H, newValue);
            }
        }
    }

    public int Product_W
    {
        get
        {
            return bab;
        }
        set
        {
            if (bab != value)
            {
                object product_W = this.Product_W;
                this.bab = value;
                object newValue = this.Product_W;
                OnPropertyChanged("Product_W", product_W, newValue);
            }
        }
    }

    public bool PurchaseList_SaveLocation
    {
        get
        {
            return bac;
        }
        set
        {
            if (bac != value)
            {
                object purchaseList_SaveLocation = this.PurchaseList_SaveLocation;
                this.bac = value;
                object newValue = this.PurchaseList_SaveLocation;
                OnPropertyChanged("PurchaseList_SaveLocation", purchaseList_SaveLocation, newValue);
            }
        }
    }

    /// <summary>
    /// This setter enforces no range. Callers restoring the list size must bound it themselves.
    /// </summary>
    public int PurchaseList_H
    {
        get
        {
            return bad;
        }
        set
        {
            if (bad != value)
            {
                object purchaseList_H = this.PurchaseList_H;
                this.bad = value;
                object newValue = this.PurchaseList_H;
                OnPropertyChanged("PurchaseList_H", purchaseList_H, newValue);
            }
        }
    }

    public int PurchaseList_W
    {
        get
        {
            return bae;
        }
        set
        {
            if (bae != value)
            {
                object purchaseList_W = this.PurchaseList_W;
                this.bae = value;
                object newValue = this.PurchaseList_W;
                OnPropertyChanged("PurchaseList_W", purchaseList_W, newValue);
            }
        }
    }

    public bool bakServer_CopyToOrderForm
    {
        get
        {
            return baf;
        }
        set
        {
            if (baf != value)
            {
                object bakServer_CopyToOrderForm = this.bakServer_CopyToOrderForm;
                this.baf = value;
                object newValue = this.bakServer_CopyToOrderForm;
                OnPropertyChanged("bakServer_CopyToOrderForm", bakServer_CopyToOrderForm, newValue);
            }
        }
    }

    public bool bakServer_Pucharse
    {
        get
        {
            return bag;
        }
        set
        {
            if (bag != value)
            {
                object bakServer_Pucharse = this.bakServer_Pucharse;
                this.bag = value;
                object newValue = this.bakServer_Pucharse;
                OnPropertyChanged("bakServer_Pucharse", bakServer_Pucharse, newValue);
            }
        }
    }

    public bool RemoteSQLStockAndPuchaseTotal
    {
        get
        {
            return bah;
        }
        set
        {
            if (bah != value)
            {
                object remoteSQLStockAndPuchaseTotal = this.RemoteSQLStockAndPuchaseTotal;
                this.bah = value;
                object newValue = this.RemoteSQLStockAndPuchaseTotal;
                OnPropertyChanged("RemoteSQLStockAndPuchaseTotal", remoteSQLStockAndPuchaseTotal, newValue);
            }
        }
    }

    public bool RemoteSQLNoCalcLocal
    {
        get
        {
            return bai;
        }
        set
        {
            if (bai != value)
            {
                object remoteSQLNoCalcLocal = this.RemoteSQLNoCalcLocal;
                this.bai = value;
                object newValue = this.RemoteSQLNoCalcLocal;
                OnPropertyChanged("RemoteSQLNoCalcLocal", remoteSQLNoCalcLocal, newValue);
            }
        }
    }

    public bool RemoteSQLnoOrderByDate
    {
        get
        {
            return baj;
        }
        set
        {
            if (baj != value)
            {
                object remoteSQLnoOrderByDate = this.RemoteSQLnoOrderByDate;
                this.baj = value;
                object newValue = this.RemoteSQLnoOrderByDate;
                OnPropertyChanged("RemoteSQLnoOrderByDate", remoteSQLnoOrderByDate, newValue);
            }
        }
    }

    public bool RemotePicShowCatalog1
    {
        get
        {
            return bak;
        }
        set
        {
            if (bak != value)
            {
                object remotePicShowCatalog = this.RemotePicShowCatalog1;
                this.bak = value;
                object newValue = this.RemotePicShowCatalog1;
                OnPropertyChanged("RemotePicShowCatalog1", remotePicShowCatalog, newValue);
            }
        }
    }

    /// <summary>
    /// The converter turns this value into encrypted text when the settings are written as JSON and
    /// back when they are read, so the stored file never holds the plain connection text. Code that
    /// reads the JSON without this converter gets the encrypted form.
    /// </summary>
    [JsonConverter(typeof(CryptAESJsonConverter))]
    [Column(StringLength = -1)]
    public string ConnectionString_bak
    {
        get
        {
            return bal;
        }
        set
        {
            // The comparison is on the plain text held in memory. Only the JSON form is encrypted.
            if (!string.Equals(bal, value, StringComparison.Ordinal))
            {
                object connectionString_bak = this.ConnectionString_bak;
                this.bal = value;
                object newValue = this.ConnectionString_bak;
                OnPropertyChanged("ConnectionString_bak", connectionString_bak, newValue);
            }
        }
    }

    public string BakupPath
    {
        get
        {
            return bam;
        }
        set
        {
            // Ordinal comparison means path text differing only in case counts as a new value,
            // even where the file system would treat both as the same folder.
            if (!string.Equals(bam, value, StringComparison.Ordinal))
            {
                object bakupPath = this.BakupPath;
                this.bam = value;
                object newValue = this.BakupPath;
                OnPropertyChanged("BakupPath", bakupPath, newValue);
            }
        }
    }

    public bool XianSBFB
    {
        get
        {
            return ban;
        }
        set
        {
            if (ban != value)
            {
                object xianSBFB = this.XianSBFB;
                this.ban = value;
                object newValue = this.XianSBFB;
                OnPropertyChanged("XianSBFB", xianSBFB, newValue);
            }
        }
    }

    public bool OrdersVarioNameFijo
    {
        get
        {
            return bao;
        }
        set
        {
            if (bao != value)
            {
                object ordersVarioNameFijo = this.OrdersVarioNameFijo;
                this.bao = value;
                object newValue = this.OrdersVarioNameFijo;
                OnPropertyChanged("OrdersVarioNameFijo", ordersVarioNameFijo, newValue);
            }
        }
    }

    public bool MainNoDateTime
    {
        get
        {
            return bap;
        }
        set
        {
            if (bap != value)
            {
                object mainNoDateTime = this.MainNoDateTime;
                this.bap = value;
                object newValue = this.MainNoDateTime;
                OnPropertyChanged("MainNoDateTime", mainNoDateTime, newValue);
            }
        }
    }

    public bool Remind_Orders_ChgProduct
    {
        get
        {
            return baq;
        }
        set
        {
            if (baq != value)
            {
                object remind_Orders_ChgProduct = this.Remind_Orders_ChgProduct;
                this.baq = value;
                object newValue = this.Remind_Orders_ChgProduct;
                OnPropertyChanged("Remind_Orders_ChgProduct", remind_Orders_ChgProduct, newValue);
            }
        }
    }

    public bool Remind_Bakup_dbsize_more_then_500mb
    {
        get
        {
            return bas;
        }
        set
        {
            if (bas != value)
            {
                object remind_Bakup_dbsize_more_then_500mb = this.Remind_Bakup_dbsize_more_then_500mb;
                this.bas = value;
                object newValue = this.Remind_Bakup_dbsize_more_then_500mb;
                OnPropertyChanged("Remind_Bakup_dbsize_more_then_500mb", remind_Bakup_dbsize_more_then_500mb, newValue);
            }
        }
    }

    public bool OrdersFindIncPname
    {
        get
        {
            return bat;
        }
        set
        {
            if (bat != value)
            {
                object ordersFindIncPname = this.OrdersFindIncPname;
                this.bat = value;
                object newValue = this.OrdersFindIncPname;
                OnPropertyChanged("OrdersFindIncPname", ordersFindIncPname, newValue);
            }
        }
    }

    public bool Order2010PIC_ColPriceShow
    {
        get
        {
            return bau;
        }
        set
        {
            if (bau != value)
            {
                object order2010PIC_ColPriceShow = this.Order2010PIC_ColPriceShow;
                this.bau = value;
                object newValue = this.Order2010PIC_ColPriceShow;
                OnPropertyChanged("Order2010PIC_ColPriceShow", order2010PIC_ColPriceShow, newValue);
            }
        }
    }

    /// <summary>
    /// Any int is accepted. This setter stores it and reports the change and nothing more.
    /// </summary>
    public int PrnHead
    {
        get
        {
            return bav;
        }
        set
        {
            if (bav != value)
            {
                object prnHead = this.PrnHead;
                this.bav = value;
                object newValue = this.PrnHead;
                OnPropertyChanged("PrnHead", prnHead, newValue);
            }
        }
    }

    public bool TicketPrintHead1
    {
        get
        {
            return baw;
        }
        set
        {
            if (baw != value)
            {
                object ticketPrintHead = this.TicketPrintHead1;
                this.baw = value;
                object newValue = this.TicketPrintHead1;
                OnPropertyChanged("TicketPrintHead1", ticketPrintHead, newValue);
            }
        }
    }

    public bool PrintTicketTaxDetails
    {
        get
        {
            return bax;
        }
        set
        {
            if (bax != value)
            {
                object printTicketTaxDetails = this.PrintTicketTaxDetails;
                this.bax = value;
                object newValue = this.PrintTicketTaxDetails;
                OnPropertyChanged("PrintTicketTaxDetails", printTicketTaxDetails, newValue);
            }
        }
    }

    public string BarCodeSimpleLabel
    {
        get
        {
            return bay;
        }
        set
        {
            // An empty label text and null are distinct values and switching between them is
            // reported.
            if (!string.Equals(bay, value, StringComparison.Ordinal))
            {
                object barCodeSimpleLabel = this.BarCodeSimpleLabel;
                this.bay = value;
                object newValue = this.BarCodeSimpleLabel;
                OnPropertyChanged("BarCodeSimpleLabel", barCodeSimpleLabel, newValue);
            }
        }
    }

    public decimal ChnTicketSubTotalCusSpace
    {
        get
        {
            return baz;
        }
        set
        {
            // decimal equality is by value, so 2 and 2.00 are equal and the setter returns without
            // storing the new scale.
            if (!decimal.Equals(baz, value))
            {
                object chnTicketSubTotalCusSpace = this.ChnTicketSubTotalCusSpace;
                this.baz = value;
                object newValue = this.ChnTicketSubTotalCusSpace;
                OnPropertyChanged("ChnTicketSubTotalCusSpace", chnTicketSubTotalCusSpace, newValue);
            }
        }
    }

    public bool OrderReturnToXX2
    {
        get
        {
            return bba;
        }
        set
        {
            if (bba != value)
            {
                object orderReturnToXX = this.OrderReturnToXX2;
                this.bba = value;
                object newValue = this.OrderReturnToXX2;
                OnPropertyChanged("OrderReturnToXX2", orderReturnToXX, newValue);
            }
        }
    }

    /// <summary>
    /// Changing this switch raises the same old/new notification as any other setting. Nothing in
    /// this setter reacts to it directly.
    /// </summary>
    public bool IsClientPC
    {
        get
        {
            return bbb;
        }
        set
        {
            if (bbb != value)
            {
                object isClientPC = this.IsClientPC;
                this.bbb = value;
                object newValue = this.IsClientPC;
                OnPropertyChanged("IsClientPC", isClientPC, newValue);
            }
        }
    }

    /// <summary>
    /// The setter runs only on a real change, so setting the same value from a bound control causes
    /// no event.
    /// </summary>
    public bool PuntoEnCode
    {
        get
        {
            return bbc;
        }
        set
        {
            if (bbc != value)
            {
                object puntoEnCode = this.PuntoEnCode;
                this.bbc = value;
                object newValue = this.PuntoEnCode;
                OnPropertyChanged("PuntoEnCode", puntoEnCode, newValue);
            }
        }
    }

    public bool RemindSyncDatetime
    {
        get
        {
            return bbd;
        }
        set
        {
            if (bbd != value)
            {
                object remindSyncDatetime = this.RemindSyncDatetime;
                this.bbd = value;
                object newValue = this.RemindSyncDatetime;
                OnPropertyChanged("RemindSyncDatetime", remindSyncDatetime, newValue);
            }
        }
    }

    public decimal OrderValeUseDateLimit
    {
        get
        {
            return bbe;
        }
        set
        {
            // The same value rule applies. A limit of 0 is stored and reported like any other
            // number, and no range is enforced here.
            if (!decimal.Equals(bbe, value))
            {
                object orderValeUseDateLimit = this.OrderValeUseDateLimit;
                this.bbe = value;
                object newValue = this.OrderValeUseDateLimit;
                OnPropertyChanged("OrderValeUseDateLimit", orderValeUseDateLimit, newValue);
            }
        }
    }

    public bool OrderValeNoIncStarProducts
    {
        get
        {
            return bbf;
        }
        set
        {
            if (bbf != value)
            {
                object orderValeNoIncStarProducts = this.OrderValeNoIncStarProducts;
                this.bbf = value;
                object newValue = this.OrderValeNoIncStarProducts;
                OnPropertyChanged("OrderValeNoIncStarProducts", orderValeNoIncStarProducts, newValue);
            }
        }
    }

    public bool CusPriceTrack
    {
        get
        {
            return bbg;
        }
        set
        {
            if (bbg != value)
            {
                object cusPriceTrack = this.CusPriceTrack;
                this.bbg = value;
                object newValue = this.CusPriceTrack;
                OnPropertyChanged("CusPriceTrack", cusPriceTrack, newValue);
            }
        }
    }

    public bool OrderExactCalcProfit
    {
        get
        {
            return bbh;
        }
        set
        {
            if (bbh != value)
            {
                object orderExactCalcProfit = this.OrderExactCalcProfit;
                this.bbh = value;
                object newValue = this.OrderExactCalcProfit;
                OnPropertyChanged("OrderExactCalcProfit", orderExactCalcProfit, newValue);
            }
        }
    }

    public bool PurchaseUpdateSupplier
    {
        get
        {
            return bbi;
        }
        set
        {
            if (bbi != value)
            {
                object purchaseUpdateSupplier = this.PurchaseUpdateSupplier;
                this.bbi = value;
                object newValue = this.PurchaseUpdateSupplier;
                OnPropertyChanged("PurchaseUpdateSupplier", purchaseUpdateSupplier, newValue);
            }
        }
    }

    public bool OrderOrderByLastCode
    {
        get
        {
            return bbj;
        }
        set
        {
            if (bbj != value)
            {
                object orderOrderByLastCode = this.OrderOrderByLastCode;
                this.bbj = value;
                object newValue = this.OrderOrderByLastCode;
                OnPropertyChanged("OrderOrderByLastCode", orderOrderByLastCode, newValue);
            }
        }
    }

    public bool PayModeCusPrePay
    {
        get
        {
            return bbk;
        }
        set
        {
            if (bbk != value)
            {
                object payModeCusPrePay = this.PayModeCusPrePay;
                this.bbk = value;
                object newValue = this.PayModeCusPrePay;
                OnPropertyChanged("PayModeCusPrePay", payModeCusPrePay, newValue);
            }
        }
    }

}
