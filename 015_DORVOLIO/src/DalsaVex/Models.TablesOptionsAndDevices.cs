/*
 * Maps five database tables to FreeSql entity classes that raise change notifications and
 * serialize with Newtonsoft.Json. Each class derives from DataTableBase and keeps every column in
 * a private backing field. Each property setter returns early when the new value equals the stored
 * one, so OnPropertyChanged runs only when the value differs by that comparison. Opt-in
 * serialization writes only members marked JsonProperty, so the backing fields never appear in
 * JSON. DisableSyncStructure stops FreeSql from creating or altering the tables from these
 * classes, so the column attributes must be kept in line with the existing schema by hand.
 */
using System;
using System.CodeDom.Compiler;
using System.ComponentModel.DataAnnotations;
using Newtonsoft.Json;
using FreeSql.DataAnnotations;

namespace DalsaVex
{
    [Newtonsoft.Json.JsonObject(Newtonsoft.Json.MemberSerialization.OptIn)]
	[Table(DisableSyncStructure = true)]
	public class mesa : DORVOLIO.Models.Dto.DataTableBase
	{
		/// <summary>
		/// MesaNo is the primary key. A new instance carries key 0 until a caller assigns one, so
		/// the key must be set before the object is used to target a row.
		/// </summary>
		[JsonProperty]
        [Column(IsPrimary = true)]
		public int MesaNo
		{
			get => _MesaNo;
			set { if (_MesaNo == value) return; _MesaNo = value; OnPropertyChanged(DORVOLIO.Models.cd.MesaNo); }
		}
		
		private int _MesaNo = 0;

		/// <summary>
		/// The tinyint(1) column is held as a signed byte rather than a bool, so the property
		/// accepts any value from -128 to 127. Code reading it should compare against numbers, not
		/// true or false.
		/// </summary>
		[JsonProperty]
        [Column(DbType = "tinyint(1)")]
		public sbyte Bloqueado
		{
			get => _Bloqueado;
			set { if (_Bloqueado == value) return; _Bloqueado = value; OnPropertyChanged(DORVOLIO.Models.cd.Bloqueado); }
		}
		
		private sbyte _Bloqueado = 0;

		[JsonProperty]
        [Column(DbType = "tinyint(4)")]
		public sbyte Estado
		{
			get => _Estado;
			set { if (_Estado == value) return; _Estado = value; OnPropertyChanged(DORVOLIO.Models.cd.Estado); }
		}
		
		private sbyte _Estado = 0;

		/// <summary>
		/// Ordinal comparison is case-sensitive, so changing "Mesa" to "mesa" counts as a change
		/// and raises the notification. The 40-character limit exists only in the column mapping;
		/// the setter stores longer strings without checking.
		/// </summary>
		[JsonProperty]
        [Column(StringLength = 40, IsNullable = false)]
		public string NombreCN
		{
			get => _NombreCN;
			set { if (string.Equals(_NombreCN, value, StringComparison.Ordinal)) return; _NombreCN = value; OnPropertyChanged(DORVOLIO.Models.cd.NombreCN); }
		}
		
		private string _NombreCN;

		[JsonProperty]
        [Column(StringLength = 20, IsNullable = false)]
		public string NombreES
		{
			get => _NombreES;
			set { if (string.Equals(_NombreES, value, StringComparison.Ordinal)) return; _NombreES = value; OnPropertyChanged(DORVOLIO.Models.cd.NombreES); }
		}
		
		private string _NombreES;

		[JsonProperty]
        [Column(IsNullable = false)]
		public string Observacion
		{
			get => _Observacion;
			set { if (string.Equals(_Observacion, value, StringComparison.Ordinal)) return; _Observacion = value; OnPropertyChanged(DORVOLIO.Models.cd.Observacion); }
		}
		
		private string _Observacion;

		/// <summary>
		/// SalonID has no Column attribute, so FreeSql maps it by its property name and C# type
		/// alone.
		/// </summary>
		[JsonProperty]
		public int SalonID
		{
			get => _SalonID;
			set { if (_SalonID == value) return; _SalonID = value; OnPropertyChanged(DORVOLIO.Models.cd.SalonID); }
		}
		
		private int _SalonID = 0;

	}

    [Newtonsoft.Json.JsonObject(Newtonsoft.Json.MemberSerialization.OptIn)]
	[Table(DisableSyncStructure = true)]
	public class opcion : DORVOLIO.Models.Dto.DataTableBase
	{
		/// <summary>
		/// The string ID of up to 80 characters is the key. The remaining columns give the same row
		/// one slot for each value type.
		/// </summary>
		[JsonProperty]
        [Column(StringLength = 80, IsPrimary = true, IsNullable = false)]
		public string ID
		{
			get => _ID;
			set { if (string.Equals(_ID, value, StringComparison.Ordinal)) return; _ID = value; OnPropertyChanged(DORVOLIO.Models.cd.ID); }
		}
		
