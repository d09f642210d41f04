/*
 * Loads and saves a settings object as JSON and keeps the file in step with every property change.
 * GetSettings reads SettingsFilename, or falls back to a fresh default instance, and never throws.
 * Each property setter, on a real change, passes the old and new values to OnPropertyChanged,
 * which calls Save. Save serializes SettingsBase.InstanceBase to the same file with the same
 * options used for loading. SkipSaveSettings decides whether those writes happen at all;
 * GetSettings clears it on a loaded object. Several properties also carry display, grouping,
 * database-column or converter attributes that shape how they are shown, stored and serialized.
 */
using BootstrapBlazor.Components;
using FreeSql.DataAnnotations;
using System;
using System.ComponentModel;
using System.IO;
using System.IO.Ports;
using System.Text.Json;
using System.Text.Json.Serialization;
using System.Xml.Serialization;

namespace DORVOLIO.Winforms
{
        public partial class SettingsBase : INotifyPropertyChanged
        {
            /// <summary>
            /// Returns the stored settings when the file exists and parses, otherwise a new
            /// instance with default field values. It does not assign InstanceBase itself, while
            /// Save writes InstanceBase rather than the object returned here.
            /// </summary>
            public static SettingsBase GetSettings()
            {
                try
                {
                    // A missing file is not an error: the branch below only prepares the folder,
                    // so that a later Save can create the file there.
                    if (File.Exists(SettingsFilename))
                    {
                        var json = File.ReadAllText(SettingsFilename);
                        // System.Text.Json fills the object through its public setters, so each
                        // restored value passes through OnPropertyChanged and Save; whether those
                        // calls write anything depends on SkipSaveSettings at that moment. If the
                        // file holds the JSON literal null, Deserialize returns null and the next
                        // line throws NullReferenceException, which the catch turns into a default
                        // instance.
                        var o = JsonSerializer.Deserialize<SettingsBase>(json, options);
                        // Cleared only after deserialization has finished, so from here on any
                        // real property change on this object leads to a save.
                        o.SkipSaveSettings = false;
                        return o;
                    }
                    else
                    {
                        // CreateDirectory does nothing when the folder already exists. If
                        // SettingsFilename has no directory part, GetDirectoryName returns null or
                        // an empty string and CreateDirectory throws, which lands in the catch and
                        // still yields a default instance.
                        Directory.CreateDirectory(Path.GetDirectoryName(SettingsFilename));
                        return new SettingsBase();
                    }
                }
                catch (Exception)
                {
                    // Unreadable files, malformed JSON and null results all end here, so callers
                    // always get an object; the stored file stays as it is until some Save
                    // rewrites it.
                    return new SettingsBase();
                }
            }
            /// <summary>
            /// FreeSql treats this as an identity column placed first; the backing field is xh.
            /// Like every property in this file, the setter returns early on an equal value, stores
            /// the new one, then reports before and after to OnPropertyChanged.
            /// </summary>
            [DisplayName("ID"), Column(IsIdentity = true, Position = 0)]
            public int SettingID { get => xh; set { if (xh == value) return; var before = this.SettingID; xh = value; var after = this.SettingID; OnPropertyChanged("SettingID", before, after); } }
            #region 商户信息
            /// <summary>
            /// The properties from here to foot_txt_Vale share one AutoGenerateColumn group at
            /// GroupOrder 0, so BootstrapBlazor's generated tables and editors show them together
            /// under their DisplayName labels. String setters compare ordinally, so a change only
            /// in letter case counts as a change and triggers a save.
            /// </summary>
            [AutoGenerateColumn(GroupName = "客户信息", GroupOrder = 0)]
            [DisplayName("公司名称")]
            public string CompanyName { get => _CompanyName; set { if (string.Equals(_CompanyName, value, StringComparison.Ordinal)) return; var before = this.CompanyName; _CompanyName = value; var after = this.CompanyName; OnPropertyChanged("CompanyName", before, after); } }
            [AutoGenerateColumn(GroupName = "客户信息", GroupOrder = 0)]
            [DisplayName("公司名称2")]
            public string CompanyName2 { get => _CompanyName2; set { if (string.Equals(_CompanyName2, value, StringComparison.Ordinal)) return; var before = this.CompanyName2; _CompanyName2 = value; var after = this.CompanyName2; OnPropertyChanged("CompanyName2", before, after); } }
            /// <summary>
            /// 客户信息
            /// </summary>
            [AutoGenerateColumn(GroupName = "客户信息", GroupOrder = 0)]
            [DisplayName("CIF文本")]
            public string CIF_text { get => _CIF_text; set { if (string.Equals(_CIF_text, value, StringComparison.Ordinal)) return; var before = this.CIF_text; _CIF_text = value; var after = this.CIF_text; OnPropertyChanged("CIF_text", before, after); } }
            [AutoGenerateColumn(GroupName = "客户信息", GroupOrder = 0)]
            [DisplayName("税号")]
            public string TaxNo { get => _TaxNo; set { if (string.Equals(_TaxNo, value, StringComparison.Ordinal)) return; var before = this.TaxNo; _TaxNo = value; var after = this.TaxNo; OnPropertyChanged("TaxNo", before, after); } }
            [AutoGenerateColumn(GroupName = "客户信息", GroupOrder = 0)]
            [DisplayName("地址")]
            public string Adress { get => _Adress; set { if (string.Equals(_Adress, value, StringComparison.Ordinal)) return; var before = this.Adress; _Adress = value; var after = this.Adress; OnPropertyChanged("Adress", before, after); } }
            [AutoGenerateColumn(GroupName = "客户信息", GroupOrder = 0)]
            [DisplayName("城市")]
            public string City { get => _City; set { if (string.Equals(_City, value, StringComparison.Ordinal)) return; var before = this.City; _City = value; var after = this.City; OnPropertyChanged("City", before, after); } }
            [AutoGenerateColumn(GroupName = "客户信息", GroupOrder = 0)]
            [DisplayName("地区")]
            public string Region { get => _Region; set { if (string.Equals(_Region, value, StringComparison.Ordinal)) return; var before = this.Region; _Region = value; var after = this.Region; OnPropertyChanged("Region", before, after); } }
            [AutoGenerateColumn(GroupName = "客户信息", GroupOrder = 0)]
            [DisplayName("邮政编码")]
            public string PostalCode { get => _PostalCode; set { if (string.Equals(_PostalCode, value, StringComparison.Ordinal)) return; var before = this.PostalCode; _PostalCode = value; var after = this.PostalCode; OnPropertyChanged("PostalCode", before, after); } }
            [AutoGenerateColumn(GroupName = "客户信息", GroupOrder = 0)]
            [DisplayName("电话")]
            public string Phone { get => _Phone; set { if (string.Equals(_Phone, value, StringComparison.Ordinal)) return; var before = this.Phone; _Phone = value; var after = this.Phone; OnPropertyChanged("Phone", before, after); } }
            [AutoGenerateColumn(GroupName = "客户信息", GroupOrder = 0)]
            [DisplayName("底部文本")]
            public string foot_txt { get => _foot_txt; set { if (string.Equals(_foot_txt, value, StringComparison.Ordinal)) return; var before = this.foot_txt; _foot_txt = value; var after = this.foot_txt; OnPropertyChanged("foot_txt", before, after); } }
            [AutoGenerateColumn(GroupName = "客户信息", GroupOrder = 0)]
            [DisplayName("底部文本2")]
            public string foot_txt2 { get => _foot_txt2; set { if (string.Equals(_foot_txt2, value, StringComparison.Ordinal)) return; var before = this.foot_txt2; _foot_txt2 = value; var after = this.foot_txt2; OnPropertyChanged("foot_txt2", before, after); } }
            [AutoGenerateColumn(GroupName = "客户信息", GroupOrder = 0)]
            [DisplayName("底部文本3")]
            public string foot_txt3 { get => _foot_txt3; set { if (string.Equals(_foot_txt3, value, StringComparison.Ordinal)) return; var before = this.foot_txt3; _foot_txt3 = value; var after = this.foot_txt3; OnPropertyChanged("foot_txt3", before, after); } }
            [AutoGenerateColumn(GroupName = "客户信息", GroupOrder = 0)]
            [DisplayName("底部文本_代金券")]
            public string foot_txt_Vale { get => _foot_txt_Vale; set { if (string.Equals(_foot_txt_Vale, value, StringComparison.Ordinal)) return; var before = this.foot_txt_Vale; _foot_txt_Vale = value; var after = this.foot_txt_Vale; OnPropertyChanged("foot_txt_Vale", before, after); } }
            /// <summary>
            /// Fax has a DisplayName but no AutoGenerateColumn group, so it is not placed in the
            /// group above.
            /// </summary>
            [DisplayName("传真")]
            public string Fax { get => _Fax; set { if (string.Equals(_Fax, value, StringComparison.Ordinal)) return; var before = this.Fax; _Fax = value; var after = this.Fax; OnPropertyChanged("Fax", before, after); } }
            #endregion 商户信息
            #region 打印硬件

