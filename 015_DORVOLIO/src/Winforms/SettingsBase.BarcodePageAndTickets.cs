using System;
using System.ComponentModel;
using System.Diagnostics;
using BootstrapBlazor.Components;

namespace DORVOLIO.Winforms;

public partial class SettingsBase : INotifyPropertyChanged
{
    /// <summary>
    /// Encrypted by CryptAESJsonConverter only when written or read through System.Text.Json; the
    /// getter and setter always hold the plain string, so code reading this property in memory sees
    /// the unencrypted value.
    /// </summary>
    [System.Text.Json.Serialization.JsonConverter(typeof(CryptAESJsonConverter))]
    public String Net_Remote_Connecting1
    {
        // Returns the field as stored, with no default substituted; an unset connection string
        // comes back as null.
        get => ath;
        set
        {
            // Ordinal comparison means a change of letter case counts as a new value and raises a
            // notification, while assigning the same string again raises nothing. Two nulls
            // compare equal, so null to null is silent too.
            if (string.Equals(ath, value, StringComparison.Ordinal)) return;
            // The old value is read through the getter before the field is overwritten; swapping
            // these two lines would report the new value as both old and new.
            var oldString = Net_Remote_Connecting1;
            ath = value;
            var newString = Net_Remote_Connecting1;
            // Listeners receive the property name together with both values, so they can undo or
            // log a change without keeping their own copy of the previous setting.
            OnPropertyChanged(nameof(Net_Remote_Connecting1), oldString, newString);
        }
    }

    /// <summary>
    /// Same converter as Net_Remote_Connecting1; both connection strings round-trip through JSON
    /// encrypted and live in memory in plain form.
    /// </summary>
    [System.Text.Json.Serialization.JsonConverter(typeof(CryptAESJsonConverter))]
    public String Net_Remote_Connecting2
    {
        get => ati;
        set
        {
            if (string.Equals(ati, value, StringComparison.Ordinal)) return;
            var oldString = Net_Remote_Connecting2;
            ati = value;
            var newString = Net_Remote_Connecting2;
            OnPropertyChanged(nameof(Net_Remote_Connecting2), oldString, newString);
        }
    }

    /// <summary>
    /// 当前视频是否保质期
    /// </summary>
    public bool ShiPinBaoZhiQi
    {
        get => atg;
        set
        {
            // A bool setter only notifies on a real flip, so binding the same value back from a
            // control never causes a notification loop.
            if (atg == value) return;
            var oldString = ShiPinBaoZhiQi;
            atg = value;
            var newString = ShiPinBaoZhiQi;
            OnPropertyChanged(nameof(ShiPinBaoZhiQi), oldString, newString);
        }
    }

    public bool Debug
    {
        get => atj;
        set
        {
            if (atj == value) return;
            var oldString = Debug;
            atj = value;
            var newString = Debug;
            OnPropertyChanged(nameof(Debug), oldString, newString);
        }
    }

    /// <summary>
    /// 历史价格 20230616 历史价格导出走这个逻辑
    /// </summary>
    public bool ProductExportPrice2
    {
        get => atk;
        set
        {
            if (atk == value) return;
            var oldString = ProductExportPrice2;
            atk = value;
            var newString = ProductExportPrice2;
            OnPropertyChanged(nameof(ProductExportPrice2), oldString, newString);
        }
    }

    /// <summary>
    /// 是否启用独立的资料打印模版
    /// </summary>
    public bool BarcodePrice2
    {
        get => atl;
        set
        {
            if (atl == value) return;
            var oldString = BarcodePrice2;
            atl = value;
            var newString = BarcodePrice2;
            OnPropertyChanged(nameof(BarcodePrice2), oldString, newString);
        }
    }