		private string _ID;

		/// <summary>
		/// For arrays, object.Equals compares references. Assigning a new array with identical
		/// bytes still notifies. Editing bytes inside the array already stored does not notify,
		/// because the setter never runs.
		/// </summary>
		[JsonProperty]
        [Column(DbType = "longblob")]
		public byte[] BlobValor
		{
			get => _BlobValor;
			set { if (object.Equals(_BlobValor, value)) return; _BlobValor = value; OnPropertyChanged(DORVOLIO.Models.cd.BlobValor); }
		}
		
		private byte[] _BlobValor;

		/// <summary>
		/// Decimal equality ignores scale, so replacing 1.5m with 1.50m is treated as no change.
		/// Going from null to 0m is a change, because a null nullable differs from any value.
		/// </summary>
		[JsonProperty]
        [Column(DbType = "decimal(16,4)")]
		public decimal? DecimalValor
		{
			get => _DecimalValor;
			set { if (_DecimalValor == value) return; _DecimalValor = value; OnPropertyChanged(DORVOLIO.Models.cd.DecimalValor); }
		}
		
		private decimal? _DecimalValor;

		[JsonProperty]
        [Column(DbType = "blob")]
		public byte[] EnDeCodeValor
		{
			get => _EnDeCodeValor;
			set { if (object.Equals(_EnDeCodeValor, value)) return; _EnDeCodeValor = value; OnPropertyChanged(DORVOLIO.Models.cd.EnDeCodeValor); }
		}
		
		private byte[] _EnDeCodeValor;

		/// <summary>
		/// IntegerValor has no DbType, so FreeSql picks the column type from long?.
		/// </summary>
		[JsonProperty]
		public long? IntegerValor
		{
			get => _IntegerValor;
			set { if (_IntegerValor == value) return; _IntegerValor = value; OnPropertyChanged(DORVOLIO.Models.cd.IntegerValor); }
		}
		
		private long? _IntegerValor;

		[JsonProperty]
        [Column(DbType = "tinyint(1)")]
		public sbyte Publico
		{
			get => _Publico;
			set { if (_Publico == value) return; _Publico = value; OnPropertyChanged(DORVOLIO.Models.cd.Publico); }
		}
		
		private sbyte _Publico = 0;

		/// <summary>
		/// A negative StringLength asks FreeSql for an unbounded text column, unlike VarCharValor,
		/// which is capped at 100 characters.
		/// </summary>
		[JsonProperty]
        [Column(StringLength = -2)]
		public string TextValor
		{
			get => _TextValor;
			set { if (string.Equals(_TextValor, value, StringComparison.Ordinal)) return; _TextValor = value; OnPropertyChanged(DORVOLIO.Models.cd.TextValor); }
		}
		
		private string _TextValor;

		[JsonProperty]
        [Column(StringLength = 100)]
		public string VarCharValor
		{
			get => _VarCharValor;
			set { if (string.Equals(_VarCharValor, value, StringComparison.Ordinal)) return; _VarCharValor = value; OnPropertyChanged(DORVOLIO.Models.cd.VarCharValor); }
		}
		
		private string _VarCharValor;

	}

    [Newtonsoft.Json.JsonObject(Newtonsoft.Json.MemberSerialization.OptIn)]
	[Table(DisableSyncStructure = true)]
	public class ordenadorejecutando : DORVOLIO.Models.Dto.DataTableBase
	{
		/// <summary>
		/// The unsigned 64-bit key starts at 0 until assigned, which is the only row key this class
		/// has.
		/// </summary>
		[JsonProperty]
        [Column(IsPrimary = true)]
		public ulong MysqlID
		{
			get => _MysqlID;
			set { if (_MysqlID == value) return; _MysqlID = value; OnPropertyChanged(DORVOLIO.Models.cd.MysqlID); }
		}
		
		private ulong _MysqlID = 0;

		[JsonProperty]
        [Column(StringLength = 18, IsNullable = false)]
		public string EmpleadoNombre
		{
			get => _EmpleadoNombre;
			set { if (string.Equals(_EmpleadoNombre, value, StringComparison.Ordinal)) return; _EmpleadoNombre = value; OnPropertyChanged(DORVOLIO.Models.cd.EmpleadoNombre); }
		}
		
		private string _EmpleadoNombre;

