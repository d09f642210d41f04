Namespace My

    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        <Global.System.Configuration.UserScopedSettingAttribute(),
 Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
 Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property loadSyncSimple() As Boolean
            Get
                Return CType(Me("loadSyncSimple"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("loadSyncSimple") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property ReportA4_withPayMode() As Boolean
            Get
                Return CType(Me("ReportA4_withPayMode"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("ReportA4_withPayMode") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
 Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
 Global.System.Configuration.DefaultSettingValueAttribute("010203170414100509121308070611151618192021")>
        Public Property DirectImportFormat() As String
            Get
                Return CType(Me("DirectImportFormat"), String)
            End Get
            Set(ByVal value As String)
                Me("DirectImportFormat") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
 Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
 Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property DirectImportFormatCheck() As Boolean
            Get
                Return CType(Me("DirectImportFormatCheck"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("DirectImportFormatCheck") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
 Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
 Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property SalesNegativeAddStar() As Boolean
            Get
                Return CType(Me("SalesNegativeAddStar"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("SalesNegativeAddStar") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
 Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
 Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property product_must_selectone() As Boolean
            Get
                Return CType(Me("product_must_selectone"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("product_must_selectone") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property ConnectionStringORG() As String
            Get
                Return CType(Me("ConnectionStringORG"), String)
            End Get
            Set(ByVal value As String)
                Me("ConnectionStringORG") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property ConnectionStringORGddns() As Boolean
            Get
                Return CType(Me("ConnectionStringORGddns"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("ConnectionStringORGddns") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property ConnectionStringORGStr() As String
            Get
                Return CType(Me("ConnectionStringORGStr"), String)
            End Get
            Set(ByVal value As String)
                Me("ConnectionStringORGStr") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property RemoteSyncPictureMd5() As Boolean
            Get
                Return CType(Me("RemoteSyncPictureMd5"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("RemoteSyncPictureMd5") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property RopaPlusUseCodeName() As Boolean
            Get
                Return CType(Me("RopaPlusUseCodeName"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("RopaPlusUseCodeName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property CheckBoxFixYDiscount() As Boolean
            Get
                Return CType(Me("CheckBoxFixYDiscount"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("CheckBoxFixYDiscount") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property ProductsPicPathExp() As String
            Get
                Return CType(Me("ProductsPicPathExp"), String)
            End Get
            Set(ByVal value As String)
                Me("ProductsPicPathExp") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DianHuoFTP2() As String
            Get
                Return CType(Me("DianHuoFTP2"), String)
            End Get
            Set(ByVal value As String)
                Me("DianHuoFTP2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("True")>
        Public Property OrdersDisableColorSplitWhenMoreThen40Lines() As Boolean
            Get
                Return CType(Me("OrdersDisableColorSplitWhenMoreThen40Lines"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("OrdersDisableColorSplitWhenMoreThen40Lines") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property StockListFillByStorageLocationPhoto() As Boolean
            Get
                Return CType(Me("StockListFillByStorageLocationPhoto"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("StockListFillByStorageLocationPhoto") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property TimeOutExitLogin() As Boolean
            Get
                Return CType(Me("TimeOutExitLogin"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("TimeOutExitLogin") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("300")>
        Public Property TimeOutExitLoginSec() As Decimal
            Get
                Return CType(Me("TimeOutExitLoginSec"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("TimeOutExitLoginSec") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property SPECCODE() As String
            Get
                Return CType(Me("SPECCODE"), String)
            End Get
            Set(ByVal value As String)
                Me("SPECCODE") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property URL_upload_to_web_HttpPath() As String
            Get
                Return CType(Me("URL_upload_to_web_HttpPath"), String)
            End Get
            Set(ByVal value As String)
                Me("URL_upload_to_web_HttpPath") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("1000")>
        Public Property ScaleImageW() As Decimal
            Get
                Return CType(Me("ScaleImageW"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("ScaleImageW") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("750")>
        Public Property ScaleImageH() As Decimal
            Get
                Return CType(Me("ScaleImageH"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("ScaleImageH") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property ScaleImageOverwrite() As Boolean
            Get
                Return CType(Me("ScaleImageOverwrite"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("ScaleImageOverwrite") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property ScaleImageEnable() As Boolean
            Get
                Return CType(Me("ScaleImageEnable"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("ScaleImageEnable") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property ConnectionStringORGcusStr() As String
            Get
                Return CType(Me("ConnectionStringORGcusStr"), String)
            End Get
            Set(ByVal value As String)
                Me("ConnectionStringORGcusStr") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property autoExecImpSQL() As Boolean
            Get
                Return CType(Me("autoExecImpSQL"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("autoExecImpSQL") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("True")>
        Public Property RemoteSyncUsercoode() As Boolean
            Get
                Return CType(Me("RemoteSyncUsercoode"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("RemoteSyncUsercoode") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("True")>
        Public Property SyncSkipDBphoto() As Boolean
            Get
                Return CType(Me("SyncSkipDBphoto"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("SyncSkipDBphoto") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property syncDebugMode() As Boolean
            Get
                Return CType(Me("syncDebugMode"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("syncDebugMode") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
    Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
    Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property syncInitNoLoad() As Boolean
            Get
                Return CType(Me("syncInitNoLoad"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("syncInitNoLoad") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
    Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
    Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property minTotal2Invoice() As Boolean
            Get
                Return CType(Me("minTotal2Invoice"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("minTotal2Invoice") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
    Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
    Global.System.Configuration.DefaultSettingValueAttribute("10")>
        Public Property minTotal2InvoiceValue() As Decimal
            Get
                Return CType(Me("minTotal2InvoiceValue"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("minTotal2InvoiceValue") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property OrdersForceCusDto() As Boolean
            Get
                Return CType(Me("OrdersForceCusDto"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("OrdersForceCusDto") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property SplitListFillByStorageLocation() As Boolean
            Get
                Return CType(Me("SplitListFillByStorageLocation"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("SplitListFillByStorageLocation") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property OrdersDtoLimit() As Decimal
            Get
                Return CType(Me("OrdersDtoLimit"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("OrdersDtoLimit") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property BarcodeRopaOrderSerchNoSize() As Boolean
            Get
                Return CType(Me("BarcodeRopaOrderSerchNoSize"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("BarcodeRopaOrderSerchNoSize") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property OrderListShowETotal() As Boolean
            Get
                Return CType(Me("OrderListShowETotal"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("OrderListShowETotal") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("SELECT   CategoryID+10 AS ID, 1 AS [Active (0/1)], CategoryName, 'Home' AS [Parent category]" &
        ", 0 AS [Root category (0/1)], Description, CategoryName AS [Meta title], CategoryN" &
        "ame AS [Meta keywords], CategoryName AS [Meta description], CategoryName AS [URL rewritten], " &
        " '' as URL1 FROM  Categories  ORDER BY ID")>
        Public Property ExpFamily() As String
            Get
                Return CType(Me("ExpFamily"), String)
            End Get
            Set(ByVal value As String)
                Me("ExpFamily") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("SELECT   Products.ProductID + 10 AS ID, 1 AS [Active (0/1)], Products.ProductName, Categor" &
        "ies.CategoryName, Products.UnitPrice,1 AS [Tax rules ID], Products.UnitPrice2 AS [Wholesale price], 1 AS [On sale (0/1)], '' AS [Discount amount],Product" &
        "s.Discount / 100 AS [Discount percent], Products.DtoStartDate, Products.DtoExipDa" &
        "te,Products.BarCode AS [Reference #],'' AS [Supplier reference #], '' AS Supplier" &
        ", '' AS Manufacturer, '' as barcode, '' AS UPC, 1 AS Ecotax, 1 AS Width,1 AS Heig" &
        "ht, 1 AS Depth, 1 AS Weight, Products.UnitsInStock, 1 AS [Minimal quantity], 'bot" &
        "h' AS Visibility,'' AS [Additional shipping cost], '' AS Unity, '' AS [Unit price" &
        "], '' AS [Short description], '' AS Description,Products.ProductName AS Tags, Pro" &
        "ducts.ProductName AS MetaTitle, Products.ProductName AS Metakeywords,Products.Pr" &
        "oductName AS Metadescription, replace(Products.ProductName,' ','-') AS URLrewritt" &
        "en, 'In Stock' AS [Text when in stock],'Current supply Ordering availlable' AS [T" &
        "ext when backorder allowed], '' AS [Available for order 0 = No],'' AS [Product av" &
        "ailable date], '' AS [Product creation date], '' AS [Show price 0 = No],'http://U" &
        "RL/' + convert(nvarchar(max), Products.Picture)+'.jpg'  AS 'Image URLs', '' AS [I" &
        "mage alt texts], 0 AS [Delete existing images 0 = No],'' AS [Feature(Name:Value:P" &
        "osition)], 0 AS 'Available online only 0 = No', 'new' AS Condition,0 AS [Customiz" &
        "able 0 ], 0 AS [Uploadable files 0 = No], 0 AS [Text fields 0 = No],0 AS [Out of " &
        "stock], 0 AS [ID / Name of shop], 0 AS [Advanced stock management], 0 AS [Depends" &
        " On Stock],0 AS Warehouse FROM Products LEFT OUTER JOIN Categories ON Products.Ca" &
        "tegoryID = Categories.CategoryID ORDER BY ID")>
        Public Property ExpProduct() As String
            Get
                Return CType(Me("ExpProduct"), String)
            End Get
            Set(ByVal value As String)
                Me("ExpProduct") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("True")>
        Public Property BarcodeExpTime() As Boolean
            Get
                Return CType(Me("BarcodeExpTime"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("BarcodeExpTime") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("60")>
        Public Property BarcodeExpH() As Decimal
            Get
                Return CType(Me("BarcodeExpH"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("BarcodeExpH") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("17")>
        Public Property BarcodeExpH2() As Decimal
            Get
                Return CType(Me("BarcodeExpH2"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("BarcodeExpH2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property ProductList_Remark() As Boolean
            Get
                Return CType(Me("ProductList_Remark"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("ProductList_Remark") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property ProductList_Status() As Boolean
            Get
                Return CType(Me("ProductList_Status"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("ProductList_Status") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property ProductList_CategoryID() As Boolean
            Get
                Return CType(Me("ProductList_CategoryID"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("ProductList_CategoryID") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property ProductList_SupplierID() As Boolean
            Get
                Return CType(Me("ProductList_SupplierID"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("ProductList_SupplierID") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property ProductList_DtoStartDate() As Boolean
            Get
                Return CType(Me("ProductList_DtoStartDate"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("ProductList_DtoStartDate") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property ProductList_DtoExipDate() As Boolean
            Get
                Return CType(Me("ProductList_DtoExipDate"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("ProductList_DtoExipDate") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property ProductList_Discount() As Boolean
            Get
                Return CType(Me("ProductList_Discount"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("ProductList_Discount") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("19")>
        Public Property BarcodeExpH0() As Decimal
            Get
                Return CType(Me("BarcodeExpH0"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("BarcodeExpH0") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("25")>
        Public Property BarcodeExpH0Words() As Decimal
            Get
                Return CType(Me("BarcodeExpH0Words"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("BarcodeExpH0Words") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("^^^")>
        Public Property BarcodeExpPreX() As String
            Get
                Return CType(Me("BarcodeExpPreX"), String)
            End Get
            Set(ByVal value As String)
                Me("BarcodeExpPreX") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("5")>
        Public Property BarcodeExpAutoPrnTime() As Decimal
            Get
                Return CType(Me("BarcodeExpAutoPrnTime"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("BarcodeExpAutoPrnTime") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property RemoteSQLSale() As Boolean
            Get
                Return CType(Me("RemoteSQLSale"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("RemoteSQLSale") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property ivareport_cpcity() As Boolean
            Get
                Return CType(Me("ivareport_cpcity"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("ivareport_cpcity") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property Product_SizeCalc() As Boolean
            Get
                Return CType(Me("Product_SizeCalc"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Product_SizeCalc") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property TicketNew2017() As Boolean
            Get
                Return CType(Me("TicketNew2017"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("TicketNew2017") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property DetailsTicketSQL() As String
            Get
                Return CType(Me("DetailsTicketSQL"), String)
            End Get
            Set(ByVal value As String)
                Me("DetailsTicketSQL") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("2")>
        Public Property DialogWMSOption() As Integer
            Get
                Return CType(Me("DialogWMSOption"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("DialogWMSOption") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property OrderZeroNoAlert() As Boolean
            Get
                Return CType(Me("OrderZeroNoAlert"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("OrderZeroNoAlert") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property FormRemoteStockEnableReorderRow() As Boolean
            Get
                Return CType(Me("FormRemoteStockEnableReorderRow"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("FormRemoteStockEnableReorderRow") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property OrdersDtoDto3() As Boolean
            Get
                Return CType(Me("OrdersDtoDto3"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("OrdersDtoDto3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property ExpHttpUrl() As String
            Get
                Return CType(Me("ExpHttpUrl"), String)
            End Get
            Set(ByVal value As String)
                Me("ExpHttpUrl") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property OrderReportRemovePayback() As Boolean
            Get
                Return CType(Me("OrderReportRemovePayback"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("OrderReportRemovePayback") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property PrnTicketWithClientInfoAlways() As Boolean
            Get
                Return CType(Me("PrnTicketWithClientInfoAlways"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("PrnTicketWithClientInfoAlways") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("True")>
        Public Property OrderNoUseBarcodeRopaOrderSerch() As Boolean
            Get
                Return CType(Me("OrderNoUseBarcodeRopaOrderSerch"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("OrderNoUseBarcodeRopaOrderSerch") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("True")>
        Public Property RemoteNoUpdateProductInfo() As Boolean
            Get
                Return CType(Me("RemoteNoUpdateProductInfo"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("RemoteNoUpdateProductInfo") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property PayCusDefPayMode4() As Boolean
            Get
                Return CType(Me("PayCusDefPayMode4"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("PayCusDefPayMode4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property AdvReportED() As Boolean
            Get
                Return CType(Me("AdvReportED"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("AdvReportED") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property Arqueo() As Boolean
            Get
                Return CType(Me("Arqueo"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Arqueo") = value
            End Set
        End Property
    End Class
End Namespace
