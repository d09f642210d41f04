/*
 * Three row classes map onto existing database tables through FreeSql attributes and serialize
 * through Json.NET. Every property reads a private backing field. Its setter returns early when
 * the new value equals the stored one; otherwise it stores the value and calls OnPropertyChanged
 * from DataTableBase, so notifications fire only on real changes. Because the classes opt in to
 * serialization, only JsonProperty members reach the JSON and the backing fields stay out. Column
 * attributes fix the database types, lengths and nullability that the values must fit.
 */
using System;
using System.Diagnostics;
using Newtonsoft.Json;
using DORVOLIO.Models;

namespace DalsaVex
{
	/// <summary>
	/// DisableSyncStructure stops FreeSql from creating or altering this table from the class, so
	/// these column attributes must be kept in line with the existing schema by hand. Changing a
	/// type here does not change the database. MemberSerialization.OptIn means a property without
	/// JsonProperty would be skipped by Json.NET.
	/// </summary>
	[Newtonsoft.Json.JsonObject(MemberSerialization.OptIn), FreeSql.DataAnnotations.Table(DisableSyncStructure = true)]
	public class extraplato : DORVOLIO.Models.Dto.DataTableBase
	{
		#region Model
		/// <summary>
		/// Backing fields are hidden from the debugger, so watch windows show only the properties.
		/// Numeric fields start at zero, and string fields start as null until set or loaded.
		/// </summary>
		[System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]private int _cantidad = 0;
		[System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]private string _codigo;
		[System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]private string _comentario;
		/// <summary>
		/// Stored as float(5,2), so the column keeps two decimals and at most three integer digits.
		/// A value read back can differ slightly from the float that was set.
		/// </summary>
		[System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]private float _descuento = 0;
		[System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]private uint _extraNo = 0;
		[System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]private float _iva = 0;
		[System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]private string _menuId;
		[System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]private string _nombreCn;
		[System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]private string _nombreEs;
		[System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]private uint _ordenNo = 0;
		[System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]private short _platoOrden = 0;
		/// <summary>
		/// The explicit 0.0000M starts the field at four decimal places, matching the decimal(13,4)
		/// column scale.
		/// </summary>
		[System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]private decimal _precio = 0.0000M;
		[System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]private sbyte _serRegalo = 0;

