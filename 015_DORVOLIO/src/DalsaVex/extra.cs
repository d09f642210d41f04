/*
 * Maps one database row to an object that FreeSql reads and writes and Newtonsoft.Json serializes,
 * with each column kept in a private field behind a public property. Each setter stores a new
 * value only when it differs from the current one, then calls the inherited OnPropertyChanged with
 * the matching cd member, so assigning an equal value triggers nothing. Several columns override
 * the default type mapping through DbType, and three date columns take their insert value from SQL
 * text.
 */
using DORVOLIO.Models;
using DORVOLIO.Models.Dto;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;
using System;
using System.Diagnostics;
namespace DalsaVex
{
	/// <summary>
	/// OptIn means only members marked JsonProperty are serialized, so the private fields never
	/// appear in JSON. DisableSyncStructure stops FreeSql from creating or altering the table from
	/// this class.
	/// </summary>
	[JsonObject(MemberSerialization.OptIn)]
	[Table(DisableSyncStructure = true)]
	public class extra : DataTableBase
	{
		/// <summary>
		/// DebuggerBrowsable Never hides each backing field from debugger views, so only the
		/// properties show up there.
		/// </summary>
		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		private uint extraNo = 0u;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		private sbyte anulado = 0;

		/// <summary>
		/// new decimal(0, 0, 0, false, 4) is zero with scale 4, printed as 0.0000, which matches
		/// the four decimal places of the decimal(15,4) columns. Decimal equality ignores scale, so
		/// assigning 0m later still counts as no change.
		/// </summary>
		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		private decimal cheque = new decimal(0, 0, 0, false, 4);

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		private uint clienteID = 0u;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		private DateTime cobrarTiempo;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		private sbyte cobrarTipo = 0;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		private short comensales = 0;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		private float descuento = 0f;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		private decimal descuentoDirecto = new decimal(0, 0, 0, false, 4);

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		private decimal efectivo = new decimal(0, 0, 0, false, 4);

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		private short empleadoID = 0;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		private DateTime fecha;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		private DateTime fechaEntrada;

		/// <summary>
		/// Strings start as null. The setter's != compares string values, so assigning an equal
		/// string held in a different instance raises no notification.
		/// </summary>
		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		private string hash;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		private DateTime imprimirTiempo;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		private int mesaNo = 0;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		private string modificador;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		private string observacion;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		private string ordenadorNombre;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		private decimal otro = new decimal(0, 0, 0, false, 4);

		/// <summary>
		/// Starts at -1 rather than 0, the only field here whose default is not zero, null or
		/// DateTime's default.
		/// </summary>
		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		private sbyte precioIncluidoIVA = -1;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		private ushort precioUsado = 0;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		private int salonID = 0;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		private float suplemento = 0f;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		private decimal tarjeta = new decimal(0, 0, 0, false, 4);

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		private uint ticketNo = 0u;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		private decimal total = new decimal(0, 0, 0, false, 4);

		/// <summary>
		/// ExtraNo is the only column this class marks as primary key.
		/// </summary>
		[JsonProperty]
		[Column(IsPrimary = true)]
		public uint ExtraNo
		{
			get
			{
				return extraNo;
			}
			set
			{
				// This guard keeps OnPropertyChanged from firing when the value is unchanged.
				// Every setter in the class repeats the same compare-then-notify pattern.
				if (extraNo != value)
				{
					extraNo = value;
					OnPropertyChanged(cd.ExtraNo);
				}
			}
		}

		/// <summary>
		/// Signed tinyint holds -128 to 127, and sbyte covers that whole range, not just 0 and 1.
		/// </summary>
		[JsonProperty]
		[Column(DbType = "tinyint(1)")]
		public sbyte Anulado
		{
			get
			{
				return anulado;
			}
			set
			{
				if (anulado != value)
				{
					anulado = value;
					OnPropertyChanged(cd.Anulado);
				}
			}
		}

		/// <summary>
		/// decimal(15,4) allows 11 digits before the point and 4 after, for example
		/// 12345678901.2345. The setter does no range check against that size.
		/// </summary>
		[JsonProperty]
		[Column(DbType = "decimal(15,4)")]
		public decimal Cheque
		{
			get
			{
				return cheque;
			}
			set
			{
				if (cheque != value)
				{
					cheque = value;
					OnPropertyChanged(cd.Cheque);
				}
			}
		}

