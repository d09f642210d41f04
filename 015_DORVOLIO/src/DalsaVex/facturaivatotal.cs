/*
 * Maps one table row holding three decimal amounts, a float rate, an unsigned number and a date,
 * for use with FreeSql and Json.NET. Each property setter returns early when the new value equals
 * the stored one. Otherwise it stores the value and calls OnPropertyChanged with the property
 * name, so assigning an unchanged value raises nothing. The backing fields are hidden from the
 * debugger and are not serialized themselves.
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
  /// Opt-in means only members marked JsonProperty are serialized. DisableSyncStructure stops
  /// FreeSql from creating or altering this table to match the class.
  /// </summary>
  [JsonObject(MemberSerialization.OptIn)]
	[Table(DisableSyncStructure=true)]
  public class facturaivatotal: DORVOLIO.Models.Dto.DataTableBase 
  {

    /// <summary>
    /// decimal(14,4) keeps four decimals and up to ten integer digits. Decimal.Equals compares
    /// numeric value, so setting 2.50M over 2.5M stores nothing and raises no notification.
    /// </summary>
    [JsonProperty][Column(DbType="decimal(14,4)")]
    public decimal BaseImponible { get => BaseImponible1; set { if(Decimal.Equals(BaseImponible1,value)) return;BaseImponible1 = value;OnPropertyChanged(nameof(BaseImponible));} }
    [JsonProperty]
    public uint FacturaNo { get => FacturaNo1; set { if(FacturaNo1 == value) return;FacturaNo1 = value;OnPropertyChanged(nameof(FacturaNo));} }
    /// <summary>
    /// On insert, FreeSql writes the InsertValueSql text for this column instead of the property
    /// value.
    /// </summary>
    [JsonProperty][Column(DbType="date",InsertValueSql="0000-00-00")]
    public DateTime Fecha { get => Fecha1; set { if(DateTime.Equals(Fecha1,value)) return;Fecha1 = value;OnPropertyChanged(nameof(Fecha));} }
    [JsonProperty][Column(DbType="decimal(12,4)")]
    public decimal ImporteIVA { get => ImporteIVA1; set { if(Decimal.Equals(ImporteIVA1,value)) return;ImporteIVA1 = value;OnPropertyChanged(nameof(ImporteIVA));} }
    [JsonProperty][Column(DbType="float(5,2)")]
    public float IVA { get => IVA1; set { if(IVA1 == value) return;IVA1 = value;OnPropertyChanged(nameof(IVA));} }
    [JsonProperty][Column(DbType="decimal(14,4)")]
    public decimal SubTotal { get => SubTotal1; set { if(Decimal.Equals(SubTotal1,value)) return;SubTotal1 = value;OnPropertyChanged(nameof(SubTotal));} }
    [DebuggerBrowsable(DebuggerBrowsableState.Never)] decimal BaseImponible1 = 0.0000M;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)] uint FacturaNo1 = 0;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)] decimal ImporteIVA1 = 0.0000M;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)] float IVA1 = 0;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)] decimal SubTotal1 = 0.0000M;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)] DateTime Fecha1;

  }
}