		/// <summary>
		/// Each setter follows this shape: compare, return early on equal, assign, then notify.
		/// Assigning the current value again therefore raises no change notification.
		/// </summary>
		[JsonProperty] public int Cantidad { [DebuggerStepThrough] get { return _cantidad; } [DebuggerStepThrough] set { if (value == _cantidad) return; _cantidad = value; OnPropertyChanged(cd.Cantidad); } }
		/// <summary>
		/// Ordinal comparison makes a change that only alters letter case count as a change.
		/// Assigning null over null returns early. The column allows 8 characters and is mapped NOT
		/// NULL.
		/// </summary>
		[JsonProperty][FreeSql.DataAnnotations.Column(StringLength = 8, IsNullable = false)] public string Codigo { [DebuggerStepThrough] get { return _codigo; } [DebuggerStepThrough] set { if (string.Equals(value, _codigo, StringComparison.Ordinal)) return; _codigo = value; OnPropertyChanged(cd.Codigo); } }
		[JsonProperty][FreeSql.DataAnnotations.Column(IsNullable = false)] public string Comentario { [DebuggerStepThrough] get { return _comentario; } [DebuggerStepThrough] set { if (string.Equals(value, _comentario, StringComparison.Ordinal)) return; _comentario = value; OnPropertyChanged(cd.Comentario); } }
		/// <summary>
		/// Float equality means assigning NaN always passes the check, because NaN never equals
		/// itself, so it notifies every time.
		/// </summary>
		[JsonProperty][FreeSql.DataAnnotations.Column(DbType = "float(5,2)")] public float Descuento { [DebuggerStepThrough] get { return _descuento; } [DebuggerStepThrough] set { if (value == _descuento) return; _descuento = value; OnPropertyChanged(cd.Descuento); } }
		[JsonProperty] public uint ExtraNo { [DebuggerStepThrough] get { return _extraNo; } [DebuggerStepThrough] set { if (value == _extraNo) return; _extraNo = value; OnPropertyChanged(cd.ExtraNo); } }
		[JsonProperty][FreeSql.DataAnnotations.Column(DbType = "float(5,2)")] public float IVA { [DebuggerStepThrough] get { return _iva; } [DebuggerStepThrough] set { if (value == _iva) return; _iva = value; OnPropertyChanged(cd.IVA); } }
		/// <summary>
		/// Same ordinal-compare setter as Codigo. The column length of 8 matches Codigo.
		/// </summary>
		[JsonProperty][FreeSql.DataAnnotations.Column(StringLength = 8, IsNullable = false)] public string MenuID { [DebuggerStepThrough] get { return _menuId; } [DebuggerStepThrough] set { if (string.Equals(value, _menuId, StringComparison.Ordinal)) return; _menuId = value; OnPropertyChanged(cd.MenuID); } }
		/// <summary>
		/// The two name columns allow 80 characters each and are mapped NOT NULL.
		/// </summary>
		[JsonProperty][FreeSql.DataAnnotations.Column(StringLength = 80, IsNullable = false)] public string NombreCN { [DebuggerStepThrough] get { return _nombreCn; } [DebuggerStepThrough] set { if (string.Equals(value, _nombreCn, StringComparison.Ordinal)) return; _nombreCn = value; OnPropertyChanged(cd.NombreCN); } }
		[JsonProperty][FreeSql.DataAnnotations.Column(StringLength = 80, IsNullable = false)] public string NombreES { [DebuggerStepThrough] get { return _nombreEs; } [DebuggerStepThrough] set { if (string.Equals(value, _nombreEs, StringComparison.Ordinal)) return; _nombreEs = value; OnPropertyChanged(cd.NombreES); } }
		[JsonProperty] public uint OrdenNo { [DebuggerStepThrough] get { return _ordenNo; } [DebuggerStepThrough] set { if (value == _ordenNo) return; _ordenNo = value; OnPropertyChanged(cd.OrdenNo); } }
		[JsonProperty] public short PlatoOrden { [DebuggerStepThrough] get { return _platoOrden; } [DebuggerStepThrough] set { if (value == _platoOrden) return; _platoOrden = value; OnPropertyChanged(cd.PlatoOrden); } }
		/// <summary>
		/// Decimal equality ignores scale, so setting 5.00M while 5.0000M is stored returns early
		/// and keeps the old scale. The column holds up to nine integer digits and four decimals.
		/// </summary>
		[JsonProperty][FreeSql.DataAnnotations.Column(DbType = "decimal(13,4)")] public decimal Precio { [DebuggerStepThrough] get { return _precio; } [DebuggerStepThrough] set { if (value == _precio) return; _precio = value; OnPropertyChanged(cd.Precio); } }
		/// <summary>
		/// Mapped to tinyint(1). The display width does not narrow the stored range, so any sbyte
		/// value from -128 to 127 fits.
		/// </summary>
		[JsonProperty][FreeSql.DataAnnotations.Column(DbType = "tinyint(1)")] public sbyte SerRegalo { [DebuggerStepThrough] get { return _serRegalo; } [DebuggerStepThrough] set { if (value == _serRegalo) return; _serRegalo = value; OnPropertyChanged(cd.SerRegalo); } }
		#endregion

	}
	/// <summary>
	/// Same mapping rules as the class above: no schema sync, and only JsonProperty members are
	/// serialized.
	/// </summary>
	[Newtonsoft.Json.JsonObject(MemberSerialization.OptIn), FreeSql.DataAnnotations.Table(DisableSyncStructure = true)]
	public class factura : DORVOLIO.Models.Dto.DataTableBase
	{
		#region Model
		/// <summary>
		/// Primary key backing field. Until it is set, a new instance carries key 0.
		/// </summary>
		[System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]private uint _facturaNo = 0;
		[System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]private sbyte _anulado = 0;
		[System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]private decimal _cheque = 0.0000M;
		[System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]private uint _clienteId = 0;
		/// <summary>
		/// DateTime fields left unset hold DateTime.MinValue.
		/// </summary>
		[System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]private System.DateTime _cobrarTiempo;
		[System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]private sbyte _cobrarTipo = 0;
		[System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]private short _comensales = 0;
		[System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]private float _descuento = 0;
		/// <summary>
		/// All money-like decimals here start at four decimal places, matching their decimal(15,4)
		/// columns.
		/// </summary>
		[System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]private decimal _descuentoDirecto = 0.0000M;
		[System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]private decimal _efectivo = 0.0000M;
		[System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]private short _empleadoId = 0;
		[System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]private System.DateTime _fecha;
		[System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]private System.DateTime _fechaEntrada;
		[System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]private string _hash;
		[System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]private System.DateTime _imprimirTiempo;
		[System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]private uint _liquidacionNo = 0;
		[System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]private int _mesaNo = 0;
		[System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]private string _modificador;
		[System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]private string _observacion;
		[System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]private string _ordenadorNombre;
		[System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]private decimal _otro = 0.0000M;
		/// <summary>
		/// Unlike the other numeric fields, this one starts at -1 rather than 0, so a fresh
		/// instance carries -1 until it is assigned or loaded.
		/// </summary>
		[System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]private sbyte _precioIncluidoIva = -1;
		[System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]private ushort _precioUsado = 0;
		[System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]private int _salonId = 0;
		[System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]private float _suplemento = 0;
		[System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]private decimal _tarjeta = 0.0000M;
		[System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]private uint _ticketNo = 0;
		[System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]private decimal _total = 0.0000M;