		[JsonProperty]
		public uint ClienteID
		{
			get
			{
				return clienteID;
			}
			set
			{
				if (clienteID != value)
				{
					clienteID = value;
					OnPropertyChanged(cd.ClienteID);
				}
			}
		}

		/// <summary>
		/// On insert, FreeSql writes the InsertValueSql text in place of this property's value, so
		/// a value assigned before insert is not what the insert stores.
		/// </summary>
		[JsonProperty]
		[Column(DbType = "datetime", InsertValueSql = "0000-00-00 00:00:00")]
		public DateTime CobrarTiempo
		{
			get
			{
				return cobrarTiempo;
			}
			set
			{
				if (cobrarTiempo != value)
				{
					cobrarTiempo = value;
					OnPropertyChanged(cd.CobrarTiempo);
				}
			}
		}

		[JsonProperty]
		[Column(DbType = "tinyint(4)")]
		public sbyte CobrarTipo
		{
			get
			{
				return cobrarTipo;
			}
			set
			{
				if (cobrarTipo != value)
				{
					cobrarTipo = value;
					OnPropertyChanged(cd.CobrarTipo);
				}
			}
		}

		[JsonProperty]
		public short Comensales
		{
			get
			{
				return comensales;
			}
			set
			{
				if (comensales != value)
				{
					comensales = value;
					OnPropertyChanged(cd.Comensales);
				}
			}
		}

		/// <summary>
		/// float(5,2) keeps two decimals and at most 999.99 in magnitude. The in-memory float is
		/// not limited to that.
		/// </summary>
		[JsonProperty]
		[Column(DbType = "float(5,2)")]
		public float Descuento
		{
			get
			{
				return descuento;
			}
			set
			{
				// Float != treats NaN as unequal to itself, so assigning NaN notifies every time,
				// even when the field already holds NaN.
				if (descuento != value)
				{
					descuento = value;
					OnPropertyChanged(cd.Descuento);
				}
			}
		}

		[JsonProperty]
		[Column(DbType = "decimal(15,4)")]
		public decimal DescuentoDirecto
		{
			get
			{
				return descuentoDirecto;
			}
			set
			{
				if (descuentoDirecto != value)
				{
					descuentoDirecto = value;
					OnPropertyChanged(cd.DescuentoDirecto);
				}
			}
		}

		[JsonProperty]
		[Column(DbType = "decimal(15,4)")]
		public decimal Efectivo
		{
			get
			{
				return efectivo;
			}
			set
			{
				if (efectivo != value)
				{
					efectivo = value;
					OnPropertyChanged(cd.Efectivo);
				}
			}
		}

		[JsonProperty]
		public short EmpleadoID
		{
			get
			{
				return empleadoID;
			}
			set
			{
				if (empleadoID != value)
				{
					empleadoID = value;
					OnPropertyChanged(cd.EmpleadoID);
				}
			}
		}

		[JsonProperty]
		[Column(DbType = "date", InsertValueSql = "0000-00-00")]
		public DateTime Fecha
		{
			get
			{
				return fecha;
			}
			set
			{
				// DateTime != compares ticks only, so changing only the Kind of an otherwise equal
				// value raises no notification.
				if (fecha != value)
				{
					fecha = value;
					OnPropertyChanged(cd.Fecha);
				}
			}
		}

		[JsonProperty]
		[Column(DbType = "datetime", InsertValueSql = "0000-00-00 00:00:00")]
		public DateTime FechaEntrada
		{
			get
			{
				return fechaEntrada;
			}
			set
			{
				if (fechaEntrada != value)
				{
					fechaEntrada = value;
					OnPropertyChanged(cd.FechaEntrada);
				}
			}
		}

		[JsonProperty]
		[Column(IsNullable = false)]
		public string Hash
		{
			get
			{
				return hash;
			}
			set
			{
				if (hash != value)
				{
					hash = value;
					OnPropertyChanged(cd.Hash);
				}
			}
		}

		[JsonProperty]
		[Column(DbType = "datetime", InsertValueSql = "0000-00-00 00:00:00")]
		public DateTime ImprimirTiempo
		{
			get
			{
				return imprimirTiempo;
			}
			set
			{
				if (imprimirTiempo != value)
				{
					imprimirTiempo = value;
					OnPropertyChanged(cd.ImprimirTiempo);
				}
			}
		}

