/*
 * Maps one row of the menuclase table, keyed by ClaseID, with a second short column PadreID, two
 * tinyint flags, a discount, an image blob with a 40-character companion text, two names, a note
 * and an ordering number. Every setter skips equal values and otherwise stores the value and calls
 * OnPropertyChanged with the property name. The blob setter compares by reference, unlike the
 * value comparisons used elsewhere.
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
  /// Name pins the table to "menuclase" while the class is named Menuclase, so renaming the class
  /// does not change the table it maps.
  /// </summary>
  [JsonObject(MemberSerialization.OptIn)]
	[Table(Name = "menuclase",DisableSyncStructure=true)]
  public class Menuclase: DORVOLIO.Models.Dto.DataTableBase 
  {

    /// <summary>
    /// IsPrimary makes ClaseID the row key. As a short, it ranges from -32768 to 32767.
    /// </summary>
    [JsonProperty][Column(IsPrimary=true)]
    public short ClaseID { get => ClaseID1; set { if(ClaseID1 == value) return;ClaseID1 = value;OnPropertyChanged(nameof(ClaseID));} }
    [JsonProperty][Column(DbType="tinyint(1)")]
    public SByte Bloqueado { get => Bloqueado1; set { if(Bloqueado1 == value) return;Bloqueado1 = value;OnPropertyChanged(nameof(Bloqueado));} }
    [JsonProperty][Column(DbType="tinyint(1)")]
    public SByte ContarStock { get => ContarStock1; set { if(ContarStock1 == value) return;ContarStock1 = value;OnPropertyChanged(nameof(ContarStock));} }
    [JsonProperty][Column(DbType="float(5,2)")]
    public float Descuento { get => Descuento1; set { if(Descuento1 == value) return;Descuento1 = value;OnPropertyChanged(nameof(Descuento));} }
    /// <summary>
    /// Object.Equals on arrays compares references. Assigning a new array with identical bytes
    /// still notifies, while editing bytes inside the current array notifies nothing. The column
    /// type is longblob.
    /// </summary>
    [JsonProperty][Column(DbType="longblob")]
    public Byte[] Dibujo { get => Dibujo1; set { if(Object.Equals(Dibujo1,value)) return;Dibujo1 = value;OnPropertyChanged(nameof(Dibujo));} }
    /// <summary>
    /// DibujoMD5 is a separate 40-character column. Setting Dibujo does not update it, so the two
    /// are set independently.
    /// </summary>
    [JsonProperty][Column(StringLength=40,IsNullable=false)]
    public string DibujoMD5 { get => DibujoMD5_1; set { if(String.Equals(DibujoMD5_1,value, StringComparison.Ordinal)) return;DibujoMD5_1 = value;OnPropertyChanged(nameof(DibujoMD5));} }
    [JsonProperty]
    public ushort IVAID { get => IVAID1; set { if(IVAID1 == value) return;IVAID1 = value;OnPropertyChanged(nameof(IVAID));} }
    [JsonProperty][Column(StringLength=80,IsNullable=false)]
    public string NombreCN { get => NombreCN1; set { if(String.Equals(NombreCN1,value, StringComparison.Ordinal)) return;NombreCN1 = value;OnPropertyChanged(nameof(NombreCN));} }
    [JsonProperty][Column(StringLength=80,IsNullable=false)]
    public string NombreES { get => NombreES1; set { if(String.Equals(NombreES1,value, StringComparison.Ordinal)) return;NombreES1 = value;OnPropertyChanged(nameof(NombreES));} }
    [JsonProperty][Column(IsNullable=false)]
    public string Observacion { get => Observacion1; set { if(String.Equals(Observacion1,value, StringComparison.Ordinal)) return;Observacion1 = value;OnPropertyChanged(nameof(Observacion));} }
    [JsonProperty]
    public int OrdenNo { get => OrdenNo1; set { if(OrdenNo1 == value) return;OrdenNo1 = value;OnPropertyChanged(nameof(OrdenNo));} }
    [JsonProperty]
    public short PadreID { get => PadreID1; set { if(PadreID1 == value) return;PadreID1 = value;OnPropertyChanged(nameof(PadreID));} }
    [DebuggerBrowsable(DebuggerBrowsableState.Never)] short ClaseID1 = 0;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)] SByte Bloqueado1 = 0;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)] SByte ContarStock1 = 0;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)] float Descuento1 = 0;
    /// <summary>
    /// Unlike the other numeric fields, IVAID starts at 1 rather than 0. A new row carries 1 unless
    /// it is changed, and assigning 1 to a fresh object raises no notification.
    /// </summary>
    [DebuggerBrowsable(DebuggerBrowsableState.Never)] ushort IVAID1 = 1;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)] int OrdenNo1 = 0;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)] short PadreID1 = 0;

    /// <summary>
    /// Dibujo1 starts as null. Object.Equals(null, null) is true, so assigning null first raises
    /// nothing.
    /// </summary>
    [DebuggerBrowsable(DebuggerBrowsableState.Never)] Byte[] Dibujo1;

    [DebuggerBrowsable(DebuggerBrowsableState.Never)] string DibujoMD5_1;

    [DebuggerBrowsable(DebuggerBrowsableState.Never)] string NombreCN1;

    [DebuggerBrowsable(DebuggerBrowsableState.Never)] string NombreES1;

    [DebuggerBrowsable(DebuggerBrowsableState.Never)] string Observacion1;

  }
}
