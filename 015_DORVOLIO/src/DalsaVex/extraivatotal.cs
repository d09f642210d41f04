/*
 * Maps one row of amounts tied to an ExtraNo and a date, with the same FreeSql mapping and JSON
 * opt-in rules as extra. Each setter stores a value and calls OnPropertyChanged only when the new
 * value differs from the current one. The decimal fields start at zero with scale 4 to match their
 * four-decimal columns.
 */
using DORVOLIO.Models;
using DORVOLIO.Models.Dto;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;
using System;
using System.Diagnostics;
namespace DalsaVex
{
	[JsonObject(MemberSerialization.OptIn)]
	[Table(DisableSyncStructure = true)]
	public class extraivatotal : DataTableBase
	{
		/// <summary>
		/// decimal(14,4) allows 10 digits before the point, up to 9999999999.9999. SubTotal uses
		/// the same size.
		/// </summary>
		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		private decimal baseImponible = new decimal(0, 0, 0, false, 4);

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		private uint extraNo = 0u;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		private DateTime fecha;

		/// <summary>
		/// decimal(12,4) is narrower than the base and subtotal columns, with a maximum of
		/// 99999999.9999, and the setter does not check that limit.
		/// </summary>
		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		private decimal importeIVA = new decimal(0, 0, 0, false, 4);

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		private float iva = 0f;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		private decimal subTotal = new decimal(0, 0, 0, false, 4);

		[JsonProperty]
		[Column(DbType = "decimal(14,4)")]
		public decimal BaseImponible
		{
			get
			{
				return baseImponible;
			}
			set
			{
				if (baseImponible != value)
				{
					baseImponible = value;
					OnPropertyChanged(cd.BaseImponible);
				}
			}
		}

		[JsonProperty]
		public uint ExtraNo
		{
			get
			{
				return extraNo;
			}
			set
			{
				if (extraNo != value)
				{
					extraNo = value;
					OnPropertyChanged(cd.ExtraNo);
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
				if (fecha != value)
				{
					fecha = value;
					OnPropertyChanged(cd.Fecha);
				}
			}
		}

		[JsonProperty]
		[Column(DbType = "decimal(12,4)")]
		public decimal ImporteIVA
		{
			get
			{
				return importeIVA;
			}
			set
			{
				if (importeIVA != value)
				{
					importeIVA = value;
					OnPropertyChanged(cd.ImporteIVA);
				}
			}
		}

		/// <summary>
		/// float(5,2) holds up to 999.99 with two decimals. As with every float setter here,
		/// assigning NaN notifies each time, because NaN never equals itself.
		/// </summary>
		[JsonProperty]
		[Column(DbType = "float(5,2)")]
		public float IVA
		{
			get
			{
				return iva;
			}
			set
			{
				if (iva != value)
				{
					iva = value;
					OnPropertyChanged(cd.IVA);
				}
			}
		}

		[JsonProperty]
		[Column(DbType = "decimal(14,4)")]
		public decimal SubTotal
		{
			get
			{
				return subTotal;
			}
			set
			{
				if (subTotal != value)
				{
					subTotal = value;
					OnPropertyChanged(cd.SubTotal);
				}
			}
		}
	}
}