		/// <summary>
		/// DateTime equality compares ticks only. Assigning the same instant with a different
		/// DateTimeKind does not notify, and the Kind the field already holds is kept.
		/// </summary>
		[JsonProperty]
        [Column(DbType = "datetime")]
		public DateTime? LastTiempo
		{
			get => _LastTiempo;
			set { if (_LastTiempo == value) return; _LastTiempo = value; OnPropertyChanged(DORVOLIO.Models.cd.LastTiempo); }
		}
		
		private DateTime? _LastTiempo;

		[JsonProperty]
        [Column(DbType = "datetime")]
		public DateTime? LoginTiempo
		{
			get => _LoginTiempo;
			set { if (_LoginTiempo == value) return; _LoginTiempo = value; OnPropertyChanged(DORVOLIO.Models.cd.LoginTiempo); }
		}
		
		private DateTime? _LoginTiempo;

		/// <summary>
		/// StringLength -1 maps this column to an unbounded text type, as with opcion.TextValor.
		/// IsNullable=false makes the column non-null in the mapping.
		/// </summary>
		[JsonProperty]
        [Column(StringLength = -1, IsNullable = false)]
		public string Observacion
		{
			get => _Observacion;
			set { if (string.Equals(_Observacion, value, StringComparison.Ordinal)) return; _Observacion = value; OnPropertyChanged(DORVOLIO.Models.cd.Observacion); }
		}
		
		private string _Observacion;

		[JsonProperty]
        [Column(StringLength = 16, IsNullable = false)]
		public string OrdenadorNombre
		{
			get => _OrdenadorNombre;
			set { if (string.Equals(_OrdenadorNombre, value, StringComparison.Ordinal)) return; _OrdenadorNombre = value; OnPropertyChanged(DORVOLIO.Models.cd.OrdenadorNombre); }
		}
		
		private string _OrdenadorNombre;

		/// <summary>
		/// On insert, FreeSql writes the SQL expression from InsertValueSql into this column in
		/// place of the property's value. The enum value set here therefore affects updates and
		/// JSON, but not the inserted row.
		/// </summary>
		[JsonProperty]
        [Column(InsertValueSql = "'DalsaVext'")]
		public ordenadorejecutandoPROGRAMAID ProgramaID
		{
			get => _ProgramaID;
			// Enum values compare by their underlying number, so the setter notifies only when a
			// different member is assigned.
			set { if (_ProgramaID == value) return; _ProgramaID = value; OnPropertyChanged(DORVOLIO.Models.cd.ProgramaID); }
		}
		
		private ordenadorejecutandoPROGRAMAID _ProgramaID;

	}

    [Newtonsoft.Json.JsonObject(Newtonsoft.Json.MemberSerialization.OptIn)]
	[Table(DisableSyncStructure = true)]
	public class orderdevice : DORVOLIO.Models.Dto.DataTableBase
	{
		/// <summary>
		/// OrderID is a key of at most three characters, stored and compared ordinally.
		/// </summary>
		[JsonProperty]
        [Column(StringLength = 3, IsPrimary = true, IsNullable = false)]
		public string OrderID
		{
			get => _OrderID;
			set { if (string.Equals(_OrderID, value, StringComparison.Ordinal)) return; _OrderID = value; OnPropertyChanged(DORVOLIO.Models.cd.OrderID); }
		}
		
		private string _OrderID;

		/// <summary>
		/// EmpleadoID is nullable, so null and 0 are distinct states, and moving between them
		/// raises a notification.
		/// </summary>
		[JsonProperty]
		public short? EmpleadoID
		{
			get => _EmpleadoID;
			set { if (_EmpleadoID == value) return; _EmpleadoID = value; OnPropertyChanged(DORVOLIO.Models.cd.EmpleadoID); }
		}
		
		private short? _EmpleadoID;

		[JsonProperty]
        [Column(StringLength = 80)]
		public string LastContent
		{
			get => _LastContent;
			set { if (string.Equals(_LastContent, value, StringComparison.Ordinal)) return; _LastContent = value; OnPropertyChanged(DORVOLIO.Models.cd.LastContent); }
		}
		
		private string _LastContent;

		/// <summary>
		/// Like the other datetime columns, LastTime keeps DateTime's tick-only equality, so a
		/// change of Kind alone does not notify.
		/// </summary>
		[JsonProperty]
        [Column(DbType = "datetime")]
		public DateTime? LastTime
		{
			get => _LastTime;
			set { if (_LastTime == value) return; _LastTime = value; OnPropertyChanged(DORVOLIO.Models.cd.LastTime); }
		}
		
		private DateTime? _LastTime;

		[JsonProperty]
        [Column(StringLength = 20)]
		public string OrderNumber
		{
			get => _OrderNumber;
			set { if (string.Equals(_OrderNumber, value, StringComparison.Ordinal)) return; _OrderNumber = value; OnPropertyChanged(DORVOLIO.Models.cd.OrderNumber); }
		}
		
