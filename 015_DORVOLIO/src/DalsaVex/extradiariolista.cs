/*
 * Maps a two-column row, a date and a number, to an object for FreeSql and JSON. Each setter
 * notifies through the inherited OnPropertyChanged only when the value actually changes.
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
	public class extradiariolista : DataTableBase
	{
		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		private DateTime fecha;

		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		private uint extraDiarioListaNo = 0u;

		/// <summary>
		/// Fecha is the only primary key and is stored as a date, so the table holds at most one
		/// row per calendar day.
		/// </summary>
		[JsonProperty]
		[Column(DbType = "date", IsPrimary = true, InsertValueSql = "0000-00-00")]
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
		public uint ExtraDiarioListaNo
		{
			get
			{
				return extraDiarioListaNo;
			}
			set
			{
				if (extraDiarioListaNo != value)
				{
					extraDiarioListaNo = value;
					OnPropertyChanged(cd.ExtraDiarioListaNo);
				}
			}
		}
	}
}