    /// <summary>
    /// 当前打印参数-顶部
    /// </summary>
    public decimal BarcodePagTop
    {
        // Top label margin; the shown setter accepts any decimal, including negative values, so
        // range limits must come from the editing control or the printing code.
        get => atm;
        set
        {
            // Decimal equality ignores trailing zeros, so setting 1.0 where 1.00 is stored counts
            // as no change and raises nothing.
            if (atm == value) return;
            var oldString = BarcodePagTop;
            atm = value;
            var newString = BarcodePagTop;
            OnPropertyChanged(nameof(BarcodePagTop), oldString, newString);
        }
    }

    /// <summary>
    /// 当前打印参数-底部
    /// </summary>
    public decimal BarcodePagButtom
    {
        // Bottom label margin, stored without range checks like the other three margins.
        get => atn;
        set
        {
            if (atn == value) return;
            var oldString = BarcodePagButtom;
            atn = value;
            var newString = BarcodePagButtom;
            OnPropertyChanged(nameof(BarcodePagButtom), oldString, newString);
        }
    }

    /// <summary>
    /// 当前打印参数-左边
    /// </summary>
    public decimal BarcodePagLeft
    {
        // Left label margin; no clamping happens here.
        get => ato;
        set
        {
            if (ato == value) return;
            var oldString = BarcodePagLeft;
            ato = value;
            var newString = BarcodePagLeft;
            OnPropertyChanged(nameof(BarcodePagLeft), oldString, newString);
        }
    }

    /// <summary>
    /// 当前打印参数-右边
    /// </summary>
    public decimal BarcodePagRight
    {
        // Right label margin; no clamping happens here.
        get => atp;
        set
        {
            if (atp == value) return;
            var oldString = BarcodePagRight;
            atp = value;
            var newString = BarcodePagRight;
            OnPropertyChanged(nameof(BarcodePagRight), oldString, newString);
        }
    }

    /// <summary>
    /// 自定义标签纸张
    /// </summary>
    public bool BarCodePagCustomer
    {
        get => atq;
        set
        {
            if (atq == value) return;
            var oldString = BarCodePagCustomer;
            atq = value;
            var newString = BarCodePagCustomer;
            OnPropertyChanged(nameof(BarCodePagCustomer), oldString, newString);
        }
    }

    /// <summary>
    /// 条码打印预览
    /// </summary>
    public bool BarcodePrintPrview
    {
        get => atr;
        set
        {
            if (atr == value) return;
            var oldString = BarcodePrintPrview;
            atr = value;
            var newString = BarcodePrintPrview;
            OnPropertyChanged(nameof(BarcodePrintPrview), oldString, newString);
        }
    }

    /// <summary>
    /// DSP的类型
    /// </summary>
    public string DSPType
    {
        // Kept as free text; any value, including null or empty, is stored as given and only
        // differs from the old one by ordinal comparison.
        get => ats;
        set
        {
            if (string.Equals(ats, value, StringComparison.Ordinal)) return;
            var oldString = DSPType;
            ats = value;
            var newString = DSPType;
            OnPropertyChanged(nameof(DSPType), oldString, newString);
        }
    }

    /// <summary>
    /// 商品名称編碼格式weystem
    /// </summary>
    public string ProductNameY1
    {
        // Free text stored as given; comparison is ordinal, so two spellings that differ only in
        // case are distinct values.
        get => att;
        set
        {
            if (string.Equals(att, value, StringComparison.Ordinal)) return;
            var oldString = ProductNameY1;
            att = value;
            var newString = ProductNameY1;
            OnPropertyChanged(nameof(ProductNameY1), oldString, newString);
        }
    }

    public bool SQLDDNS
    {
        get => atu;
        set
        {
            if (atu == value) return;
            var oldString = SQLDDNS;
            atu = value;
            var newString = SQLDDNS;
            OnPropertyChanged(nameof(SQLDDNS), oldString, newString);
        }
    }

    public bool PshowPic
    {
        get => atv;
        set
        {
            if (atv == value) return;
            var oldString = PshowPic;
            atv = value;
            var newString = PshowPic;
            OnPropertyChanged(nameof(PshowPic), oldString, newString);
        }
    }

