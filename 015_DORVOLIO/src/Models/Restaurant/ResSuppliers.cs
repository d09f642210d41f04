/*
 * Maps one supplier record to the FreeSql table named Suppliers and lets Newtonsoft.Json read and
 * write it. Every public property has the same shape: a private backing field, a getter that
 * returns it, and a setter that compares the incoming value with the stored one. When they are
 * equal the setter returns early; otherwise it stores the value and calls the inherited
 * OnPropertyChanged with the matching cd key. Column attributes set the string lengths and decimal
 * precision of the mapped columns.
 */
using FreeSql.DataAnnotations;
using Newtonsoft.Json;
using System;
using System.Diagnostics;

namespace DORVOLIO.Models.Restaurant;

/// <summary>
/// With opt-in member serialization, Newtonsoft.Json handles only members marked JsonProperty. All
/// 21 public properties here carry it, and the private backing fields do not, so the fields are
/// never serialized directly.
/// </summary>
[JsonObject(MemberSerialization.OptIn)]
[Table(Name = "Suppliers")]
public class ResSuppliers : Dto.DataTableBase
{
    /// <summary>
    /// Hiding every backing field from the debugger leaves only the public properties in watch
    /// windows, so each value appears once instead of twice.
    /// </summary>
    [DebuggerBrowsable(DebuggerBrowsableState.Never)] private string address;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)] private string addressnumber;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)] private string city;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)] private string companyname;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)] private decimal? consumeronpurchase;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)] private string contactname;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)] private string contacttitle;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)] private string country;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)] private string email;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)] private string fax;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)] private string homepage;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)] private string lastpurchasedate;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)] private int? paydays;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)] private string phone;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)] private string picture;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)] private string postalcode;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)] private int? prepaid;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)] private string region;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)] private string remark;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)] private int supplierid;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)] private string taxnumber;

    /// <summary>
    /// The comparison is ordinal, so a change only in letter case, such as "Main St" to "main st",
    /// counts as a change and calls OnPropertyChanged. Assigning null over null returns early, but
    /// null and an empty string are not equal, so switching between them also notifies.
    /// StringLength 60 sets the width of the mapped column.
    /// </summary>
    [JsonProperty]
    [Column(StringLength = 60)]
    public string Address { get => address; set { if (string.Equals(address, value, StringComparison.Ordinal)) return; address = value; OnPropertyChanged(cd.Address); } }

    [JsonProperty]
    [Column(StringLength = 50)] public string AddressNumber { get => addressnumber; set { if (string.Equals(addressnumber, value, StringComparison.Ordinal)) return; addressnumber = value; OnPropertyChanged(cd.AddressNumber); } }

    [JsonProperty]
    [Column(StringLength = 15)] public string City { get => city; set { if (string.Equals(city, value, StringComparison.Ordinal)) return; city = value; OnPropertyChanged(cd.City); } }

    [JsonProperty]
    [Column(StringLength = 40)] public string CompanyName { get => companyname; set { if (string.Equals(companyname, value, StringComparison.Ordinal)) return; companyname = value; OnPropertyChanged(cd.CompanyName); } }

    /// <summary>
    /// Decimal equality ignores trailing zeros, so assigning 12.50m when 12.5m is stored returns
    /// early with no notification. The decimal(19,4) column keeps at most four digits after the
    /// point and fifteen before it.
    /// </summary>
    [JsonProperty]
    [Column(DbType = "decimal(19,4)")] public decimal? ConsumerOnPurchase { get => consumeronpurchase; set { if (consumeronpurchase == value) return; consumeronpurchase = value; OnPropertyChanged(cd.ConsumerOnPurchase); } }

    [JsonProperty]
    [Column(StringLength = 30)] public string ContactName { get => contactname; set { if (string.Equals(contactname, value, StringComparison.Ordinal)) return; contactname = value; OnPropertyChanged(cd.ContactName); } }

    [JsonProperty]
    [Column(StringLength = 30)] public string ContactTitle { get => contacttitle; set { if (string.Equals(contacttitle, value, StringComparison.Ordinal)) return; contacttitle = value; OnPropertyChanged(cd.ContactTitle); } }

    [JsonProperty]
    [Column(StringLength = 15)] public string Country { get => country; set { if (string.Equals(country, value, StringComparison.Ordinal)) return; country = value; OnPropertyChanged(cd.Country); } }

    /// <summary>
    /// A StringLength of -1 asks FreeSql for an unbounded text column instead of a sized one.
    /// HomePage and Remark use the same setting.
    /// </summary>
    [JsonProperty]
    [Column(StringLength = -1)] public string Email { get => email; set { if (string.Equals(email, value, StringComparison.Ordinal)) return; email = value; OnPropertyChanged(cd.Email); } }

    [JsonProperty]
    [Column(StringLength = 24)] public string Fax { get => fax; set { if (string.Equals(fax, value, StringComparison.Ordinal)) return; fax = value; OnPropertyChanged(cd.Fax); } }

    [JsonProperty]
    [Column(StringLength = -1)] public string HomePage { get => homepage; set { if (string.Equals(homepage, value, StringComparison.Ordinal)) return; homepage = value; OnPropertyChanged(cd.HomePage); } }

    /// <summary>
    /// The value is kept as text of up to 50 characters, not as a date, so any parsing or
    /// formatting is left to the code that reads it.
    /// </summary>
    [JsonProperty]
    [Column(StringLength = 50)] public string LastPurchaseDate { get => lastpurchasedate; set { if (string.Equals(lastpurchasedate, value, StringComparison.Ordinal)) return; lastpurchasedate = value; OnPropertyChanged(cd.LastPurchaseDate); } }

    /// <summary>
    /// With no Column attribute, PayDays and Prepaid map through FreeSql's defaults for nullable
    /// integers. Nullable equality means null over null returns early, while null to 0 notifies.
    /// </summary>
    [JsonProperty]
    public int? PayDays { get => paydays; set { if (paydays == value) return; paydays = value; OnPropertyChanged(cd.PayDays); } }

    [JsonProperty]
    [Column(StringLength = 24)] public string Phone { get => phone; set { if (string.Equals(phone, value, StringComparison.Ordinal)) return; phone = value; OnPropertyChanged(cd.Phone); } }

    [JsonProperty]
    [Column(StringLength = 50)] public string Picture { get => picture; set { if (string.Equals(picture, value, StringComparison.Ordinal)) return; picture = value; OnPropertyChanged(cd.Picture); } }

    [JsonProperty]
    [Column(StringLength = 10)] public string PostalCode { get => postalcode; set { if (string.Equals(postalcode, value, StringComparison.Ordinal)) return; postalcode = value; OnPropertyChanged(cd.PostalCode); } }

    [JsonProperty]
    public int? Prepaid { get => prepaid; set { if (prepaid == value) return; prepaid = value; OnPropertyChanged(cd.Prepaid); } }

    [JsonProperty]
    [Column(StringLength = 15)] public string Region { get => region; set { if (string.Equals(region, value, StringComparison.Ordinal)) return; region = value; OnPropertyChanged(cd.Region); } }

    [JsonProperty]
    [Column(StringLength = -1)] public string Remark { get => remark; set { if (string.Equals(remark, value, StringComparison.Ordinal)) return; remark = value; OnPropertyChanged(cd.Remark); } }

    /// <summary>
    /// The value is a plain int, so a new instance starts at 0 and setting 0 again does nothing. No
    /// identity or key attribute is declared on it here.
    /// </summary>
    [JsonProperty]
    public int SupplierID { get => supplierid; set { if (supplierid == value) return; supplierid = value; OnPropertyChanged(cd.SupplierID); } }

    [JsonProperty]
    [Column(StringLength = 50)] public string TaxNumber { get => taxnumber; set { if (string.Equals(taxnumber, value, StringComparison.Ordinal)) return; taxnumber = value; OnPropertyChanged(cd.TaxNumber); } }
}
