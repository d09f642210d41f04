/*
 * Holds one slice of a settings object as change-notifying properties: boolean switches, decimal
 * print margins and numeric parameters, and strings, three of which are serialized through
 * CryptAESJsonConverter. Every setter follows the same steps. It compares the incoming value with
 * its backing field and returns early on a match. Otherwise it reads the old value through the
 * getter, stores the new one, reads it back through the getter, and passes the property name with
 * both values to OnPropertyChanged. No setter checks ranges, units or nulls, so whatever a caller
 * or the JSON reader supplies is stored as given.
 */
using System;
using System.ComponentModel;
using System.Diagnostics;
using BootstrapBlazor.Components;

namespace DORVOLIO.Winforms;

public partial class SettingsBase : INotifyPropertyChanged
{
    /// <summary>
    /// The attribute makes System.Text.Json read and write this property through
    /// CryptAESJsonConverter instead of as a plain string; the getter and setter below only ever
    /// work with the in-memory value.
    /// </summary>
    [System.Text.Json.Serialization.JsonConverter(typeof(CryptAESJsonConverter))]
    public String Net_Remote_Connecting1
    {
        // Returns the backing field directly, so reading the property has no side effects and
        // never notifies.
        get => _Net_Remote_Connecting1;
        set
        {
            // Ordinal comparison counts any character difference, case included, as a change.
            // "abc" to "ABC" stores and notifies, and null to "" notifies too, while null to null
            // returns here silently.
            if (string.Equals(_Net_Remote_Connecting1, value, StringComparison.Ordinal)) return;
            // The old value is taken through the getter before the write, so the notification
            // carries what a reader saw just before the change; with this plain getter that is the
            // field itself.
            var oldString = Net_Remote_Connecting1;
            _Net_Remote_Connecting1 = value;
            var newString = Net_Remote_Connecting1;
            // Notification happens only after the field holds the new value, so a handler that
            // reads the property back already sees the update; nameof keeps the reported name in
            // step if the property is renamed.
            OnPropertyChanged(nameof(Net_Remote_Connecting1), oldString, newString);
        }
    }