    /// <summary>
    /// 新票据按柜台排序
    /// </summary>
    public bool TicketNew
    {
        get => atw;
        set
        {
            if (atw == value) return;
            var oldString = TicketNew;
            atw = value;
            var newString = TicketNew;
            OnPropertyChanged(nameof(TicketNew), oldString, newString);
        }
    }

    /// <summary>
    /// 20230226 票据不分拆
    /// </summary>
    public bool TicketCantDemil
    {
        get => atx;
        set
        {
            if (atx == value) return;
            var oldString = TicketCantDemil;
            atx = value;
            var newString = TicketCantDemil;
            OnPropertyChanged(nameof(TicketCantDemil), oldString, newString);
        }
    }

    /// <summary>
    /// 打印票据 显示IVA DET
    /// </summary>
    public bool FacturaIvaDetails
    {
        get => aty;
        set
        {
            if (aty == value) return;
            var oldString = FacturaIvaDetails;
            aty = value;
            var newString = FacturaIvaDetails;
            OnPropertyChanged(nameof(FacturaIvaDetails), oldString, newString);
        }
    }

    /// <summary>
    /// 20230410 当商品编辑器打开的时候 不允许往下更新数据
    /// </summary>
    public bool OrdersVarioProductNoUpdate
    {
        get => atz;
        set
        {
            if (atz == value) return;
            var oldString = OrdersVarioProductNoUpdate;
            atz = value;
            var newString = OrdersVarioProductNoUpdate;
            OnPropertyChanged(nameof(OrdersVarioProductNoUpdate), oldString, newString);
        }
    }

    /// <summary>
    /// 20230414 计算公式
    /// </summary>
    public bool V_Stock
    {
        get => aua;
        set
        {
            if (aua == value) return;
            var oldString = V_Stock;
            aua = value;
            var newString = V_Stock;
            OnPropertyChanged(nameof(V_Stock), oldString, newString);
        }
    }

    /// <summary>
    /// 20230415 发货单的改动走不同量（需要减出去）
    /// </summary>
    public bool OrderDispChange
    {
        get => aub;
        set
        {
            if (aub == value) return;
            var oldString = OrderDispChange;
            aub = value;
            var newString = OrderDispChange;
            OnPropertyChanged(nameof(OrderDispChange), oldString, newString);
        }
    }

    /// <summary>
    /// 20230510 退货单 发货单 如果未注册自动把商品删掉
    /// </summary>
    public bool OrderUnRegPDel
    {
        get => auc;
        set
        {
            if (auc == value) return;
            var oldString = OrderUnRegPDel;
            auc = value;
            var newString = OrderUnRegPDel;
            OnPropertyChanged(nameof(OrderUnRegPDel), oldString, newString);
        }
    }

    /// <summary>
    /// 20230518 删除没有的商品
    /// </summary>
    public bool ProductSAdd
    {
        get => aud;
        set
        {
            if (aud == value) return;
            var oldString = ProductSAdd;
            aud = value;
            var newString = ProductSAdd;
            OnPropertyChanged(nameof(ProductSAdd), oldString, newString);
        }
    }

    public bool OrderPrnById
    {
        get => aue;
        set
        {
            if (aue == value) return;
            var oldString = OrderPrnById;
            aue = value;
            var newString = OrderPrnById;
            OnPropertyChanged(nameof(OrderPrnById), oldString, newString);
        }
    }

    /// <summary>
    /// 新导入功能
    /// </summary>
    public bool NewImportFuction
    {
        get => auf;
        set
        {
            if (auf == value) return;
            var oldString = NewImportFuction;
            auf = value;
            var newString = NewImportFuction;
            OnPropertyChanged(nameof(NewImportFuction), oldString, newString);
        }
    }