            public string CashDrawer { get => _CashDrawer; set { if (string.Equals(_CashDrawer, value, StringComparison.Ordinal)) return; var before = this.CashDrawer; _CashDrawer = value; var after = this.CashDrawer; OnPropertyChanged("CashDrawer", before, after); } }
            public string PrintTicketLang1 { get => _PrintTicketLang1; set { if (string.Equals(_PrintTicketLang1, value, StringComparison.Ordinal)) return; var before = this.PrintTicketLang1; _PrintTicketLang1 = value; var after = this.PrintTicketLang1; OnPropertyChanged("PrintTicketLang1", before, after); } }
            public string PrnOneLineWords { get => _PrnOneLineWords; set { if (string.Equals(_PrnOneLineWords, value, StringComparison.Ordinal)) return; var before = this.PrnOneLineWords; _PrnOneLineWords = value; var after = this.PrnOneLineWords; OnPropertyChanged("PrnOneLineWords", before, after); } }
            /// <summary>
            /// Bool setters compare with ==. OnPropertyChanged receives boxed values, and Equals on
            /// the boxes still compares by value. For example, PrintTicket going from false to true
            /// arrives as before false, after true, and Save runs.
            /// </summary>
            public bool PrintTicket { get => _PrintTicket; set { if (_PrintTicket == value) return; var before = this.PrintTicket; _PrintTicket = value; var after = this.PrintTicket; OnPropertyChanged("PrintTicket", before, after); } }
            #endregion 打印硬件 
            #region 自动登录
            public string AutoLoginID { get => _AutoLoginID; set { if (string.Equals(_AutoLoginID, value, StringComparison.Ordinal)) return; var before = this.AutoLoginID; _AutoLoginID = value; var after = this.AutoLoginID; OnPropertyChanged("AutoLoginID", before, after); } }
            public string AutoLoginPW { get => _AutoLoginPW; set { if (string.Equals(_AutoLoginPW, value, StringComparison.Ordinal)) return; var before = this.AutoLoginPW; _AutoLoginPW = value; var after = this.AutoLoginPW; OnPropertyChanged("AutoLoginPW", before, after); } }
            #endregion
            #region 打印设置 
            public string Language { get => _Language; set { if (string.Equals(_Language, value, StringComparison.Ordinal)) return; var before = this.Language; _Language = value; var after = this.Language; OnPropertyChanged("Language", before, after); } }
            #endregion 
            public string PrinterName { get => _PrinterName; set { if (string.Equals(_PrinterName, value, StringComparison.Ordinal)) return; var before = this.PrinterName; _PrinterName = value; var after = this.PrinterName; OnPropertyChanged("PrinterName", before, after); } }
            public bool PRINT_PREVIEW { get => _PRINT_PREVIEW; set { if (_PRINT_PREVIEW == value) return; var before = this.PRINT_PREVIEW; _PRINT_PREVIEW = value; var after = this.PRINT_PREVIEW; OnPropertyChanged("PRINT_PREVIEW", before, after); } }
            public string PrinterCookName { get => _PrinterCookName; set { if (string.Equals(_PrinterCookName, value, StringComparison.Ordinal)) return; var before = this.PrinterCookName; _PrinterCookName = value; var after = this.PrinterCookName; OnPropertyChanged("PrinterCookName", before, after); } }
            public string NAME { get => _NAME; set { if (string.Equals(_NAME, value, StringComparison.Ordinal)) return; var before = this.NAME; _NAME = value; var after = this.NAME; OnPropertyChanged("NAME", before, after); } }
            public string ID { get => _ID; set { if (string.Equals(_ID, value, StringComparison.Ordinal)) return; var before = this.ID; _ID = value; var after = this.ID; OnPropertyChanged("ID", before, after); } }
            public string REG { get => _REG; set { if (string.Equals(_REG, value, StringComparison.Ordinal)) return; var before = this.REG; _REG = value; var after = this.REG; OnPropertyChanged("REG", before, after); } }
            public string MainBG { get => _MainBG; set { if (string.Equals(_MainBG, value, StringComparison.Ordinal)) return; var before = this.MainBG; _MainBG = value; var after = this.MainBG; OnPropertyChanged("MainBG", before, after); } }
            public string URL { get => _URL; set { if (string.Equals(_URL, value, StringComparison.Ordinal)) return; var before = this.URL; _URL = value; var after = this.URL; OnPropertyChanged("URL", before, after); } }
            public string dbfilename { get => _dbfilename; set { if (string.Equals(_dbfilename, value, StringComparison.Ordinal)) return; var before = this.dbfilename; _dbfilename = value; var after = this.dbfilename; OnPropertyChanged("dbfilename", before, after); } }
            public string ListBoxSerialPortNames { get => _ListBoxSerialPortNames; set { if (string.Equals(_ListBoxSerialPortNames, value, StringComparison.Ordinal)) return; var before = this.ListBoxSerialPortNames; _ListBoxSerialPortNames = value; var after = this.ListBoxSerialPortNames; OnPropertyChanged("ListBoxSerialPortNames", before, after); } }
            public string CashCom { get => _CashCom; set { if (string.Equals(_CashCom, value, StringComparison.Ordinal)) return; var before = this.CashCom; _CashCom = value; var after = this.CashCom; OnPropertyChanged("CashCom", before, after); } }
            public bool RadioButtonLoadAll { get => _RadioButtonLoadAll; set { if (_RadioButtonLoadAll == value) return; var before = this.RadioButtonLoadAll; _RadioButtonLoadAll = value; var after = this.RadioButtonLoadAll; OnPropertyChanged("RadioButtonLoadAll", before, after); } }
            public bool CloseCustomerPay { get => _CloseCustomerPay; set { if (_CloseCustomerPay == value) return; var before = this.CloseCustomerPay; _CloseCustomerPay = value; var after = this.CloseCustomerPay; OnPropertyChanged("CloseCustomerPay", before, after); } }
            public bool PrnChnTicket { get => _PrnChnTicket; set { if (_PrnChnTicket == value) return; var before = this.PrnChnTicket; _PrnChnTicket = value; var after = this.PrnChnTicket; OnPropertyChanged("PrnChnTicket", before, after); } }
            /// <summary>
            /// StringLength = -1 asks FreeSql for an unbounded text column. The JsonConverter
            /// attribute routes this value through CryptAESJsonConverter whenever the settings JSON
            /// is read or written, so the file holds the converter's output, not the raw string.
            /// </summary>
            [Column(StringLength = -1), JsonConverter(typeof(CryptAESJsonConverter))]
            public string ConnectionString { get => _ConnectionString; set { if (string.Equals(_ConnectionString, value, StringComparison.Ordinal)) return; var before = this.ConnectionString; _ConnectionString = value; var after = this.ConnectionString; OnPropertyChanged("ConnectionString", before, after); } }
            public bool TicketChn { get => _TicketChn; set { if (_TicketChn == value) return; var before = this.TicketChn; _TicketChn = value; var after = this.TicketChn; OnPropertyChanged("TicketChn", before, after); } }
            /// <summary>
            /// This uses the same converter as ConnectionString, so a file written with the
            /// attribute holds the converted form and has to be read back through it.
            /// </summary>
            [JsonConverter(typeof(CryptAESJsonConverter))]
            public string SQLDB_name { get => _SQLDB_name; set { if (string.Equals(_SQLDB_name, value, StringComparison.Ordinal)) return; var before = this.SQLDB_name; _SQLDB_name = value; var after = this.SQLDB_name; OnPropertyChanged("SQLDB_name", before, after); } }
            /// <summary>
            /// The backing field is yu. DateTime equality compares ticks only, so assigning the
            /// same instant with a different Kind counts as no change and does not save.
            /// </summary>
            public DateTime BakDate { get => yu; set { if (DateTime.Equals(yu, value)) return; var before = this.BakDate; yu = value; var after = this.BakDate; OnPropertyChanged("BakDate", before, after); } }
            public int SqlServer_Tpye { get => _SqlServer_Tpye; set { if (_SqlServer_Tpye == value) return; var before = this.SqlServer_Tpye; _SqlServer_Tpye = value; var after = this.SqlServer_Tpye; OnPropertyChanged("SqlServer_Tpye", before, after); } }
            /// <summary>
            /// Serialized through CryptAESJsonConverter, like ConnectionString and SQLDB_name.
            /// </summary>
            [JsonConverter(typeof(CryptAESJsonConverter))]
            public string SQLServerName { get => _SQLServerName; set { if (string.Equals(_SQLServerName, value, StringComparison.Ordinal)) return; var before = this.SQLServerName; _SQLServerName = value; var after = this.SQLServerName; OnPropertyChanged("SQLServerName", before, after); } }
            /// <summary>
            /// Serialized through CryptAESJsonConverter, like the other connection fields above.
            /// </summary>
            [JsonConverter(typeof(CryptAESJsonConverter))]
            public string SQLuser_name { get => _SQLuser_name; set { if (string.Equals(_SQLuser_name, value, StringComparison.Ordinal)) return; var before = this.SQLuser_name; _SQLuser_name = value; var after = this.SQLuser_name; OnPropertyChanged("SQLuser_name", before, after); } }
            public string SQLpassword { get => _SQLpassword; set { if (string.Equals(_SQLpassword, value, StringComparison.Ordinal)) return; var before = this.SQLpassword; _SQLpassword = value; var after = this.SQLpassword; OnPropertyChanged("SQLpassword", before, after); } }
            public bool PrnA4 { get => _PrnA4; set { if (_PrnA4 == value) return; var before = this.PrnA4; _PrnA4 = value; var after = this.PrnA4; OnPropertyChanged("PrnA4", before, after); } }
            public bool PrintTaxDetails { get => _PrintTaxDetails; set { if (_PrintTaxDetails == value) return; var before = this.PrintTaxDetails; _PrintTaxDetails = value; var after = this.PrintTaxDetails; OnPropertyChanged("PrintTaxDetails", before, after); } }
            public bool IamSuke { get => _IamSuke; set { if (_IamSuke == value) return; var before = this.IamSuke; _IamSuke = value; var after = this.IamSuke; OnPropertyChanged("IamSuke", before, after); } }
            public bool AutoBak { get => _AutoBak; set { if (_AutoBak == value) return; var before = this.AutoBak; _AutoBak = value; var after = this.AutoBak; OnPropertyChanged("AutoBak", before, after); } }
            /// <summary>
            /// The backing field is zd; the setter follows the same compare-then-notify pattern as
            /// the other int properties.
            /// </summary>
            public int DateFormat { get => zd; set { if (zd == value) return; var before = this.DateFormat; zd = value; var after = this.DateFormat; OnPropertyChanged("DateFormat", before, after); } }
            public bool AutoOpenSaleWindow { get => _AutoOpenSaleWindow; set { if (_AutoOpenSaleWindow == value) return; var before = this.AutoOpenSaleWindow; _AutoOpenSaleWindow = value; var after = this.AutoOpenSaleWindow; OnPropertyChanged("AutoOpenSaleWindow", before, after); } }
            public bool AutoLogin { get => _AutoLogin; set { if (_AutoLogin == value) return; var before = this.AutoLogin; _AutoLogin = value; var after = this.AutoLogin; OnPropertyChanged("AutoLogin", before, after); } }

