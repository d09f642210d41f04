/*
 * Maps one table row keyed by LiquidacionNo, holding six decimal amounts, a text note, a date and
 * a timestamp, for FreeSql and Json.NET. Each setter returns early on an equal value and otherwise
 * stores it and calls OnPropertyChanged with the property name. Nothing in the class derives one
 * amount from another: every column is set independently.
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
  /// Only JsonProperty members are serialized, and FreeSql will not sync this table's structure
  /// from the class.
  /// </summary>
  [JsonObject(MemberSerialization.OptIn)]
	[Table(DisableSyncStructure=true)]
  public class liquidacion: DORVOLIO.Models.Dto.DataTableBase 
  {

    /// <summary>
    /// IsPrimary makes LiquidacionNo the key FreeSql uses to identify the row. On a new object it
    /// starts at 0.
    /// </summary>
    [JsonProperty][Column(IsPrimary=true)]
    public uint LiquidacionNo { get => LiquidacionNo1; set { if(LiquidacionNo1 == value) return;LiquidacionNo1 = value;OnPropertyChanged(nameof(LiquidacionNo));} }
    /// <summary>
    /// decimal(16,4) allows up to twelve integer digits and four decimals. The same column type is
    /// used for every amount in this row.
    /// </summary>
    [JsonProperty][Column(DbType="decimal(16,4)")]
    public decimal Cheque { get => Cheque1; set { if(Decimal.Equals(Cheque1,value)) return;Cheque1 = value;OnPropertyChanged(nameof(Cheque));} }
    [JsonProperty][Column(DbType="decimal(16,4)")]
    public decimal DescuentoDirecto { get => DescuentoDirecto1; set { if(Decimal.Equals(DescuentoDirecto1,value)) return;DescuentoDirecto1 = value;OnPropertyChanged(nameof(DescuentoDirecto));} }
    [JsonProperty][Column(DbType="decimal(16,4)")]
    public decimal Efectivo { get => Efectivo1; set { if(Decimal.Equals(Efectivo1,value)) return;Efectivo1 = value;OnPropertyChanged(nameof(Efectivo));} }
    /// <summary>
    /// Fecha maps to a date column with InsertValueSql, while Tiempo maps to datetime without it.
    /// On insert, only Fecha takes its value from the SQL text rather than from the object.
    /// </summary>
    [JsonProperty][Column(DbType="date",InsertValueSql="0000-00-00")]
    public DateTime Fecha { get => Fecha1; set { if(DateTime.Equals(Fecha1,value)) return;Fecha1 = value;OnPropertyChanged(nameof(Fecha));} }
    [JsonProperty][Column(IsNullable=false)]
    public string Observacion { get => Observacion1; set { if(String.Equals(Observacion1,value, StringComparison.Ordinal)) return;Observacion1 = value;OnPropertyChanged(nameof(Observacion));} }
    [JsonProperty][Column(DbType="decimal(16,4)")]
    public decimal Otro { get => Otro1; set { if(Decimal.Equals(Otro1,value)) return;Otro1 = value;OnPropertyChanged(nameof(Otro));} }
    [JsonProperty][Column(DbType="decimal(16,4)")]
    public decimal Tarjeta { get => Tarjeta1; set { if(Decimal.Equals(Tarjeta1,value)) return;Tarjeta1 = value;OnPropertyChanged(nameof(Tarjeta));} }
    /// <summary>
    /// DateTime.Equals compares ticks only. A value with the same ticks but a different Kind, Local
    /// versus Utc, counts as unchanged and raises no notification.
    /// </summary>
    [JsonProperty][Column(DbType="datetime")]
    public DateTime Tiempo { get => Tiempo1; set { if(DateTime.Equals(Tiempo1,value)) return;Tiempo1 = value;OnPropertyChanged(nameof(Tiempo));} }
    /// <summary>
    /// Total is stored as its own column. This class never computes it from Cheque, Efectivo,
    /// Tarjeta, Otro or DescuentoDirecto.
    /// </summary>
    [JsonProperty][Column(DbType="decimal(16,4)")]
    public decimal Total { get => Total1; set { if(Decimal.Equals(Total1,value)) return;Total1 = value;OnPropertyChanged(nameof(Total));} }
    [DebuggerBrowsable(DebuggerBrowsableState.Never)] uint LiquidacionNo1 = 0;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)] decimal Cheque1 = 0.0000M;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)] decimal DescuentoDirecto1 = 0.0000M;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)] decimal Efectivo1 = 0.0000M;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)] decimal Otro1 = 0.0000M;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)] decimal Tarjeta1 = 0.0000M;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)] decimal Total1 = 0.0000M;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)] string Observacion1;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)] DateTime Fecha1;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)] DateTime Tiempo1;

  }
}