    /// <summary>
    /// 商品导入只更新价格
    /// </summary>
    public bool ProductUpdateOnlyPriceNoSame
    {
        get => aug;
        set
        {
            if (aug == value) return;
            var oldString = ProductUpdateOnlyPriceNoSame;
            aug = value;
            var newString = ProductUpdateOnlyPriceNoSame;
            OnPropertyChanged(nameof(ProductUpdateOnlyPriceNoSame), oldString, newString);
        }
    }

    /// <summary>
    /// 自动同步commit
    /// </summary>
    public bool ProductUpdateTimeOutDirect
    {
        get => auh;
        set
        {
            if (auh == value) return;
            var oldString = ProductUpdateTimeOutDirect;
            auh = value;
            var newString = ProductUpdateTimeOutDirect;
            OnPropertyChanged(nameof(ProductUpdateTimeOutDirect), oldString, newString);
        }
    }

    /// <summary>
    /// 自动时间
    /// </summary>
    public decimal ProductUpdateTimeOutDirectTime
    {
        // Kept as a decimal, so a fractional time is stored as entered; nothing here rounds it or
        // rejects zero or negative values.
        get => aui;
        set
        {
            if (aui == value) return;
            var oldString = ProductUpdateTimeOutDirectTime;
            aui = value;
            var newString = ProductUpdateTimeOutDirectTime;
            OnPropertyChanged(nameof(ProductUpdateTimeOutDirectTime), oldString, newString);
        }
    }

    /// <summary>
    /// 订单打印功能细节调整 在市场办公室 需要发货的情况 处理发票 和 发货单可以报表打印的情况
    /// </summary>
    public bool printOrders
    {
        get => auj;
        set
        {
            if (auj == value) return;
            var oldString = printOrders;
            auj = value;
            var newString = printOrders;
            OnPropertyChanged(nameof(printOrders), oldString, newString);
        }
    }

    /// <summary>
    /// 打印票据 显示多少笔
    /// </summary>
    public bool PrnTicketCountTotal
    {
        get => auk;
        set
        {
            if (auk == value) return;
            var oldString = PrnTicketCountTotal;
            auk = value;
            var newString = PrnTicketCountTotal;
            OnPropertyChanged(nameof(PrnTicketCountTotal), oldString, newString);
        }
    }

    /// <summary>
    /// 打印票据 产品含ivito
    /// </summary>
    public String PrnTicketIvaInclu
    {
        // String option stored as given; null and empty are distinct values, and switching between
        // them raises a notification.
        get => aul;
        set
        {
            if (string.Equals(aul, value, StringComparison.Ordinal)) return;
            var oldString = PrnTicketIvaInclu;
            aul = value;
            var newString = PrnTicketIvaInclu;
            OnPropertyChanged(nameof(PrnTicketIvaInclu), oldString, newString);
        }
    }

    /// <summary>
    /// 打印发票/发货单
    /// </summary>
    public bool PrnTicketFac
    {
        get => aum;
        set
        {
            if (aum == value) return;
            var oldString = PrnTicketFac;
            aum = value;
            var newString = PrnTicketFac;
            OnPropertyChanged(nameof(PrnTicketFac), oldString, newString);
        }
    }

    /// <summary>
    /// 商品导入中不包括图片
    /// </summary>
    public bool ProductNoInportImage
    {
        get => aun;
        set
        {
            if (aun == value) return;
            var oldString = ProductNoInportImage;
            aun = value;
            var newString = ProductNoInportImage;
            OnPropertyChanged(nameof(ProductNoInportImage), oldString, newString);
        }
    }

    /// <summary>
    /// 图片路径
    /// </summary>
    public String ProductsPicPath
    {
        // The path is stored as text without checking that it exists; a trailing separator or
        // different letter case makes it a different value and raises a notification.
        get => auo;
        set
        {
            if (string.Equals(auo, value, StringComparison.Ordinal)) return;
            var oldString = ProductsPicPath;
            auo = value;
            var newString = ProductsPicPath;
            OnPropertyChanged(nameof(ProductsPicPath), oldString, newString);
        }
    }