		/// <summary>
		/// IsPrimary makes FreeSql use this value to identify the row on updates and deletes.
		/// Editing FacturaNo on a loaded object therefore targets a different row.
		/// </summary>
		[JsonProperty][FreeSql.DataAnnotations.Column(IsPrimary = true)] public uint FacturaNo { [DebuggerStepThrough] get { return _facturaNo; } [DebuggerStepThrough] set { if (value == _facturaNo) return; _facturaNo = value; OnPropertyChanged(cd.FacturaNo); } }
		[JsonProperty][FreeSql.DataAnnotations.Column(DbType = "tinyint(1)")] public sbyte Anulado { [DebuggerStepThrough] get { return _anulado; } [DebuggerStepThrough] set { if (value == _anulado) return; _anulado = value; OnPropertyChanged(cd.Anulado); } }
		/// <summary>
		/// decimal(15,4) allows up to eleven integer digits and four decimals, for example
		/// 99999999999.9999. Larger values do not fit the column.
		/// </summary>
		[JsonProperty][FreeSql.DataAnnotations.Column(DbType = "decimal(15,4)")] public decimal Cheque { [DebuggerStepThrough] get { return _cheque; } [DebuggerStepThrough] set { if (value == _cheque) return; _cheque = value; OnPropertyChanged(cd.Cheque); } }
		[JsonProperty] public uint ClienteID { [DebuggerStepThrough] get { return _clienteId; } [DebuggerStepThrough] set { if (value == _clienteId) return; _clienteId = value; OnPropertyChanged(cd.ClienteID); } }
		/// <summary>
		/// InsertValueSql makes FreeSql write this SQL text on insert instead of the property
		/// value, so a time set before inserting is not stored. Later updates do write the
		/// property. DateTime equality compares ticks only, so a value that differs only in Kind
		/// returns early.
		/// </summary>
		[JsonProperty][FreeSql.DataAnnotations.Column(DbType = "datetime", InsertValueSql = "0000-00-00 00:00:00")] public System.DateTime CobrarTiempo { [DebuggerStepThrough] get { return _cobrarTiempo; } [DebuggerStepThrough] set { if (value == _cobrarTiempo) return; _cobrarTiempo = value; OnPropertyChanged(cd.CobrarTiempo); } }
		[JsonProperty][FreeSql.DataAnnotations.Column(DbType = "tinyint(4)")] public sbyte CobrarTipo { [DebuggerStepThrough] get { return _cobrarTipo; } [DebuggerStepThrough] set { if (value == _cobrarTipo) return; _cobrarTipo = value; OnPropertyChanged(cd.CobrarTipo); } }
		[JsonProperty] public short Comensales { [DebuggerStepThrough] get { return _comensales; } [DebuggerStepThrough] set { if (value == _comensales) return; _comensales = value; OnPropertyChanged(cd.Comensales); } }
		/// <summary>
		/// Same float(5,2) limits and NaN behaviour as the discount on the first class.
		/// </summary>
		[JsonProperty][FreeSql.DataAnnotations.Column(DbType = "float(5,2)")] public float Descuento { [DebuggerStepThrough] get { return _descuento; } [DebuggerStepThrough] set { if (value == _descuento) return; _descuento = value; OnPropertyChanged(cd.Descuento); } }
		[JsonProperty][FreeSql.DataAnnotations.Column(DbType = "decimal(15,4)")] public decimal DescuentoDirecto { [DebuggerStepThrough] get { return _descuentoDirecto; } [DebuggerStepThrough] set { if (value == _descuentoDirecto) return; _descuentoDirecto = value; OnPropertyChanged(cd.DescuentoDirecto); } }
		[JsonProperty][FreeSql.DataAnnotations.Column(DbType = "decimal(15,4)")] public decimal Efectivo { [DebuggerStepThrough] get { return _efectivo; } [DebuggerStepThrough] set { if (value == _efectivo) return; _efectivo = value; OnPropertyChanged(cd.Efectivo); } }
		[JsonProperty] public short EmpleadoID { [DebuggerStepThrough] get { return _empleadoId; } [DebuggerStepThrough] set { if (value == _empleadoId) return; _empleadoId = value; OnPropertyChanged(cd.EmpleadoID); } }
		/// <summary>
		/// The date column drops the time of day. A value of 14:30 on some day reads back as
		/// midnight of that day. On insert the InsertValueSql text is used instead of the property.
		/// </summary>
		[JsonProperty][FreeSql.DataAnnotations.Column(DbType = "date", InsertValueSql = "0000-00-00")] public System.DateTime Fecha { [DebuggerStepThrough] get { return _fecha; } [DebuggerStepThrough] set { if (value == _fecha) return; _fecha = value; OnPropertyChanged(cd.Fecha); } }
		[JsonProperty][FreeSql.DataAnnotations.Column(DbType = "datetime", InsertValueSql = "0000-00-00 00:00:00")] public System.DateTime FechaEntrada { [DebuggerStepThrough] get { return _fechaEntrada; } [DebuggerStepThrough] set { if (value == _fechaEntrada) return; _fechaEntrada = value; OnPropertyChanged(cd.FechaEntrada); } }
		/// <summary>
		/// Mapped NOT NULL with no length set, so the provider's default string length applies.
		/// </summary>
		[JsonProperty][FreeSql.DataAnnotations.Column(IsNullable = false)] public string Hash { [DebuggerStepThrough] get { return _hash; } [DebuggerStepThrough] set { if (string.Equals(value, _hash, StringComparison.Ordinal)) return; _hash = value; OnPropertyChanged(cd.Hash); } }
		/// <summary>
		/// Inserted from the SQL text like the other InsertValueSql columns. Only an update stores
		/// the value set in code.
		/// </summary>
		[JsonProperty][FreeSql.DataAnnotations.Column(DbType = "datetime", InsertValueSql = "0000-00-00 00:00:00")] public System.DateTime ImprimirTiempo { [DebuggerStepThrough] get { return _imprimirTiempo; } [DebuggerStepThrough] set { if (value == _imprimirTiempo) return; _imprimirTiempo = value; OnPropertyChanged(cd.ImprimirTiempo); } }
		[JsonProperty] public uint LiquidacionNo { [DebuggerStepThrough] get { return _liquidacionNo; } [DebuggerStepThrough] set { if (value == _liquidacionNo) return; _liquidacionNo = value; OnPropertyChanged(cd.LiquidacionNo); } }
		[JsonProperty] public int MesaNo { [DebuggerStepThrough] get { return _mesaNo; } [DebuggerStepThrough] set { if (value == _mesaNo) return; _mesaNo = value; OnPropertyChanged(cd.MesaNo); } }
		/// <summary>
		/// Modificador is limited to 40 characters and OrdenadorNombre to 16, both NOT NULL.
		/// </summary>
		[JsonProperty][FreeSql.DataAnnotations.Column(StringLength = 40, IsNullable = false)] public string Modificador { [DebuggerStepThrough] get { return _modificador; } [DebuggerStepThrough] set { if (string.Equals(value, _modificador, StringComparison.Ordinal)) return; _modificador = value; OnPropertyChanged(cd.Modificador); } }
		/// <summary>
		/// A StringLength of -1 maps to the provider's unbounded text type. This is the one string
		/// column here not marked NOT NULL.
		/// </summary>
		[JsonProperty][FreeSql.DataAnnotations.Column(StringLength = -1)] public string Observacion { [DebuggerStepThrough] get { return _observacion; } [DebuggerStepThrough] set { if (string.Equals(value, _observacion, StringComparison.Ordinal)) return; _observacion = value; OnPropertyChanged(cd.Observacion); } }
		[JsonProperty][FreeSql.DataAnnotations.Column(StringLength = 16, IsNullable = false)] public string OrdenadorNombre { [DebuggerStepThrough] get { return _ordenadorNombre; } [DebuggerStepThrough] set { if (string.Equals(value, _ordenadorNombre, StringComparison.Ordinal)) return; _ordenadorNombre = value; OnPropertyChanged(cd.OrdenadorNombre); } }
		[JsonProperty][FreeSql.DataAnnotations.Column(DbType = "decimal(15,4)")] public decimal Otro { [DebuggerStepThrough] get { return _otro; } [DebuggerStepThrough] set { if (value == _otro) return; _otro = value; OnPropertyChanged(cd.Otro); } }
		/// <summary>
		/// Stored as tinyint(1). Assigning -1 to an instance that still holds its initial -1
		/// returns early without notifying.
		/// </summary>
		[JsonProperty][FreeSql.DataAnnotations.Column(DbType = "tinyint(1)")] public sbyte PrecioIncluidoIVA { [DebuggerStepThrough] get { return _precioIncluidoIva; } [DebuggerStepThrough] set { if (value == _precioIncluidoIva) return; _precioIncluidoIva = value; OnPropertyChanged(cd.PrecioIncluidoIVA); } }
		/// <summary>
		/// An unsigned 16-bit value, 0 to 65535, mapped by FreeSql's default type for ushort.
		/// </summary>
		[JsonProperty] public ushort PrecioUsado { [DebuggerStepThrough] get { return _precioUsado; } [DebuggerStepThrough] set { if (value == _precioUsado) return; _precioUsado = value; OnPropertyChanged(cd.PrecioUsado); } }
		[JsonProperty] public int SalonID { [DebuggerStepThrough] get { return _salonId; } [DebuggerStepThrough] set { if (value == _salonId) return; _salonId = value; OnPropertyChanged(cd.SalonID); } }
		/// <summary>
		/// Same float(5,2) column as Descuento: two decimals and at most three integer digits.
		/// </summary>
		[JsonProperty][FreeSql.DataAnnotations.Column(DbType = "float(5,2)")] public float Suplemento { [DebuggerStepThrough] get { return _suplemento; } [DebuggerStepThrough] set { if (value == _suplemento) return; _suplemento = value; OnPropertyChanged(cd.Suplemento); } }
		[JsonProperty][FreeSql.DataAnnotations.Column(DbType = "decimal(15,4)")] public decimal Tarjeta { [DebuggerStepThrough] get { return _tarjeta; } [DebuggerStepThrough] set { if (value == _tarjeta) return; _tarjeta = value; OnPropertyChanged(cd.Tarjeta); } }
		[JsonProperty] public uint TicketNo { [DebuggerStepThrough] get { return _ticketNo; } [DebuggerStepThrough] set { if (value == _ticketNo) return; _ticketNo = value; OnPropertyChanged(cd.TicketNo); } }
		/// <summary>
		/// Same decimal(15,4) range and scale-insensitive equality as the other amount properties.
		/// </summary>
		[JsonProperty][FreeSql.DataAnnotations.Column(DbType = "decimal(15,4)")] public decimal Total { [DebuggerStepThrough] get { return _total; } [DebuggerStepThrough] set { if (value == _total) return; _total = value; OnPropertyChanged(cd.Total); } }
		#endregion

	}
	/// <summary>
	/// This row has two columns, keyed by date rather than by a number.
	/// </summary>
	[Newtonsoft.Json.JsonObject(MemberSerialization.OptIn), FreeSql.DataAnnotations.Table(DisableSyncStructure = true)]
	public class facturadiariolista : DORVOLIO.Models.Dto.DataTableBase
	{
		#region Model
		/// <summary>
		/// Starts at 0 like the other unsigned counters. It carries no column attribute, so FreeSql
		/// maps it by convention.
		/// </summary>
		[System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]private uint _facturaDiarioListaNo = 0;
		[System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)]private System.DateTime _fecha;

		/// <summary>
		/// Fecha is the primary key and is inserted from the property value, so a row inserted
		/// through this mapping is keyed by the date that Fecha held.
		/// </summary>
		[JsonProperty][FreeSql.DataAnnotations.Column(DbType = "date", IsPrimary = true)] public System.DateTime Fecha { [DebuggerStepThrough] get { return _fecha; } [DebuggerStepThrough] set { if (value == _fecha) return; _fecha = value; OnPropertyChanged(cd.Fecha); } }
		/// <summary>
		/// This is not the key. Two rows may share a value here, while Fecha alone must be unique.
		/// </summary>
		[JsonProperty] public uint FacturaDiarioListaNo { [DebuggerStepThrough] get { return _facturaDiarioListaNo; } [DebuggerStepThrough] set { if (value == _facturaDiarioListaNo) return; _facturaDiarioListaNo = value; OnPropertyChanged(cd.FacturaDiarioListaNo); } }
		#endregion

	}
}
