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
            /// Loads the settings from the JSON file, or returns a fresh default instance when the
            /// file is missing or cannot be read. Any failure, such as malformed JSON, a value the
            /// AES converters cannot decrypt, or a JSON literal null that makes Deserialize return
            /// null, ends in the catch and yields defaults. The bad file is left on disk until a
            /// later Save overwrites it.
            /// </summary>
            public static SettingsBase GetSettings()
            {
                try
                {
                    if (File.Exists(SettingsFilename))
                    {
                        var json = File.ReadAllText(SettingsFilename);
                        // Each property setter runs during deserialization and reaches
                        // OnPropertyChanged and then Save. Save returns early while
                        // SkipSaveSettings is true, so loading does not write the file back while
                        // it is still half filled.
                        var o = JsonSerializer.Deserialize<SettingsBase>(json, options);
                        // Saving is switched on only after every value has been read. From here
                        // on, every property change rewrites the file.
                        o.SkipSaveSettings = false;
                        return o;
                    }
                    else
                    {
                        // The folder is created here so that the first File.WriteAllText in Save
                        // does not fail on a missing directory. No settings file is written at
                        // this point; one appears only on the first successful Save.
                        Directory.CreateDirectory(Path.GetDirectoryName(SettingsFilename));
                        return new SettingsBase();
                    }
                }
                catch (Exception)
                {
                    return new SettingsBase();
                }
            }
            /// <summary>
            /// FreeSql identity column placed first in the table. Like every setter below,
            /// assigning the current value returns early, so no change notification and no save
            /// happen.
            /// </summary>
            [DisplayName("ID"), Column(IsIdentity = true, Position = 0)]
            public int SettingID { get => xh; set { if (xh == value) return; var before = this.SettingID; xh = value; var after = this.SettingID; OnPropertyChanged("SettingID", before, after); } }
            #region 商户信息
            /// <summary>
            /// AutoGenerateColumn puts these business fields in one BootstrapBlazor group with
            /// GroupOrder 0. Fax, below, has no such attribute.
            /// </summary>
            [AutoGenerateColumn(GroupName = "客户信息", GroupOrder = 0)]
            [DisplayName("公司名称")]
            public string CompanyName { get => xi; set { if (string.Equals(xi, value, StringComparison.Ordinal)) return; var before = this.CompanyName; xi = value; var after = this.CompanyName; OnPropertyChanged("CompanyName", before, after); } }
            [AutoGenerateColumn(GroupName = "客户信息", GroupOrder = 0)]
            [DisplayName("公司名称2")]
            public string CompanyName2 { get => xj; set { if (string.Equals(xj, value, StringComparison.Ordinal)) return; var before = this.CompanyName2; xj = value; var after = this.CompanyName2; OnPropertyChanged("CompanyName2", before, after); } }
            /// <summary>
            /// 客户信息
            /// </summary>
            [AutoGenerateColumn(GroupName = "客户信息", GroupOrder = 0)]
            [DisplayName("CIF文本")]
            public string CIF_text { get => xk; set { if (string.Equals(xk, value, StringComparison.Ordinal)) return; var before = this.CIF_text; xk = value; var after = this.CIF_text; OnPropertyChanged("CIF_text", before, after); } }
            [AutoGenerateColumn(GroupName = "客户信息", GroupOrder = 0)]
            [DisplayName("税号")]
            public string TaxNo { get => xl; set { if (string.Equals(xl, value, StringComparison.Ordinal)) return; var before = this.TaxNo; xl = value; var after = this.TaxNo; OnPropertyChanged("TaxNo", before, after); } }
            [AutoGenerateColumn(GroupName = "客户信息", GroupOrder = 0)]
            [DisplayName("地址")]
            public string Adress { get => xm; set { if (string.Equals(xm, value, StringComparison.Ordinal)) return; var before = this.Adress; xm = value; var after = this.Adress; OnPropertyChanged("Adress", before, after); } }
            [AutoGenerateColumn(GroupName = "客户信息", GroupOrder = 0)]
            [DisplayName("城市")]
            public string City { get => xn; set { if (string.Equals(xn, value, StringComparison.Ordinal)) return; var before = this.City; xn = value; var after = this.City; OnPropertyChanged("City", before, after); } }
            [AutoGenerateColumn(GroupName = "客户信息", GroupOrder = 0)]
            [DisplayName("地区")]
            public string Region { get => xo; set { if (string.Equals(xo, value, StringComparison.Ordinal)) return; var before = this.Region; xo = value; var after = this.Region; OnPropertyChanged("Region", before, after); } }
            [AutoGenerateColumn(GroupName = "客户信息", GroupOrder = 0)]
            [DisplayName("邮政编码")]
            public string PostalCode { get => xp; set { if (string.Equals(xp, value, StringComparison.Ordinal)) return; var before = this.PostalCode; xp = value; var after = this.PostalCode; OnPropertyChanged("PostalCode", before, after); } }
            [AutoGenerateColumn(GroupName = "客户信息", GroupOrder = 0)]
            [DisplayName("电话")]
            public string Phone { get => xq; set { if (string.Equals(xq, value, StringComparison.Ordinal)) return; var before = this.Phone; xq = value; var after = this.Phone; OnPropertyChanged("Phone", before, after); } }
            [AutoGenerateColumn(GroupName = "客户信息", GroupOrder = 0)]
            [DisplayName("底部文本")]
            public string foot_txt { get => xr; set { if (string.Equals(xr, value, StringComparison.Ordinal)) return; var before = this.foot_txt; xr = value; var after = this.foot_txt; OnPropertyChanged("foot_txt", before, after); } }
            [AutoGenerateColumn(GroupName = "客户信息", GroupOrder = 0)]
            [DisplayName("底部文本2")]
            public string foot_txt2 { get => xs; set { if (string.Equals(xs, value, StringComparison.Ordinal)) return; var before = this.foot_txt2; xs = value; var after = this.foot_txt2; OnPropertyChanged("foot_txt2", before, after); } }
            [AutoGenerateColumn(GroupName = "客户信息", GroupOrder = 0)]
            [DisplayName("底部文本3")]
            public string foot_txt3 { get => xt; set { if (string.Equals(xt, value, StringComparison.Ordinal)) return; var before = this.foot_txt3; xt = value; var after = this.foot_txt3; OnPropertyChanged("foot_txt3", before, after); } }
            [AutoGenerateColumn(GroupName = "客户信息", GroupOrder = 0)]
            [DisplayName("底部文本_代金券")]
            public string foot_txt_Vale { get => xu; set { if (string.Equals(xu, value, StringComparison.Ordinal)) return; var before = this.foot_txt_Vale; xu = value; var after = this.foot_txt_Vale; OnPropertyChanged("foot_txt_Vale", before, after); } }
            /// <summary>
            /// Unlike the fields above, Fax has no AutoGenerateColumn group, so it is not placed in
            /// the business-details group.
            /// </summary>
            [DisplayName("传真")]
            public string Fax { get => xv; set { if (string.Equals(xv, value, StringComparison.Ordinal)) return; var before = this.Fax; xv = value; var after = this.Fax; OnPropertyChanged("Fax", before, after); } }
            #endregion 商户信息
            #region 打印硬件

            public string CashDrawer { get => xw; set { if (string.Equals(xw, value, StringComparison.Ordinal)) return; var before = this.CashDrawer; xw = value; var after = this.CashDrawer; OnPropertyChanged("CashDrawer", before, after); } }
            public string PrintTicketLang1 { get => xx; set { if (string.Equals(xx, value, StringComparison.Ordinal)) return; var before = this.PrintTicketLang1; xx = value; var after = this.PrintTicketLang1; OnPropertyChanged("PrintTicketLang1", before, after); } }
            public string PrnOneLineWords { get => xy; set { if (string.Equals(xy, value, StringComparison.Ordinal)) return; var before = this.PrnOneLineWords; xy = value; var after = this.PrnOneLineWords; OnPropertyChanged("PrnOneLineWords", before, after); } }
            public bool PrintTicket { get => xz; set { if (xz == value) return; var before = this.PrintTicket; xz = value; var after = this.PrintTicket; OnPropertyChanged("PrintTicket", before, after); } }
            #endregion 打印硬件 
            #region 自动登录
            public string AutoLoginID { get => ya; set { if (string.Equals(ya, value, StringComparison.Ordinal)) return; var before = this.AutoLoginID; ya = value; var after = this.AutoLoginID; OnPropertyChanged("AutoLoginID", before, after); } }
            /// <summary>
            /// This value has no JsonConverter attribute, so it is serialized as it stands, unlike
            /// the AES-converted database fields.
            /// </summary>
            public string AutoLoginPW { get => yb; set { if (string.Equals(yb, value, StringComparison.Ordinal)) return; var before = this.AutoLoginPW; yb = value; var after = this.AutoLoginPW; OnPropertyChanged("AutoLoginPW", before, after); } }
            #endregion
            #region 打印设置 
            public string Language { get => yc; set { if (string.Equals(yc, value, StringComparison.Ordinal)) return; var before = this.Language; yc = value; var after = this.Language; OnPropertyChanged("Language", before, after); } }
            #endregion 
            public string PrinterName { get => yd; set { if (string.Equals(yd, value, StringComparison.Ordinal)) return; var before = this.PrinterName; yd = value; var after = this.PrinterName; OnPropertyChanged("PrinterName", before, after); } }
            public bool PRINT_PREVIEW { get => ye; set { if (ye == value) return; var before = this.PRINT_PREVIEW; ye = value; var after = this.PRINT_PREVIEW; OnPropertyChanged("PRINT_PREVIEW", before, after); } }
            public string PrinterCookName { get => yf; set { if (string.Equals(yf, value, StringComparison.Ordinal)) return; var before = this.PrinterCookName; yf = value; var after = this.PrinterCookName; OnPropertyChanged("PrinterCookName", before, after); } }
            public string NAME { get => yg; set { if (string.Equals(yg, value, StringComparison.Ordinal)) return; var before = this.NAME; yg = value; var after = this.NAME; OnPropertyChanged("NAME", before, after); } }
            public string ID { get => yh; set { if (string.Equals(yh, value, StringComparison.Ordinal)) return; var before = this.ID; yh = value; var after = this.ID; OnPropertyChanged("ID", before, after); } }
            public string REG { get => yi; set { if (string.Equals(yi, value, StringComparison.Ordinal)) return; var before = this.REG; yi = value; var after = this.REG; OnPropertyChanged("REG", before, after); } }
            public string MainBG { get => yj; set { if (string.Equals(yj, value, StringComparison.Ordinal)) return; var before = this.MainBG; yj = value; var after = this.MainBG; OnPropertyChanged("MainBG", before, after); } }
            public string URL { get => yk; set { if (string.Equals(yk, value, StringComparison.Ordinal)) return; var before = this.URL; yk = value; var after = this.URL; OnPropertyChanged("URL", before, after); } }
            public string dbfilename { get => yl; set { if (string.Equals(yl, value, StringComparison.Ordinal)) return; var before = this.dbfilename; yl = value; var after = this.dbfilename; OnPropertyChanged("dbfilename", before, after); } }
            public string ListBoxSerialPortNames { get => ym; set { if (string.Equals(ym, value, StringComparison.Ordinal)) return; var before = this.ListBoxSerialPortNames; ym = value; var after = this.ListBoxSerialPortNames; OnPropertyChanged("ListBoxSerialPortNames", before, after); } }
            public string CashCom { get => yn; set { if (string.Equals(yn, value, StringComparison.Ordinal)) return; var before = this.CashCom; yn = value; var after = this.CashCom; OnPropertyChanged("CashCom", before, after); } }
            public bool RadioButtonLoadAll { get => yo; set { if (yo == value) return; var before = this.RadioButtonLoadAll; yo = value; var after = this.RadioButtonLoadAll; OnPropertyChanged("RadioButtonLoadAll", before, after); } }
            public bool CloseCustomerPay { get => yp; set { if (yp == value) return; var before = this.CloseCustomerPay; yp = value; var after = this.CloseCustomerPay; OnPropertyChanged("CloseCustomerPay", before, after); } }
            public bool PrnChnTicket { get => yq; set { if (yq == value) return; var before = this.PrnChnTicket; yq = value; var after = this.PrnChnTicket; OnPropertyChanged("PrnChnTicket", before, after); } }
            /// <summary>
            /// StringLength = -1 tells FreeSql to use an unlimited-length text column. In the JSON
            /// file the value is written and read through CryptAESJsonConverter, so the file holds
            /// the converted form, not the plain connection string.
            /// </summary>
            [Column(StringLength = -1), JsonConverter(typeof(CryptAESJsonConverter))]
            public string ConnectionString { get => yr; set { if (string.Equals(yr, value, StringComparison.Ordinal)) return; var before = this.ConnectionString; yr = value; var after = this.ConnectionString; OnPropertyChanged("ConnectionString", before, after); } }
            public bool TicketChn { get => ys; set { if (ys == value) return; var before = this.TicketChn; ys = value; var after = this.TicketChn; OnPropertyChanged("TicketChn", before, after); } }
            /// <summary>
            /// Stored through CryptAESJsonConverter like ConnectionString. If the converter throws
            /// while reading, GetSettings falls back to defaults for every setting.
            /// </summary>
            [JsonConverter(typeof(CryptAESJsonConverter))]
            public string SQLDB_name { get => yt; set { if (string.Equals(yt, value, StringComparison.Ordinal)) return; var before = this.SQLDB_name; yt = value; var after = this.SQLDB_name; OnPropertyChanged("SQLDB_name", before, after); } }
            /// <summary>
            /// DateTime.Equals compares ticks only and ignores Kind. A value that differs from the
            /// current one only in Kind is treated as unchanged and is not saved.
            /// </summary>
            public DateTime BakDate { get => yu; set { if (DateTime.Equals(yu, value)) return; var before = this.BakDate; yu = value; var after = this.BakDate; OnPropertyChanged("BakDate", before, after); } }
            public int SqlServer_Tpye { get => yv; set { if (yv == value) return; var before = this.SqlServer_Tpye; yv = value; var after = this.SqlServer_Tpye; OnPropertyChanged("SqlServer_Tpye", before, after); } }
            [JsonConverter(typeof(CryptAESJsonConverter))]
            public string SQLServerName { get => yw; set { if (string.Equals(yw, value, StringComparison.Ordinal)) return; var before = this.SQLServerName; yw = value; var after = this.SQLServerName; OnPropertyChanged("SQLServerName", before, after); } }
            [JsonConverter(typeof(CryptAESJsonConverter))]
            public string SQLuser_name { get => yx; set { if (string.Equals(yx, value, StringComparison.Ordinal)) return; var before = this.SQLuser_name; yx = value; var after = this.SQLuser_name; OnPropertyChanged("SQLuser_name", before, after); } }
            /// <summary>
            /// Unlike SQLServerName and SQLuser_name, this property carries no
            /// CryptAESJsonConverter, so it goes to the file as it is.
            /// </summary>
            public string SQLpassword { get => yy; set { if (string.Equals(yy, value, StringComparison.Ordinal)) return; var before = this.SQLpassword; yy = value; var after = this.SQLpassword; OnPropertyChanged("SQLpassword", before, after); } }
            public bool PrnA4 { get => yz; set { if (yz == value) return; var before = this.PrnA4; yz = value; var after = this.PrnA4; OnPropertyChanged("PrnA4", before, after); } }
            public bool PrintTaxDetails { get => za; set { if (za == value) return; var before = this.PrintTaxDetails; za = value; var after = this.PrintTaxDetails; OnPropertyChanged("PrintTaxDetails", before, after); } }
            public bool IamSuke { get => zb; set { if (zb == value) return; var before = this.IamSuke; zb = value; var after = this.IamSuke; OnPropertyChanged("IamSuke", before, after); } }
            public bool AutoBak { get => zc; set { if (zc == value) return; var before = this.AutoBak; zc = value; var after = this.AutoBak; OnPropertyChanged("AutoBak", before, after); } }
            public int DateFormat { get => zd; set { if (zd == value) return; var before = this.DateFormat; zd = value; var after = this.DateFormat; OnPropertyChanged("DateFormat", before, after); } }
            public bool AutoOpenSaleWindow { get => ze; set { if (ze == value) return; var before = this.AutoOpenSaleWindow; ze = value; var after = this.AutoOpenSaleWindow; OnPropertyChanged("AutoOpenSaleWindow", before, after); } }
            public bool AutoLogin { get => zf; set { if (zf == value) return; var before = this.AutoLogin; zf = value; var after = this.AutoLogin; OnPropertyChanged("AutoLogin", before, after); } }

            public bool Quantity { get => zg; set { if (zg == value) return; var before = this.Quantity; zg = value; var after = this.Quantity; OnPropertyChanged("Quantity", before, after); } }
            public bool Discount { get => zh; set { if (zh == value) return; var before = this.Discount; zh = value; var after = this.Discount; OnPropertyChanged("Discount", before, after); } }
            public bool UnitPrice { get => zi; set { if (zi == value) return; var before = this.UnitPrice; zi = value; var after = this.UnitPrice; OnPropertyChanged("UnitPrice", before, after); } }
            public bool BProductID { get => zj; set { if (zj == value) return; var before = this.BProductID; zj = value; var after = this.BProductID; OnPropertyChanged("BProductID", before, after); } }
            public bool BQuantity { get => zk; set { if (zk == value) return; var before = this.BQuantity; zk = value; var after = this.BQuantity; OnPropertyChanged("BQuantity", before, after); } }
            public bool BDiscount { get => zl; set { if (zl == value) return; var before = this.BDiscount; zl = value; var after = this.BDiscount; OnPropertyChanged("BDiscount", before, after); } }
            public bool BUnitPrice { get => zm; set { if (zm == value) return; var before = this.BUnitPrice; zm = value; var after = this.BUnitPrice; OnPropertyChanged("BUnitPrice", before, after); } }
            public int AutobakNumber { get => zn; set { if (zn == value) return; var before = this.AutobakNumber; zn = value; var after = this.AutobakNumber; OnPropertyChanged("AutobakNumber", before, after); } }
            public int AutobakDay { get => zo; set { if (zo == value) return; var before = this.AutobakDay; zo = value; var after = this.AutobakDay; OnPropertyChanged("AutobakDay", before, after); } }
            /// <summary>
            /// Float fields compare with exact ==, so any tiny difference, such as 210.0 against
            /// 210.00001, counts as a change and triggers a save.
            /// </summary>
            public float PageHeight { get => zp; set { if (zp == value) return; var before = this.PageHeight; zp = value; var after = this.PageHeight; OnPropertyChanged("PageHeight", before, after); } }
            public float PageWidth { get => zq; set { if (zq == value) return; var before = this.PageWidth; zq = value; var after = this.PageWidth; OnPropertyChanged("PageWidth", before, after); } }
            public float MarginTop { get => zr; set { if (zr == value) return; var before = this.MarginTop; zr = value; var after = this.MarginTop; OnPropertyChanged("MarginTop", before, after); } }
            public float MarginLeft { get => zs; set { if (zs == value) return; var before = this.MarginLeft; zs = value; var after = this.MarginLeft; OnPropertyChanged("MarginLeft", before, after); } }
            public float MarginBottom { get => zt; set { if (zt == value) return; var before = this.MarginBottom; zt = value; var after = this.MarginBottom; OnPropertyChanged("MarginBottom", before, after); } }

            /// <summary>
            /// Writes the whole settings object graph on every call, so each single property change
            /// rewrites the entire file. The method serializes SettingsBase.InstanceBase, not
            /// necessarily this instance. It returns false when saving is switched off or when the
            /// write or serialization fails. The exception is swallowed, so callers can only learn
            /// of a failure from the return value.
            /// </summary>
            public virtual bool Save()
            {
                // This stays set during JSON loading in GetSettings, which keeps setters called by
                // the deserializer from writing the file.
                if (SkipSaveSettings)
                {
                    return false;
                }
                try
                    {
                        // WriteAllText replaces the file in one call. The same options are used
                        // here as for reading, so the AES converters apply in both directions.
                        File.WriteAllText(SettingsFilename, JsonSerializer.Serialize(SettingsBase.InstanceBase, options));
                        return true;
                    }
                    catch
                    {
                    return false;
                    }
            }
            /// <summary>
            /// Every setter calls this after it has already rejected an unchanged value, so this
            /// check is a second guard. A null "before" always saves. For example, setting
            /// CompanyName from null to "A" saves, and so does setting it from "A" to null, because
            /// "A".Equals(null) is false. Value types arrive boxed, so Equals compares their
            /// values, not references.
            /// </summary>
            public virtual void OnPropertyChanged(string propertyName, object before, object after)
            {
                if (before == null || !before.Equals(after))
                {
                    // The return value of Save is dropped here, so a failed write from a property
                    // change is silent.
                    Save();
                }
            }
        }
    
}