            public bool Quantity { get => _Quantity; set { if (_Quantity == value) return; var before = this.Quantity; _Quantity = value; var after = this.Quantity; OnPropertyChanged("Quantity", before, after); } }
            public bool Discount { get => _Discount; set { if (_Discount == value) return; var before = this.Discount; _Discount = value; var after = this.Discount; OnPropertyChanged("Discount", before, after); } }
            public bool UnitPrice { get => _UnitPrice; set { if (_UnitPrice == value) return; var before = this.UnitPrice; _UnitPrice = value; var after = this.UnitPrice; OnPropertyChanged("UnitPrice", before, after); } }
            public bool BProductID { get => _BProductID; set { if (_BProductID == value) return; var before = this.BProductID; _BProductID = value; var after = this.BProductID; OnPropertyChanged("BProductID", before, after); } }
            public bool BQuantity { get => _BQuantity; set { if (_BQuantity == value) return; var before = this.BQuantity; _BQuantity = value; var after = this.BQuantity; OnPropertyChanged("BQuantity", before, after); } }
            public bool BDiscount { get => _BDiscount; set { if (_BDiscount == value) return; var before = this.BDiscount; _BDiscount = value; var after = this.BDiscount; OnPropertyChanged("BDiscount", before, after); } }
            public bool BUnitPrice { get => _BUnitPrice; set { if (_BUnitPrice == value) return; var before = this.BUnitPrice; _BUnitPrice = value; var after = this.BUnitPrice; OnPropertyChanged("BUnitPrice", before, after); } }
            public int AutobakNumber { get => _AutobakNumber; set { if (_AutobakNumber == value) return; var before = this.AutobakNumber; _AutobakNumber = value; var after = this.AutobakNumber; OnPropertyChanged("AutobakNumber", before, after); } }
            public int AutobakDay { get => _AutobakDay; set { if (_AutobakDay == value) return; var before = this.AutobakDay; _AutobakDay = value; var after = this.AutobakDay; OnPropertyChanged("AutobakDay", before, after); } }
            /// <summary>
            /// Float setters use ==, so assigning NaN over a stored NaN passes the guard. Boxed
            /// float.Equals treats NaN as equal to NaN, so OnPropertyChanged then skips the save.
            /// For example, PageHeight NaN assigned NaN reaches it with before NaN and after NaN,
            /// and nothing is written.
            /// </summary>
            public float PageHeight { get => _PageHeight; set { if (_PageHeight == value) return; var before = this.PageHeight; _PageHeight = value; var after = this.PageHeight; OnPropertyChanged("PageHeight", before, after); } }
            public float PageWidth { get => _PageWidth; set { if (_PageWidth == value) return; var before = this.PageWidth; _PageWidth = value; var after = this.PageWidth; OnPropertyChanged("PageWidth", before, after); } }
            public float MarginTop { get => _MarginTop; set { if (_MarginTop == value) return; var before = this.MarginTop; _MarginTop = value; var after = this.MarginTop; OnPropertyChanged("MarginTop", before, after); } }
            public float MarginLeft { get => _MarginLeft; set { if (_MarginLeft == value) return; var before = this.MarginLeft; _MarginLeft = value; var after = this.MarginLeft; OnPropertyChanged("MarginLeft", before, after); } }
            public float MarginBottom { get => _MarginBottom; set { if (_MarginBottom == value) return; var before = this.MarginBottom; _MarginBottom = value; var after = this.MarginBottom; OnPropertyChanged("MarginBottom", before, after); } }

