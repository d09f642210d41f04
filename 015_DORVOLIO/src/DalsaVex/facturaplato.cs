/*
 * Maps one table row of counters, three short code columns, three text columns, two float columns,
 * a decimal price and a tinyint flag, for FreeSql and Json.NET. Every setter follows one pattern:
 * it compares the new value with its backing field, returns when they match, and otherwise stores
 * the value and calls OnPropertyChanged with the property name. Change notifications therefore
 * depend on how each type defines equality, which differs for strings, floats and decimals.
 */
using FreeSql.DataAnnotations;
using Newtonsoft.Json;
using System;
using System.ComponentModel.DataAnnotations;
using System.Diagnostics;
using System.Runtime.CompilerServices;

namespace DalsaVex
{
  /// <summary>
  /// Only JsonProperty members reach the JSON. FreeSql will not create or alter this table from the
  /// class.
  /// </summary>
  [JsonObject(MemberSerialization.OptIn)]
	[Table(DisableSyncStructure=true)]
  public class facturaplato: DORVOLIO.Models.Dto.DataTableBase 
  {

    [JsonProperty]
    public int Cantidad { get => Cantidad1; set { if(Cantidad1 == value) return;Cantidad1 = value;OnPropertyChanged(nameof(Cantidad));} }
    /// <summary>
    /// StringLength=8 sizes the column to eight characters, and IsNullable=false marks it NOT NULL.
    /// The ordinal comparison is case-sensitive, so replacing "a1" with "A1" counts as a change and
    /// raises a notification.
    /// </summary>
    [JsonProperty][Column(StringLength=8,IsNullable=false)]
    public string Codigo { get => Codigo1; set { if(String.Equals(Codigo1,value, StringComparison.Ordinal)) return;Codigo1 = value;OnPropertyChanged(nameof(Codigo));} }
    [JsonProperty][Column(IsNullable=false)]
    public string Comentario { get => Comentario1; set { if(String.Equals(Comentario1,value, StringComparison.Ordinal)) return;Comentario1 = value;OnPropertyChanged(nameof(Comentario));} }
    /// <summary>
    /// float(5,2) holds five digits with two after the point, so 999.99 is the largest magnitude.
    /// The setter compares with ==, so assigning NaN over NaN still counts as a change, because NaN
    /// never equals itself.
    /// </summary>
    [JsonProperty][Column(DbType="float(5,2)")]
    public float Descuento { get => Descuento1; set { if(Descuento1 == value) return;Descuento1 = value;OnPropertyChanged(nameof(Descuento));} }
    [JsonProperty]
    public uint FacturaNo { get => FacturaNo1; set { if(FacturaNo1 == value) return;FacturaNo1 = value;OnPropertyChanged(nameof(FacturaNo));} }
    [JsonProperty][Column(DbType="float(5,2)")]
    public float IVA { get => IVA1; set { if(IVA1 == value) return;IVA1 = value;OnPropertyChanged(nameof(IVA));} }
    [JsonProperty][Column(StringLength=8,IsNullable=false)]
    public string MenuID { get => MenuID1; set { if(String.Equals(MenuID1,value, StringComparison.Ordinal)) return;MenuID1 = value;OnPropertyChanged(nameof(MenuID));} }
    [JsonProperty][Column(StringLength=80,IsNullable=false)]
    public string NombreCN { get => NombreCN1; set { if(String.Equals(NombreCN1,value, StringComparison.Ordinal)) return;NombreCN1 = value;OnPropertyChanged(nameof(NombreCN));} }
    [JsonProperty][Column(StringLength=80,IsNullable=false)]
    public string NombreES { get => NombreES1; set { if(String.Equals(NombreES1,value, StringComparison.Ordinal)) return;NombreES1 = value;OnPropertyChanged(nameof(NombreES));} }
    [JsonProperty]
    public uint OrdenNo { get => OrdenNo1; set { if(OrdenNo1 == value) return;OrdenNo1 = value;OnPropertyChanged(nameof(OrdenNo));} }
    /// <summary>
    /// As a short, the position ranges from -32768 to 32767.
    /// </summary>
    [JsonProperty]
    public short PlatoOrden { get => PlatoOrden1; set { if(PlatoOrden1 == value) return;PlatoOrden1 = value;OnPropertyChanged(nameof(PlatoOrden));} }
    [JsonProperty][Column(DbType="decimal(13,4)")]
    public decimal Precio { get => Precio1; set { if(Decimal.Equals(Precio1,value)) return;Precio1 = value;OnPropertyChanged(nameof(Precio));} }
    /// <summary>
    /// The tinyint(1) column is held as SByte rather than bool. Any value from -128 to 127 is
    /// accepted, and a change from 1 to 2 is notified like any other.
    /// </summary>
    [JsonProperty][Column(DbType="tinyint(1)")]
    public SByte SerRegalo { get => SerRegalo1; set { if(SerRegalo1 == value) return;SerRegalo1 = value;OnPropertyChanged(nameof(SerRegalo));} }
    [DebuggerBrowsable(DebuggerBrowsableState.Never)] int Cantidad1 = 0;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)] float Descuento1 = 0;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)] uint FacturaNo1 = 0;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)] float IVA1 = 0;
    /// <summary>
    /// The string fields start as null. String.Equals(null, "") is false, so the first assignment
    /// of any text, even "", raises a notification.
    /// </summary>
    [DebuggerBrowsable(DebuggerBrowsableState.Never)] string Codigo1;

    [DebuggerBrowsable(DebuggerBrowsableState.Never)] string Comentario1;

    [DebuggerBrowsable(DebuggerBrowsableState.Never)] string MenuID1;

    [DebuggerBrowsable(DebuggerBrowsableState.Never)] string NombreCN1;

    [DebuggerBrowsable(DebuggerBrowsableState.Never)] string NombreES1;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)] uint OrdenNo1 = 0;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)] short PlatoOrden1 = 0;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)] decimal Precio1 = 0.0000M;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)] SByte SerRegalo1 = 0;

  }
}