		private string _OrderNumber;

		/// <summary>
		/// StationID is non-nullable and starts at 0, so an unassigned station and station 0 cannot
		/// be told apart.
		/// </summary>
		[JsonProperty]
		public short StationID
		{
			get => _StationID;
			set { if (_StationID == value) return; _StationID = value; OnPropertyChanged(DORVOLIO.Models.cd.StationID); }
		}
		
		private short _StationID = 0;

	}

    [Newtonsoft.Json.JsonObject(Newtonsoft.Json.MemberSerialization.OptIn)]
	[Table(DisableSyncStructure = true)]
	public class pdacocina : DORVOLIO.Models.Dto.DataTableBase
	{
		/// <summary>
		/// Cantidad is a 16-bit count, so values beyond 32767 do not fit the property type.
		/// </summary>
		[JsonProperty]
		public short Cantidad
		{
			get => _Cantidad;
			set { if (_Cantidad == value) return; _Cantidad = value; OnPropertyChanged(DORVOLIO.Models.cd.Cantidad); }
		}
		
		private short _Cantidad = 0;

		[JsonProperty]
		public short ClaseID
		{
			get => _ClaseID;
			set { if (_ClaseID == value) return; _ClaseID = value; OnPropertyChanged(DORVOLIO.Models.cd.ClaseID); }
		}
		
		/// <summary>
		/// ClaseID starts at 1, unlike every other numeric field in these classes, which start at
		/// 0. A new row that never sets it is still written with class 1.
		/// </summary>
		private short _ClaseID = 1;

		[JsonProperty]
        [Column(IsNullable = false)]
		public string Comentario
		{
			get => _Comentario;
			set { if (string.Equals(_Comentario, value, StringComparison.Ordinal)) return; _Comentario = value; OnPropertyChanged(DORVOLIO.Models.cd.Comentario); }
		}
		
		private string _Comentario;

		/// <summary>
		/// This ID has no IsPrimary flag, and neither does any other property of pdacocina. The
		/// class therefore declares no key to FreeSql.
		/// </summary>
		[JsonProperty]
        [Column(StringLength = 40, IsNullable = false)]
		public string ID
		{
			get => _ID;
			set { if (string.Equals(_ID, value, StringComparison.Ordinal)) return; _ID = value; OnPropertyChanged(DORVOLIO.Models.cd.ID); }
		}
		
		private string _ID;

		[JsonProperty]
        [Column(StringLength = 8, IsNullable = false)]
		public string MenuID
		{
			get => _MenuID;
			set { if (string.Equals(_MenuID, value, StringComparison.Ordinal)) return; _MenuID = value; OnPropertyChanged(DORVOLIO.Models.cd.MenuID); }
		}
		
		private string _MenuID;

		/// <summary>
		/// MesaNo here is a plain int column, with the same name as mesa's key. Nothing in this
		/// class ties the two together.
		/// </summary>
		[JsonProperty]
		public int MesaNo
		{
			get => _MesaNo;
			set { if (_MesaNo == value) return; _MesaNo = value; OnPropertyChanged(DORVOLIO.Models.cd.MesaNo); }
		}
		
		private int _MesaNo = 0;

		/// <summary>
		/// These name columns allow 80 characters, twice the 40 that mesa.NombreCN allows, so
		/// values copied from here into mesa can exceed that limit.
		/// </summary>
		[JsonProperty]
        [Column(StringLength = 80, IsNullable = false)]
		public string NombreCN
		{
			get => _NombreCN;
			set { if (string.Equals(_NombreCN, value, StringComparison.Ordinal)) return; _NombreCN = value; OnPropertyChanged(DORVOLIO.Models.cd.NombreCN); }
		}
		
		private string _NombreCN;

		[JsonProperty]
        [Column(StringLength = 80, IsNullable = false)]
		public string NombreES
		{
			get => _NombreES;
			set { if (string.Equals(_NombreES, value, StringComparison.Ordinal)) return; _NombreES = value; OnPropertyChanged(DORVOLIO.Models.cd.NombreES); }
		}
		
		private string _NombreES;

		/// <summary>
		/// OrdenNo is unsigned and starts at 0, so it can never hold a negative number.
		/// </summary>
		[JsonProperty]
		public uint OrdenNo
		{
			get => _OrdenNo;
			set { if (_OrdenNo == value) return; _OrdenNo = value; OnPropertyChanged(DORVOLIO.Models.cd.OrdenNo); }
		}
		
		private uint _OrdenNo = 0;

	}
}