    /// <summary>
    /// 鼠标跟随图片
    /// </summary>
    public bool ShowPicFollowMouse
    {
        get => aup;
        set
        {
            if (aup == value) return;
            var oldString = ShowPicFollowMouse;
            aup = value;
            var newString = ShowPicFollowMouse;
            OnPropertyChanged(nameof(ShowPicFollowMouse), oldString, newString);
        }
    }

    /// <summary>
    /// 打印价格优惠日期前注释
    /// </summary>
    public bool prnTicketFootDto
    {
        get => auq;
        set
        {
            if (auq == value) return;
            var oldString = prnTicketFootDto;
            auq = value;
            var newString = prnTicketFootDto;
            OnPropertyChanged(nameof(prnTicketFootDto), oldString, newString);
        }
    }

    /// <summary>
    /// 图片放大
    /// </summary>
    public decimal DiamelBits
    {
        // Any decimal is accepted, including zero or negative, so callers using it as a scale
        // factor must guard those cases themselves.
        get => aur;
        set
        {
            if (aur == value) return;
            var oldString = DiamelBits;
            aur = value;
            var newString = DiamelBits;
            OnPropertyChanged(nameof(DiamelBits), oldString, newString);
        }
    }

    /// <summary>
    /// 可打印布娃娃独特条码
    /// </summary>
    public bool BarcodeRopaSupplier
    {
        get => aus;
        set
        {
            if (aus == value) return;
            var oldString = BarcodeRopaSupplier;
            aus = value;
            var newString = BarcodeRopaSupplier;
            OnPropertyChanged(nameof(BarcodeRopaSupplier), oldString, newString);
        }
    }

    /// <summary>
    /// 打印供应商布娃娃独特条码
    /// </summary>
    public bool BarcodeRopaSupplier2
    {
        get => aut;
        set
        {
            if (aut == value) return;
            var oldString = BarcodeRopaSupplier2;
            aut = value;
            var newString = BarcodeRopaSupplier2;
            OnPropertyChanged(nameof(BarcodeRopaSupplier2), oldString, newString);
        }
    }

    /// <summary>
    /// 生成EAN13条码
    /// </summary>
    public bool BarcodeEAN13
    {
        get => auu;
        set
        {
            if (auu == value) return;
            var oldString = BarcodeEAN13;
            auu = value;
            var newString = BarcodeEAN13;
            OnPropertyChanged(nameof(BarcodeEAN13), oldString, newString);
        }
    }

    /// <summary>
    /// 变化代码
    /// </summary>
    public decimal NumericUpDownSup
    {
        // Stored without range checks; the numeric control bound to it decides the allowed limits.
        get => auv;
        set
        {
            if (auv == value) return;
            var oldString = NumericUpDownSup;
            auv = value;
            var newString = NumericUpDownSup;
            OnPropertyChanged(nameof(NumericUpDownSup), oldString, newString);
        }
    }

    /// <summary>
    /// 变化代码
    /// </summary>
    public decimal NumericUpDownUSE
    {
        // Stored without range checks, like NumericUpDownSup.
        get => auw;
        set
        {
            if (auw == value) return;
            var oldString = NumericUpDownUSE;
            auw = value;
            var newString = NumericUpDownUSE;
            OnPropertyChanged(nameof(NumericUpDownUSE), oldString, newString);
        }
    }

    /// <summary>
    /// 独特条码代码
    /// </summary>
    public String BarcodeRopaSupplier2_fujia
    {
        // Free text stored as given and compared ordinally.
        get => aux;
        set
        {
            if (string.Equals(aux, value, StringComparison.Ordinal)) return;
            var oldString = BarcodeRopaSupplier2_fujia;
            aux = value;
            var newString = BarcodeRopaSupplier2_fujia;
            OnPropertyChanged(nameof(BarcodeRopaSupplier2_fujia), oldString, newString);
        }
    }