            /// <summary>
            /// Overwrites SettingsFilename in full with the state of SettingsBase.InstanceBase,
            /// which is not necessarily this object. It returns true after a successful write, and
            /// false both when saving is switched off and when any exception occurs, so callers
            /// cannot tell the two apart.
            /// </summary>
            public virtual bool Save()
            {
                // This gate comes before any serialization, so while it is set, property changes
                // still pass through OnPropertyChanged but leave the file untouched.
                if (SkipSaveSettings)
                {
                    return false;
                }
                try
                    {
                        // Using the same options as GetSettings keeps converters and naming
                        // consistent between loading and saving. If the folder does not exist,
                        // WriteAllText throws and the catch returns false; GetSettings creates
                        // that folder only on the path where no file exists yet.
                        File.WriteAllText(SettingsFilename, JsonSerializer.Serialize(SettingsBase.InstanceBase, options));
                        return true;
                    }
                    catch
                    {
                    return false;
                    }
            }
            /// <summary>
            /// Every setter calls this after storing its new value. It saves when there was no
            /// previous value, or when the boxed old value differs from the new one. Because the
            /// setters already skip equal assignments, this second check mainly matters for null
            /// old values and for types whose Equals differs from ==. For example, CompanyName
            /// going from null to "A" arrives with before null, and Save runs without Equals being
            /// called.
            /// </summary>
            public virtual void OnPropertyChanged(string propertyName, object before, object after)
            {
                // before == null is tested first, so Equals is never called on a null reference. A
                // change from a value to null gives before.Equals(null) false, which also leads to
                // a save.
                if (before == null || !before.Equals(after))
                {
                    Save();
                }
            }
        }
    
}