		[JsonProperty]
		public int MesaNo
		{
			get
			{
				return mesaNo;
			}
			set
			{
				if (mesaNo != value)
				{
					mesaNo = value;
					OnPropertyChanged(cd.MesaNo);
				}
			}
		}

		/// <summary>
		/// StringLength 40 sizes the column to 40 characters. The setter does not check length, so
		/// longer strings reach the database unchanged.
		/// </summary>
		[JsonProperty]
		[Column(StringLength = 40, IsNullable = false)]
		public string Modificador
		{
			get
			{
				return modificador;
			}
			set
			{
				if (modificador != value)
				{
					modificador = value;
					OnPropertyChanged(cd.Modificador);
				}
			}
		}

		/// <summary>
		/// StringLength -1 makes FreeSql map this column to an unbounded text type instead of a
		/// sized varchar.
		/// </summary>
		[JsonProperty]
		[Column(StringLength = -1)]
		public string Observacion
		{
			get
			{
				return observacion;
			}
			set
			{
				if (observacion != value)
				{
					observacion = value;
					OnPropertyChanged(cd.Observacion);
				}
			}
		}

		[JsonProperty]
		[Column(StringLength = 16, IsNullable = false)]
		public string OrdenadorNombre
		{
			get
			{
				return ordenadorNombre;
			}
			set
			{
				if (ordenadorNombre != value)
				{
					ordenadorNombre = value;
					OnPropertyChanged(cd.OrdenadorNombre);
				}
			}
		}

		[JsonProperty]
		[Column(DbType = "decimal(15,4)")]
		public decimal Otro
		{
			get
			{
				return otro;
			}
			set
			{
				if (otro != value)
				{
					otro = value;
					OnPropertyChanged(cd.Otro);
				}
			}
		}

		[JsonProperty]
		[Column(DbType = "tinyint(1)")]
		public sbyte PrecioIncluidoIVA
		{
			get
			{
				return precioIncluidoIVA;
			}
			set
			{
				if (precioIncluidoIVA != value)
				{
					precioIncluidoIVA = value;
					OnPropertyChanged(cd.PrecioIncluidoIVA);
				}
			}
		}

		/// <summary>
		/// This property has no Column attribute, so FreeSql maps it from the property name and CLR
		/// type alone. The same holds for ClienteID, Comensales, EmpleadoID, MesaNo, SalonID and
		/// TicketNo.
		/// </summary>
		[JsonProperty]
		public ushort PrecioUsado
		{
			get
			{
				return precioUsado;
			}
			set
			{
				if (precioUsado != value)
				{
					precioUsado = value;
					OnPropertyChanged(cd.PrecioUsado);
				}
			}
		}

		[JsonProperty]
		public int SalonID
		{
			get
			{
				return salonID;
			}
			set
			{
				if (salonID != value)
				{
					salonID = value;
					OnPropertyChanged(cd.SalonID);
				}
			}
		}

		[JsonProperty]
		[Column(DbType = "float(5,2)")]
		public float Suplemento
		{
			get
			{
				return suplemento;
			}
			set
			{
				if (suplemento != value)
				{
					suplemento = value;
					OnPropertyChanged(cd.Suplemento);
				}
			}
		}

		[JsonProperty]
		[Column(DbType = "decimal(15,4)")]
		public decimal Tarjeta
		{
			get
			{
				return tarjeta;
			}
			set
			{
				if (tarjeta != value)
				{
					tarjeta = value;
					OnPropertyChanged(cd.Tarjeta);
				}
			}
		}

		[JsonProperty]
		public uint TicketNo
		{
			get
			{
				return ticketNo;
			}
			set
			{
				if (ticketNo != value)
				{
					ticketNo = value;
					OnPropertyChanged(cd.TicketNo);
				}
			}
		}

		/// <summary>
		/// Total shares the decimal(15,4) type with Cheque, Efectivo, Tarjeta and Otro, but the
		/// class never derives it from them. Any relation between these amounts is kept by callers.
		/// </summary>
		[JsonProperty]
		[Column(DbType = "decimal(15,4)")]
		public decimal Total
		{
			get
			{
				return total;
			}
			set
			{
				if (total != value)
				{
					total = value;
					OnPropertyChanged(cd.Total);
				}
			}
		}
	}
}