    /// <summary>
    /// 欧洲码位转换
    /// </summary>
    public bool RopaSizeTrans
    {
        get => auy;
        set
        {
            if (auy == value) return;
            var oldString = RopaSizeTrans;
            auy = value;
            var newString = RopaSizeTrans;
            OnPropertyChanged(nameof(RopaSizeTrans), oldString, newString);
        }
    }

    public bool RopaBusca
    {
        get => auz;
        set
        {
            if (auz == value) return;
            var oldString = RopaBusca;
            auz = value;
            var newString = RopaBusca;
            OnPropertyChanged(nameof(RopaBusca), oldString, newString);
        }
    }

    /// <summary>
    /// 客欠单按客户编码关联金额连续下单时
    /// </summary>
    public bool ConsumerOnPurchaseToolStripMenuItem
    {
        get => ava;
        set
        {
            if (ava == value) return;
            var oldString = ConsumerOnPurchaseToolStripMenuItem;
            ava = value;
            var newString = ConsumerOnPurchaseToolStripMenuItem;
            OnPropertyChanged(nameof(ConsumerOnPurchaseToolStripMenuItem), oldString, newString);
        }
    }

    /// <summary>
    /// 数据同步粒度 分钟\n默认60s
    /// </summary>
    public decimal Numeric_SyncRemote
    {
        // Stored as a plain decimal with no unit conversion or lower bound applied here; a zero or
        // negative interval reaches whoever schedules the sync.
        get => avb;
        set
        {
            if (avb == value) return;
            var oldString = Numeric_SyncRemote;
            avb = value;
            var newString = Numeric_SyncRemote;
            OnPropertyChanged(nameof(Numeric_SyncRemote), oldString, newString);
        }
    }

    /// <summary>
    /// 远程数据同步 库存
    /// </summary>
    public bool RemoteSQLStock
    {
        get => avc;
        set
        {
            if (avc == value) return;
            var oldString = RemoteSQLStock;
            avc = value;
            var newString = RemoteSQLStock;
            OnPropertyChanged(nameof(RemoteSQLStock), oldString, newString);
        }
    }

    /// <summary>
    /// 导入图片
    /// </summary>
    public bool ImpValeCid1
    {
        get => avd;
        set
        {
            if (avd == value) return;
            var oldString = ImpValeCid1;
            avd = value;
            var newString = ImpValeCid1;
            OnPropertyChanged(nameof(ImpValeCid1), oldString, newString);
        }
    }

    /// <summary>
    /// 库存同步为增量 而不是保持和服务器一致
    /// </summary>
    public bool remoteStockFiter
    {
        get => ave;
        set
        {
            if (ave == value) return;
            var oldString = remoteStockFiter;
            ave = value;
            var newString = remoteStockFiter;
            OnPropertyChanged(nameof(remoteStockFiter), oldString, newString);
        }
    }

    public bool CloseWindowAfterOrder
    {
        get => avf;
        set
        {
            if (avf == value) return;
            var oldString = CloseWindowAfterOrder;
            avf = value;
            var newString = CloseWindowAfterOrder;
            OnPropertyChanged(nameof(CloseWindowAfterOrder), oldString, newString);
        }
    }

    /// <summary>
    /// 远程数据库地址
    /// </summary>
    [System.Text.Json.Serialization.JsonConverter(typeof(CryptAESJsonConverter))]
    public String URL_upload_to_web
    {
        // Returns the plain address; encryption happens only when serialized.
        get => avg;
        set
        {
            if (string.Equals(avg, value, StringComparison.Ordinal)) return;
            var oldString = URL_upload_to_web;
            avg = value;
            var newString = URL_upload_to_web;
            OnPropertyChanged(nameof(URL_upload_to_web), oldString, newString);
        }
    }