    /// <summary>
    /// Same converter-backed serialization as Net_Remote_Connecting1, but stored in the field ati.
    /// The getter, the comparison and the assignment all name that one field, and they must stay in
    /// agreement or the early return would test against a different value than the one returned.
    /// </summary>
    [System.Text.Json.Serialization.JsonConverter(typeof(CryptAESJsonConverter))]
    public String Net_Remote_Connecting2
    {
        get => ati;
        set
        {
            // A trailing space or a change of case makes the strings unequal here, so such an
            // assignment stores the value and raises a notification.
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
        // Standard boolean guard: assigning true twice in a row notifies only on the first
        // assignment, with old false and new true.
        get => _ShiPinBaoZhiQi;
        set
        {
            // Returning here keeps a write-back of the current value, for example from a bound
            // control, from producing another notification.
            if (_ShiPinBaoZhiQi == value) return;
            var oldString = ShiPinBaoZhiQi;
            _ShiPinBaoZhiQi = value;
            var newString = ShiPinBaoZhiQi;
            OnPropertyChanged(nameof(ShiPinBaoZhiQi), oldString, newString);
        }
    }

    /// <summary>
    /// Inside this class the simple name Debug resolves to this bool property before the imported
    /// System.Diagnostics.Debug type, so code in the class that wants that type has to write its
    /// full name.
    /// </summary>
    public bool Debug
    {
        get => _Debug;
        set
        {
            if (_Debug == value) return;
            // Despite their names, oldString and newString are declared with var, so here they are
            // bools; the same holds for every bool and decimal property in the class.
            var oldString = Debug;
            _Debug = value;
            var newString = Debug;
            OnPropertyChanged(nameof(Debug), oldString, newString);
        }
    }

    /// <summary>
    /// 历史价格 20230616 历史价格导出走这个逻辑
    /// </summary>
    public bool ProductExportPrice2
    {
        // Going from false to true reports old false and new true; assigning false while already
        // false stops at the guard and reports nothing.
        get => _ProductExportPrice2;
        set
        {
            if (_ProductExportPrice2 == value) return;
            var oldString = ProductExportPrice2;
            _ProductExportPrice2 = value;
            var newString = ProductExportPrice2;
            OnPropertyChanged(nameof(ProductExportPrice2), oldString, newString);
        }
    }

    /// <summary>
    /// 是否启用独立的资料打印模版
    /// </summary>
    public bool BarcodePrice2
    {
        // Stored on its own: changing this flag leaves the four margin values below untouched and
        // does not notify for them.
        get => _BarcodePrice2;
        set
        {
            if (_BarcodePrice2 == value) return;
            var oldString = BarcodePrice2;
            _BarcodePrice2 = value;
            var newString = BarcodePrice2;
            OnPropertyChanged(nameof(BarcodePrice2), oldString, newString);
        }
    }

    /// <summary>
    /// 当前打印参数-顶部
    /// </summary>
    public decimal BarcodePagTop
    {
        // Decimal equality ignores scale. If the field holds 1.0 and 1.00 is assigned, the guard
        // returns, no event fires, and the field keeps 1.0, so anything that later formats the
        // stored value still sees one decimal place.
        get => _BarcodePagTop;
        set
        {
            // No range check: zero and negative margins are stored and reported like any other
            // value.
            if (_BarcodePagTop == value) return;
            var oldString = BarcodePagTop;
            _BarcodePagTop = value;
            var newString = BarcodePagTop;
            OnPropertyChanged(nameof(BarcodePagTop), oldString, newString);
        }
    }

    /// <summary>
    /// 当前打印参数-底部
    /// </summary>
    public decimal BarcodePagButtom
    {
        // Each margin notifies on its own. Setting top 5 to 5 and bottom 5 to 8 in turn raises
        // exactly one notification, for the bottom.
        get => _BarcodePagButtom;
        set
        {
            if (_BarcodePagButtom == value) return;
            var oldString = BarcodePagButtom;
            _BarcodePagButtom = value;
            var newString = BarcodePagButtom;
            OnPropertyChanged(nameof(BarcodePagButtom), oldString, newString);
        }
    }

    /// <summary>
    /// 当前打印参数-左边
    /// </summary>
    public decimal BarcodePagLeft
    {
        // Example: moving from 2.5 to 3 reports old 2.5 and new 3; a later assignment of 3.0
        // compares equal to 3 and reports nothing.
        get => _BarcodePagLeft;
        set
        {
            if (_BarcodePagLeft == value) return;
            var oldString = BarcodePagLeft;
            _BarcodePagLeft = value;
            var newString = BarcodePagLeft;
            OnPropertyChanged(nameof(BarcodePagLeft), oldString, newString);
        }
    }

    /// <summary>
    /// 当前打印参数-右边
    /// </summary>
    public decimal BarcodePagRight
    {
        // Same pattern as the other three margins; none of the four reads or adjusts another, so
        // keeping them consistent is up to whoever assigns them.
        get => _BarcodePagRight;
        set
        {
            if (_BarcodePagRight == value) return;
            var oldString = BarcodePagRight;
            _BarcodePagRight = value;
            var newString = BarcodePagRight;
            OnPropertyChanged(nameof(BarcodePagRight), oldString, newString);
        }
    }

    /// <summary>
    /// 自定义标签纸张
    /// </summary>
    public bool BarCodePagCustomer
    {
        // Only the flag is stored; turning it on does not reset, require or check the four margin
        // values.
        get => _BarCodePagCustomer;
        set
        {
            if (_BarCodePagCustomer == value) return;
            var oldString = BarCodePagCustomer;
            _BarCodePagCustomer = value;
            var newString = BarCodePagCustomer;
            OnPropertyChanged(nameof(BarCodePagCustomer), oldString, newString);
        }
    }

    /// <summary>
    /// 条码打印预览
    /// </summary>
    public bool BarcodePrintPrview
    {
        // Plain flag with the equality guard; the notification carries the bool before and after
        // the change.
        get => _BarcodePrintPrview;
        set
        {
            if (_BarcodePrintPrview == value) return;
            var oldString = BarcodePrintPrview;
            _BarcodePrintPrview = value;
            var newString = BarcodePrintPrview;
            OnPropertyChanged(nameof(BarcodePrintPrview), oldString, newString);
        }
    }

    /// <summary>
    /// DSP的类型
    /// </summary>
    public string DSPType
    {
        // Backed by the field ats rather than a field named after the property, so a search for
        // the property name will not find its storage.
        get => ats;
        set
        {
            // null and "" are different values under this ordinal test, so clearing a null value
            // to "" notifies, and so does the reverse.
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
        // Compared ordinally like the other strings: "ABC" and "abc" are distinct values, and
        // changing between them notifies.
        get => _ProductNameY1;
        set
        {
            if (string.Equals(_ProductNameY1, value, StringComparison.Ordinal)) return;
            var oldString = ProductNameY1;
            _ProductNameY1 = value;
            var newString = ProductNameY1;
            OnPropertyChanged(nameof(ProductNameY1), oldString, newString);
        }
    }

    /// <summary>
    /// Has no doc comment but follows the same guard, store and notify steps as every other flag in
    /// the class.
    /// </summary>
    public bool SQLDDNS
    {
        get => _SQLDDNS;
        set
        {
            if (_SQLDDNS == value) return;
            var oldString = SQLDDNS;
            _SQLDDNS = value;
            var newString = SQLDDNS;
            OnPropertyChanged(nameof(SQLDDNS), oldString, newString);
        }
    }

    public bool PshowPic
    {
        // Reading the property simply returns the field; only the setter has logic, and that logic
        // runs only for a real change.
        get => _PshowPic;
        set
        {
            if (_PshowPic == value) return;
            var oldString = PshowPic;
            _PshowPic = value;
            var newString = PshowPic;
            OnPropertyChanged(nameof(PshowPic), oldString, newString);
        }
    }

    /// <summary>
    /// 新票据按柜台排序
    /// </summary>
    public bool TicketNew
    {
        // Setting the flag only records it; nothing in this setter reorders or touches any other
        // data.
        get => _TicketNew;
        set
        {
            if (_TicketNew == value) return;
            var oldString = TicketNew;
            _TicketNew = value;
            var newString = TicketNew;
            OnPropertyChanged(nameof(TicketNew), oldString, newString);
        }
    }

    /// <summary>
    /// 20230226 票据不分拆
    /// </summary>
    public bool TicketCantDemil
    {
        // A toggle from true to false reports old true and new false; listeners get both values
        // and need not keep their own copy.
        get => _TicketCantDemil;
        set
        {
            if (_TicketCantDemil == value) return;
            var oldString = TicketCantDemil;
            _TicketCantDemil = value;
            var newString = TicketCantDemil;
            OnPropertyChanged(nameof(TicketCantDemil), oldString, newString);
        }
    }

    /// <summary>
    /// 打印票据 显示IVA DET
    /// </summary>
    public bool FacturaIvaDetails
    {
        // Independent of CheckBoxTaxDetailsAlb and the other tax settings below; each has its own
        // field and notification.
        get => _FacturaIvaDetails;
        set
        {
            if (_FacturaIvaDetails == value) return;
            var oldString = FacturaIvaDetails;
            _FacturaIvaDetails = value;
            var newString = FacturaIvaDetails;
            OnPropertyChanged(nameof(FacturaIvaDetails), oldString, newString);
        }
    }

    /// <summary>
    /// 20230410 当商品编辑器打开的时候 不允许往下更新数据
    /// </summary>
    public bool OrdersVarioProductNoUpdate
    {
        // Assigning the flag records it and notifies, and nothing more; any blocking of updates
        // depends on code reading this property at the right moment.
        get => _OrdersVarioProductNoUpdate;
        set
        {
            if (_OrdersVarioProductNoUpdate == value) return;
            var oldString = OrdersVarioProductNoUpdate;
            _OrdersVarioProductNoUpdate = value;
            var newString = OrdersVarioProductNoUpdate;
            OnPropertyChanged(nameof(OrdersVarioProductNoUpdate), oldString, newString);
        }
    }

    /// <summary>
    /// 20230414 计算公式
    /// </summary>
    public bool V_Stock
    {
        // Stores a single bool; no calculation happens in the getter or the setter.
        get => _V_Stock;
        set
        {
            if (_V_Stock == value) return;
            var oldString = V_Stock;
            _V_Stock = value;
            var newString = V_Stock;
            OnPropertyChanged(nameof(V_Stock), oldString, newString);
        }
    }

    /// <summary>
    /// 20230415 发货单的改动走不同量（需要减出去）
    /// </summary>
    public bool OrderDispChange
    {
        // Ordinary flag: the guard compares with the field, so repeated writes of the same value
        // cost no notification.
        get => _OrderDispChange;
        set
        {
            if (_OrderDispChange == value) return;
            var oldString = OrderDispChange;
            _OrderDispChange = value;
            var newString = OrderDispChange;
            OnPropertyChanged(nameof(OrderDispChange), oldString, newString);
        }
    }

    /// <summary>
    /// 20230510 退货单 发货单 如果未注册自动把商品删掉
    /// </summary>
    public bool OrderUnRegPDel
    {
        // The setter deletes nothing itself; it only stores the flag and reports the change.
        get => _OrderUnRegPDel;
        set
        {
            if (_OrderUnRegPDel == value) return;
            var oldString = OrderUnRegPDel;
            _OrderUnRegPDel = value;
            var newString = OrderUnRegPDel;
            OnPropertyChanged(nameof(OrderUnRegPDel), oldString, newString);
        }
    }

    /// <summary>
    /// 20230518 删除没有的商品
    /// </summary>
    public bool ProductSAdd
    {
        // Same guarded flag pattern; the stored value is exactly the bool assigned.
        get => _ProductSAdd;
        set
        {
            if (_ProductSAdd == value) return;
            var oldString = ProductSAdd;
            _ProductSAdd = value;
            var newString = ProductSAdd;
            OnPropertyChanged(nameof(ProductSAdd), oldString, newString);
        }
    }

    public bool OrderPrnById
    {
        // Has no doc comment; behaves like the other flags, notifying only when the value actually
        // flips.
        get => _OrderPrnById;
        set
        {
            if (_OrderPrnById == value) return;
            var oldString = OrderPrnById;
            _OrderPrnById = value;
            var newString = OrderPrnById;
            OnPropertyChanged(nameof(OrderPrnById), oldString, newString);
        }
    }

    /// <summary>
    /// 新导入功能
    /// </summary>
    public bool NewImportFuction
    {
        // The old value read before the write is always the opposite of the new one when this
        // setter gets past the guard, since a bool has only two states.
        get => _NewImportFuction;
        set
        {
            if (_NewImportFuction == value) return;
            var oldString = NewImportFuction;
            _NewImportFuction = value;
            var newString = NewImportFuction;
            OnPropertyChanged(nameof(NewImportFuction), oldString, newString);
        }
    }

    /// <summary>
    /// 商品导入只更新价格
    /// </summary>
    public bool ProductUpdateOnlyPriceNoSame
    {
        // Independent of the other import flags; setting one never changes another.
        get => _ProductUpdateOnlyPriceNoSame;
        set
        {
            if (_ProductUpdateOnlyPriceNoSame == value) return;
            var oldString = ProductUpdateOnlyPriceNoSame;
            _ProductUpdateOnlyPriceNoSame = value;
            var newString = ProductUpdateOnlyPriceNoSame;
            OnPropertyChanged(nameof(ProductUpdateOnlyPriceNoSame), oldString, newString);
        }
    }

    /// <summary>
    /// 自动同步commit
    /// </summary>
    public bool ProductUpdateTimeOutDirect
    {
        // Paired with ProductUpdateTimeOutDirectTime below, but the two are set and notified
        // separately, so a listener reacting to one cannot assume the other already holds its
        // final value.
        get => _ProductUpdateTimeOutDirect;
        set
        {
            if (_ProductUpdateTimeOutDirect == value) return;
            var oldString = ProductUpdateTimeOutDirect;
            _ProductUpdateTimeOutDirect = value;
            var newString = ProductUpdateTimeOutDirect;
            OnPropertyChanged(nameof(ProductUpdateTimeOutDirect), oldString, newString);
        }
    }

    /// <summary>
    /// 自动时间
    /// </summary>
    public decimal ProductUpdateTimeOutDirectTime
    {
        // No unit, bound or rounding is applied: 0, negative numbers and fractions such as 0.5 are
        // stored exactly as assigned.
        get => _ProductUpdateTimeOutDirectTime;
        set
        {
            if (_ProductUpdateTimeOutDirectTime == value) return;
            var oldString = ProductUpdateTimeOutDirectTime;
            _ProductUpdateTimeOutDirectTime = value;
            var newString = ProductUpdateTimeOutDirectTime;
            OnPropertyChanged(nameof(ProductUpdateTimeOutDirectTime), oldString, newString);
        }
    }

    /// <summary>
    /// 订单打印功能细节调整 在市场办公室 需要发货的情况 处理发票 和 发货单可以报表打印的情况
    /// </summary>
    public bool printOrders
    {
        // The name starts in lower case and nameof passes "printOrders" with exactly that casing,
        // so listeners that match on the property name must compare the same way.
        get => _printOrders;
        set
        {
            if (_printOrders == value) return;
            var oldString = printOrders;
            _printOrders = value;
            var newString = printOrders;
            OnPropertyChanged(nameof(printOrders), oldString, newString);
        }
    }

    /// <summary>
    /// 打印票据 显示多少笔
    /// </summary>
    public bool PrnTicketCountTotal
    {
        // Guarded flag; two identical writes produce one notification at most.
        get => _PrnTicketCountTotal;
        set
        {
            if (_PrnTicketCountTotal == value) return;
            var oldString = PrnTicketCountTotal;
            _PrnTicketCountTotal = value;
            var newString = PrnTicketCountTotal;
            OnPropertyChanged(nameof(PrnTicketCountTotal), oldString, newString);
        }
    }

    /// <summary>
    /// 打印票据 产品含ivito
    /// </summary>
    public String PrnTicketIvaInclu
    {
        // String setting stored in the field aul; the ordinal check means "10" and "10 " count as
        // different values.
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
        // Plain flag; the notification reports the bool before and after the change.
        get => _PrnTicketFac;
        set
        {
            if (_PrnTicketFac == value) return;
            var oldString = PrnTicketFac;
            _PrnTicketFac = value;
            var newString = PrnTicketFac;
            OnPropertyChanged(nameof(PrnTicketFac), oldString, newString);
        }
    }

    /// <summary>
    /// 商品导入中不包括图片
    /// </summary>
    public bool ProductNoInportImage
    {
        // Stored and reported only; the setter itself does not affect any import.
        get => _ProductNoInportImage;
        set
        {
            if (_ProductNoInportImage == value) return;
            var oldString = ProductNoInportImage;
            _ProductNoInportImage = value;
            var newString = ProductNoInportImage;
            OnPropertyChanged(nameof(ProductNoInportImage), oldString, newString);
        }
    }

    /// <summary>
    /// 图片路径
    /// </summary>
    public String ProductsPicPath
    {
        // Compared ordinally, so "C:\Pics" and "c:\pics" count as different and notify even where
        // the file system would treat them as one folder; no path validation or normalisation
        // happens here.
        get => _ProductsPicPath;
        set
        {
            if (string.Equals(_ProductsPicPath, value, StringComparison.Ordinal)) return;
            var oldString = ProductsPicPath;
            _ProductsPicPath = value;
            var newString = ProductsPicPath;
            OnPropertyChanged(nameof(ProductsPicPath), oldString, newString);
        }
    }

    /// <summary>
    /// 鼠标跟随图片
    /// </summary>
    public bool ShowPicFollowMouse
    {
        // Same flag pattern; the getter returns the field with no extra logic.
        get => _ShowPicFollowMouse;
        set
        {
            if (_ShowPicFollowMouse == value) return;
            var oldString = ShowPicFollowMouse;
            _ShowPicFollowMouse = value;
            var newString = ShowPicFollowMouse;
            OnPropertyChanged(nameof(ShowPicFollowMouse), oldString, newString);
        }
    }

    /// <summary>
    /// 打印价格优惠日期前注释
    /// </summary>
    public bool prnTicketFootDto
    {
        // Lower-case name, reported by nameof exactly as written, the same as printOrders.
        get => _prnTicketFootDto;
        set
        {
            if (_prnTicketFootDto == value) return;
            var oldString = prnTicketFootDto;
            _prnTicketFootDto = value;
            var newString = prnTicketFootDto;
            OnPropertyChanged(nameof(prnTicketFootDto), oldString, newString);
        }
    }

    /// <summary>
    /// 图片放大
    /// </summary>
    public decimal DiamelBits
    {
        // Any decimal is accepted, including 0 and negatives; a scale-only change such as 2 to 2.0
        // is treated as equal and not stored.
        get => _DiamelBits;
        set
        {
            if (_DiamelBits == value) return;
            var oldString = DiamelBits;
            _DiamelBits = value;
            var newString = DiamelBits;
            OnPropertyChanged(nameof(DiamelBits), oldString, newString);
        }
    }

    /// <summary>
    /// 可打印布娃娃独特条码
    /// </summary>
    public bool BarcodeRopaSupplier
    {
        // Separate from BarcodeRopaSupplier2 below; switching one does not switch the other.
        get => _BarcodeRopaSupplier;
        set
        {
            if (_BarcodeRopaSupplier == value) return;
            var oldString = BarcodeRopaSupplier;
            _BarcodeRopaSupplier = value;
            var newString = BarcodeRopaSupplier;
            OnPropertyChanged(nameof(BarcodeRopaSupplier), oldString, newString);
        }
    }

    /// <summary>
    /// 打印供应商布娃娃独特条码
    /// </summary>
    public bool BarcodeRopaSupplier2
    {
        // Has its own field and notification, so listeners watching BarcodeRopaSupplier do not
        // hear about this one.
        get => _BarcodeRopaSupplier2;
        set
        {
            if (_BarcodeRopaSupplier2 == value) return;
            var oldString = BarcodeRopaSupplier2;
            _BarcodeRopaSupplier2 = value;
            var newString = BarcodeRopaSupplier2;
            OnPropertyChanged(nameof(BarcodeRopaSupplier2), oldString, newString);
        }
    }

    /// <summary>
    /// 生成EAN13条码
    /// </summary>
    public bool BarcodeEAN13
    {
        // Stores the flag only; no barcode is produced or checked by this setter.
        get => _BarcodeEAN13;
        set
        {
            if (_BarcodeEAN13 == value) return;
            var oldString = BarcodeEAN13;
            _BarcodeEAN13 = value;
            var newString = BarcodeEAN13;
            OnPropertyChanged(nameof(BarcodeEAN13), oldString, newString);
        }
    }

    /// <summary>
    /// 变化代码
    /// </summary>
    public decimal NumericUpDownSup
    {
        // Decimal with no integer check: assigning 3.7 keeps 3.7, and the setter does no rounding.
        get => _NumericUpDownSup;
        set
        {
            if (_NumericUpDownSup == value) return;
            var oldString = NumericUpDownSup;
            _NumericUpDownSup = value;
            var newString = NumericUpDownSup;
            OnPropertyChanged(nameof(NumericUpDownSup), oldString, newString);
        }
    }

    /// <summary>
    /// 变化代码
    /// </summary>
    public decimal NumericUpDownUSE
    {
        // Same behaviour as NumericUpDownSup; the two values are stored and notified
        // independently.
        get => _NumericUpDownUSE;
        set
        {
            if (_NumericUpDownUSE == value) return;
            var oldString = NumericUpDownUSE;
            _NumericUpDownUSE = value;
            var newString = NumericUpDownUSE;
            OnPropertyChanged(nameof(NumericUpDownUSE), oldString, newString);
        }
    }

    /// <summary>
    /// 独特条码代码
    /// </summary>
    public String BarcodeRopaSupplier2_fujia
    {
        // String stored in the field aux; ordinal equality decides whether the new value replaces
        // it and a notification goes out.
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
        // Plain flag; setting it converts nothing by itself.
        get => _RopaSizeTrans;
        set
        {
            if (_RopaSizeTrans == value) return;
            var oldString = RopaSizeTrans;
            _RopaSizeTrans = value;
            var newString = RopaSizeTrans;
            OnPropertyChanged(nameof(RopaSizeTrans), oldString, newString);
        }
    }

    public bool RopaBusca
    {
        // Has no doc comment and follows the shared guard, store and notify sequence.
        get => _RopaBusca;
        set
        {
            if (_RopaBusca == value) return;
            var oldString = RopaBusca;
            _RopaBusca = value;
            var newString = RopaBusca;
            OnPropertyChanged(nameof(RopaBusca), oldString, newString);
        }
    }

    /// <summary>
    /// 客欠单按客户编码关联金额连续下单时
    /// </summary>
    public bool ConsumerOnPurchaseToolStripMenuItem
    {
        // Ordinary flag; the name is reported via nameof exactly as declared.
        get => _ConsumerOnPurchaseToolStripMenuItem;
        set
        {
            if (_ConsumerOnPurchaseToolStripMenuItem == value) return;
            var oldString = ConsumerOnPurchaseToolStripMenuItem;
            _ConsumerOnPurchaseToolStripMenuItem = value;
            var newString = ConsumerOnPurchaseToolStripMenuItem;
            OnPropertyChanged(nameof(ConsumerOnPurchaseToolStripMenuItem), oldString, newString);
        }
    }

    /// <summary>
    /// 数据同步粒度 分钟\n默认60s
    /// </summary>
    public decimal Numeric_SyncRemote
    {
        // The setter keeps whatever number arrives, with no unit conversion or minimum; 0 is
        // stored and reported like any other value.
        get => _Numeric_SyncRemote;
        set
        {
            if (_Numeric_SyncRemote == value) return;
            var oldString = Numeric_SyncRemote;
            _Numeric_SyncRemote = value;
            var newString = Numeric_SyncRemote;
            OnPropertyChanged(nameof(Numeric_SyncRemote), oldString, newString);
        }
    }

    /// <summary>
    /// 远程数据同步 库存
    /// </summary>
    public bool RemoteSQLStock
    {
        // Stored independently of RemoteSyncSupplier and the picture sync flags; each has its own
        // notification.
        get => _RemoteSQLStock;
        set
        {
            if (_RemoteSQLStock == value) return;
            var oldString = RemoteSQLStock;
            _RemoteSQLStock = value;
            var newString = RemoteSQLStock;
            OnPropertyChanged(nameof(RemoteSQLStock), oldString, newString);
        }
    }

    /// <summary>
    /// 导入图片
    /// </summary>
    public bool ImpValeCid1
    {
        // Guarded flag; the equality check with the field is the only logic before the store.
        get => _ImpValeCid1;
        set
        {
            if (_ImpValeCid1 == value) return;
            var oldString = ImpValeCid1;
            _ImpValeCid1 = value;
            var newString = ImpValeCid1;
            OnPropertyChanged(nameof(ImpValeCid1), oldString, newString);
        }
    }

    /// <summary>
    /// 库存同步为增量 而不是保持和服务器一致
    /// </summary>
    public bool remoteStockFiter
    {
        // Not tied to RemoteSQLStock: the setter accepts true even while stock sync is off.
        get => _remoteStockFiter;
        set
        {
            if (_remoteStockFiter == value) return;
            var oldString = remoteStockFiter;
            _remoteStockFiter = value;
            var newString = remoteStockFiter;
            OnPropertyChanged(nameof(remoteStockFiter), oldString, newString);
        }
    }

    public bool CloseWindowAfterOrder
    {
        // Has no doc comment; a repeated write of the same bool is ignored by the guard.
        get => _CloseWindowAfterOrder;
        set
        {
            if (_CloseWindowAfterOrder == value) return;
            var oldString = CloseWindowAfterOrder;
            _CloseWindowAfterOrder = value;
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
        // Third converter-backed string, so it is serialized through CryptAESJsonConverter.
        // Ordinal comparison makes a value that differs only by a trailing slash count as new and
        // notify.
        get => _URL_upload_to_web;
        set
        {
            if (string.Equals(_URL_upload_to_web, value, StringComparison.Ordinal)) return;
            var oldString = URL_upload_to_web;
            _URL_upload_to_web = value;
            var newString = URL_upload_to_web;
            OnPropertyChanged(nameof(URL_upload_to_web), oldString, newString);
        }
    }

    /// <summary>
    /// 远程数据同步供应商
    /// </summary>
    public bool RemoteSyncSupplier
    {
        // Plain flag with the same early return as the others.
        get => _RemoteSyncSupplier;
        set
        {
            if (_RemoteSyncSupplier == value) return;
            var oldString = RemoteSyncSupplier;
            _RemoteSyncSupplier = value;
            var newString = RemoteSyncSupplier;
            OnPropertyChanged(nameof(RemoteSyncSupplier), oldString, newString);
        }
    }

    /// <summary>
    /// Albarans Tax Details
    /// </summary>
    public bool CheckBoxTaxDetailsAlb
    {
        // Independent of FacturaIvaDetails; each flag is stored and reported on its own.
        get => _CheckBoxTaxDetailsAlb;
        set
        {
            if (_CheckBoxTaxDetailsAlb == value) return;
            var oldString = CheckBoxTaxDetailsAlb;
            _CheckBoxTaxDetailsAlb = value;
            var newString = CheckBoxTaxDetailsAlb;
            OnPropertyChanged(nameof(CheckBoxTaxDetailsAlb), oldString, newString);
        }
    }

    /// <summary>
    /// 搜索条码时仅包含过滤掉的商品
    /// </summary>
    public bool FiterBarcode
    {
        // Stores the flag only; no search is run or filtered in this setter.
        get => _FiterBarcode;
        set
        {
            if (_FiterBarcode == value) return;
            var oldString = FiterBarcode;
            _FiterBarcode = value;
            var newString = FiterBarcode;
            OnPropertyChanged(nameof(FiterBarcode), oldString, newString);
        }
    }

    /// <summary>
    /// 打印发票增加条码
    /// </summary>
    public bool printOrdersVale
    {
        // Lower-case name like printOrders, and separate from it: changing one never notifies for
        // the other.
        get => _printOrdersVale;
        set
        {
            if (_printOrdersVale == value) return;
            var oldString = printOrdersVale;
            _printOrdersVale = value;
            var newString = printOrdersVale;
            OnPropertyChanged(nameof(printOrdersVale), oldString, newString);
        }
    }

    /// <summary>
    /// 订+6 发+2 退-4 收-4 现+2 全都用
    /// </summary>
    public bool TaxTypeToAllType
    {
        // The setter only stores the flag; none of the per-type values in the doc comment are
        // computed or applied here.
        get => _TaxTypeToAllType;
        set
        {
            if (_TaxTypeToAllType == value) return;
            var oldString = TaxTypeToAllType;
            _TaxTypeToAllType = value;
            var newString = TaxTypeToAllType;
            OnPropertyChanged(nameof(TaxTypeToAllType), oldString, newString);
        }
    }

    /// <summary>
    /// 编辑退货单 不修改事务\r\n收款不允许修改已经下账的\r\n
    /// </summary>
    public bool EditOrdersNoModifySaler
    {
        // Plain flag; the notification carries both states so listeners can tell which way it
        // changed.
        get => _EditOrdersNoModifySaler;
        set
        {
            if (_EditOrdersNoModifySaler == value) return;
            var oldString = EditOrdersNoModifySaler;
            _EditOrdersNoModifySaler = value;
            var newString = EditOrdersNoModifySaler;
            OnPropertyChanged(nameof(EditOrdersNoModifySaler), oldString, newString);
        }
    }

    /// <summary>
    /// 导入抛弃号码 影响订单收款发货单发票退货单
    /// </summary>
    public bool ImpAllNO
    {
        // Same guarded flag pattern; the value stored is exactly the one assigned.
        get => _ImpAllNO;
        set
        {
            if (_ImpAllNO == value) return;
            var oldString = ImpAllNO;
            _ImpAllNO = value;
            var newString = ImpAllNO;
            OnPropertyChanged(nameof(ImpAllNO), oldString, newString);
        }
    }

    /// <summary>
    /// 打印票据税率参数
    /// </summary>
    public String PrnTicketIvaDEF
    {
        // String stored in the field avo and compared ordinally; empty and null are distinct, so
        // moving between them notifies.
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
        // Stores the flag only; no quantity or stock check runs in this setter.
        get => _orderSuper;
        set
        {
            if (_orderSuper == value) return;
            var oldString = orderSuper;
            _orderSuper = value;
            var newString = orderSuper;
            OnPropertyChanged(nameof(orderSuper), oldString, newString);
        }
    }

    /// <summary>
    /// 远程数据同步 商品不下来图片
    /// </summary>
    public bool RemoteSyncNoPic
    {
        // Not the same setting as RemoteNOSyncPic below despite the similar name; each has its own
        // field and notification.
        get => _RemoteSyncNoPic;
        set
        {
            if (_RemoteSyncNoPic == value) return;
            var oldString = RemoteSyncNoPic;
            _RemoteSyncNoPic = value;
            var newString = RemoteSyncNoPic;
            OnPropertyChanged(nameof(RemoteSyncNoPic), oldString, newString);
        }
    }

    /// <summary>
    /// 同步数据 不传图片
    /// </summary>
    public bool RemoteNOSyncPic
    {
        // Independent of RemoteSyncNoPic; both can be true, false or mixed, since neither setter
        // reads the other.
        get => _RemoteNOSyncPic;
        set
        {
            if (_RemoteNOSyncPic == value) return;
            var oldString = RemoteNOSyncPic;
            _RemoteNOSyncPic = value;
            var newString = RemoteNOSyncPic;
            OnPropertyChanged(nameof(RemoteNOSyncPic), oldString, newString);
        }
    }

    /// <summary>
    /// POS下单时 保存下单数据到预收表
    /// </summary>
    public bool OrderPuntoSaveToPre
    {
        // Paired with OrderPuntoSaveToPreRate, but the setter neither checks nor resets the rate.
        get => _OrderPuntoSaveToPre;
        set
        {
            if (_OrderPuntoSaveToPre == value) return;
            var oldString = OrderPuntoSaveToPre;
            _OrderPuntoSaveToPre = value;
            var newString = OrderPuntoSaveToPre;
            OnPropertyChanged(nameof(OrderPuntoSaveToPre), oldString, newString);
        }
    }

    /// <summary>
    /// POS下单时 保存下单数据到预收表的比例
    /// </summary>
    public decimal OrderPuntoSaveToPreRate
    {
        // The rate is stored as given; nothing links it to OrderPuntoSaveToPre or limits it to a
        // range, so 1.5 and -0.2 are both accepted.
        get => _OrderPuntoSaveToPreRate;
        set
        {
            if (_OrderPuntoSaveToPreRate == value) return;
            var oldString = OrderPuntoSaveToPreRate;
            _OrderPuntoSaveToPreRate = value;
            var newString = OrderPuntoSaveToPreRate;
            OnPropertyChanged(nameof(OrderPuntoSaveToPreRate), oldString, newString);
        }
    }

    /// <summary>
    /// 统计-隐藏页签Dto
    /// </summary>
    public bool ReportHideDto
    {
        // Plain flag; a change raises one notification with the old and new bool.
        get => _ReportHideDto;
        set
        {
            if (_ReportHideDto == value) return;
            var oldString = ReportHideDto;
            _ReportHideDto = value;
            var newString = ReportHideDto;
            OnPropertyChanged(nameof(ReportHideDto), oldString, newString);
        }
    }

    /// <summary>
    /// 锁定税率样式 iva/ruc/period顺序
    /// </summary>
    public bool LockTaxStyle
    {
        // Stores the flag only; no tax order is checked or rearranged here.
        get => _LockTaxStyle;
        set
        {
            if (_LockTaxStyle == value) return;
            var oldString = LockTaxStyle;
            _LockTaxStyle = value;
            var newString = LockTaxStyle;
            OnPropertyChanged(nameof(LockTaxStyle), oldString, newString);
        }
    }

    /// <summary>
    /// 非厨房打印票据芯片的指定参数
    /// </summary>
    public String ChnTicketDefaultFont
    {
        // Compared ordinally, so "Arial" and "arial" count as different and notify; the setter
        // does not check that the name exists.
        get => _ChnTicketDefaultFont;
        set
        {
            if (string.Equals(_ChnTicketDefaultFont, value, StringComparison.Ordinal)) return;
            var oldString = ChnTicketDefaultFont;
            _ChnTicketDefaultFont = value;
            var newString = ChnTicketDefaultFont;
            OnPropertyChanged(nameof(ChnTicketDefaultFont), oldString, newString);
        }
    }

    /// <summary>
    /// 非厨房打印票据芯片的指定参数
    /// </summary>
    public decimal ChnTicketCusSpace
    {
        // Decimal with no bound; a negative value is stored and reported unchanged.
        get => _ChnTicketCusSpace;
        set
        {
            if (_ChnTicketCusSpace == value) return;
            var oldString = ChnTicketCusSpace;
            _ChnTicketCusSpace = value;
            var newString = ChnTicketCusSpace;
            OnPropertyChanged(nameof(ChnTicketCusSpace), oldString, newString);
        }
    }

    public decimal CookFontSize
    {
        // No minimum is enforced, so 0 or a negative size reaches listeners as is; a scale-only
        // change such as 12 to 12.0 is treated as equal and ignored.
        get => _CookFontSize;
        set
        {
            if (_CookFontSize == value) return;
            var oldString = CookFontSize;
            _CookFontSize = value;
            var newString = CookFontSize;
            OnPropertyChanged(nameof(CookFontSize), oldString, newString);
        }
    }
}