    /// <summary>
    /// 远程数据同步供应商
    /// </summary>
    public bool RemoteSyncSupplier
    {
        get => avh;
        set
        {
            if (avh == value) return;
            var oldString = RemoteSyncSupplier;
            avh = value;
            var newString = RemoteSyncSupplier;
            OnPropertyChanged(nameof(RemoteSyncSupplier), oldString, newString);
        }
    }

    /// <summary>
    /// Albarans Tax Details
    /// </summary>
    public bool CheckBoxTaxDetailsAlb
    {
        get => avi;
        set
        {
            if (avi == value) return;
            var oldString = CheckBoxTaxDetailsAlb;
            avi = value;
            var newString = CheckBoxTaxDetailsAlb;
            OnPropertyChanged(nameof(CheckBoxTaxDetailsAlb), oldString, newString);
        }
    }

    /// <summary>
    /// 搜索条码时仅包含过滤掉的商品
    /// </summary>
    public bool FiterBarcode
    {
        get => avj;
        set
        {
            if (avj == value) return;
            var oldString = FiterBarcode;
            avj = value;
            var newString = FiterBarcode;
            OnPropertyChanged(nameof(FiterBarcode), oldString, newString);
        }
    }

    /// <summary>
    /// 打印发票增加条码
    /// </summary>
    public bool printOrdersVale
    {
        get => avk;
        set
        {
            if (avk == value) return;
            var oldString = printOrdersVale;
            avk = value;
            var newString = printOrdersVale;
            OnPropertyChanged(nameof(printOrdersVale), oldString, newString);
        }
    }

    /// <summary>
    /// 订+6 发+2 退-4 收-4 现+2 全都用
    /// </summary>
    public bool TaxTypeToAllType
    {
        get => avl;
        set
        {
            if (avl == value) return;
            var oldString = TaxTypeToAllType;
            avl = value;
            var newString = TaxTypeToAllType;
            OnPropertyChanged(nameof(TaxTypeToAllType), oldString, newString);
        }
    }

    /// <summary>
    /// 编辑退货单 不修改事务\r\n收款不允许修改已经下账的\r\n
    /// </summary>
    public bool EditOrdersNoModifySaler
    {
        get => avm;
        set
        {
            if (avm == value) return;
            var oldString = EditOrdersNoModifySaler;
            avm = value;
            var newString = EditOrdersNoModifySaler;
            OnPropertyChanged(nameof(EditOrdersNoModifySaler), oldString, newString);
        }
    }

    /// <summary>
    /// 导入抛弃号码 影响订单收款发货单发票退货单
    /// </summary>
    public bool ImpAllNO
    {
        get => avn;
        set
        {
            if (avn == value) return;
            var oldString = ImpAllNO;
            avn = value;
            var newString = ImpAllNO;
            OnPropertyChanged(nameof(ImpAllNO), oldString, newString);
        }
    }

    /// <summary>
    /// 打印票据税率参数
    /// </summary>
    public String PrnTicketIvaDEF
    {
        // Free text stored as given; ordinal comparison decides whether a notification is raised.
        get => avo;
        set
        {
            if (string.Equals(avo, value, StringComparison.Ordinal)) return;
            var oldString = PrnTicketIvaDEF;
            avo = value;
            var newString = PrnTicketIvaDEF;
            OnPropertyChanged(nameof(PrnTicketIvaDEF), oldString, newString);
        }
    }

    /// <summary>
    /// 20230802 开单保存时 校验数量和能不能负库存
    /// </summary>
    public bool orderSuper
    {
        get => avp;
        set
        {
            if (avp == value) return;
            var oldString = orderSuper;
            avp = value;
            var newString = orderSuper;
            OnPropertyChanged(nameof(orderSuper), oldString, newString);
        }
    }

    /// <summary>
    /// 远程数据同步 商品不下来图片
    /// </summary>
    public bool RemoteSyncNoPic
    {
        get => avq;
        set
        {
            if (avq == value) return;
            var oldString = RemoteSyncNoPic;
            avq = value;
            var newString = RemoteSyncNoPic;
            OnPropertyChanged(nameof(RemoteSyncNoPic), oldString, newString);
        }
    }

    /// <summary>
    /// 同步数据 不传图片
    /// </summary>
    public bool RemoteNOSyncPic
    {
        get => avr;
        set
        {
            if (avr == value) return;
            var oldString = RemoteNOSyncPic;
            avr = value;
            var newString = RemoteNOSyncPic;
            OnPropertyChanged(nameof(RemoteNOSyncPic), oldString, newString);
        }
    }

    /// <summary>
    /// POS下单时 保存下单数据到预收表
    /// </summary>
    public bool OrderPuntoSaveToPre
    {
        get => avs;
        set
        {
            if (avs == value) return;
            var oldString = OrderPuntoSaveToPre;
            avs = value;
            var newString = OrderPuntoSaveToPre;
            OnPropertyChanged(nameof(OrderPuntoSaveToPre), oldString, newString);
        }
    }

    /// <summary>
    /// POS下单时 保存下单数据到预收表的比例
    /// </summary>
    public decimal OrderPuntoSaveToPreRate
    {
        // Kept as a decimal with no range enforced here, so values above 1 or 100, or below zero,
        // are stored as entered and must be limited by whoever consumes the rate.
        get => avt;
        set
        {
            if (avt == value) return;
            var oldString = OrderPuntoSaveToPreRate;
            avt = value;
            var newString = OrderPuntoSaveToPreRate;
            OnPropertyChanged(nameof(OrderPuntoSaveToPreRate), oldString, newString);
        }
    }

    /// <summary>
    /// 统计-隐藏页签Dto
    /// </summary>
    public bool ReportHideDto
    {
        get => avu;
        set
        {
            if (avu == value) return;
            var oldString = ReportHideDto;
            avu = value;
            var newString = ReportHideDto;
            OnPropertyChanged(nameof(ReportHideDto), oldString, newString);
        }
    }

    /// <summary>
    /// 锁定税率样式 iva/ruc/period顺序
    /// </summary>
    public bool LockTaxStyle
    {
        get => avv;
        set
        {
            if (avv == value) return;
            var oldString = LockTaxStyle;
            avv = value;
            var newString = LockTaxStyle;
            OnPropertyChanged(nameof(LockTaxStyle), oldString, newString);
        }
    }

    /// <summary>
    /// 非厨房打印票据芯片的指定参数
    /// </summary>
    public String ChnTicketDefaultFont
    {
        // Free text stored as given; an empty string and null are treated as different values.
        get => avw;
        set
        {
            if (string.Equals(avw, value, StringComparison.Ordinal)) return;
            var oldString = ChnTicketDefaultFont;
            avw = value;
            var newString = ChnTicketDefaultFont;
            OnPropertyChanged(nameof(ChnTicketDefaultFont), oldString, newString);
        }
    }

    /// <summary>
    /// 非厨房打印票据芯片的指定参数
    /// </summary>
    public decimal ChnTicketCusSpace
    {
        // Any decimal is accepted, including zero or negative spacing.
        get => avx;
        set
        {
            if (avx == value) return;
            var oldString = ChnTicketCusSpace;
            avx = value;
            var newString = ChnTicketCusSpace;
            OnPropertyChanged(nameof(ChnTicketCusSpace), oldString, newString);
        }
    }

    /// <summary>
    /// Any decimal is accepted here, including zero; callers building a font from it must handle a
    /// size that is not positive.
    /// </summary>
    public decimal CookFontSize
    {
        // Returns the stored size unchanged, with no default substituted.
        get => avy;
        set
        {
            if (avy == value) return;
            var oldString = CookFontSize;
            avy = value;
            var newString = CookFontSize;
            OnPropertyChanged(nameof(CookFontSize), oldString, newString);
        }
    }
}
