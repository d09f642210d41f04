/*
 * Maps rows of a database table for FreeSql and Newtonsoft.Json, exposing each column as a
 * property backed by a private field. Every setter follows one pattern: it compares the incoming
 * value with the field using equality suited to its type, returns without effect when they match,
 * and otherwise stores the value and calls OnPropertyChanged from DataTableBase with the matching
 * cd member. As a result, OnPropertyChanged runs only when the stored value actually changes.
 * Column attributes fix database types, lengths, nullability and insert-time SQL, while the OptIn
 * JSON setting limits serialization to the JsonProperty-marked properties. No setter reads another
 * property, so they may run in any order.
 */
using System;
using System.ComponentModel.DataAnnotations;
using System.Diagnostics;
using DORVOLIO.Models;
using DORVOLIO.Models.Dto;
using FreeSql.DataAnnotations;
using Newtonsoft.Json;

namespace DalsaVex
{
  /// <summary>
  /// OptIn means Newtonsoft.Json serializes only members marked JsonProperty, so the private fields
  /// are left out; DisableSyncStructure tells FreeSql not to create or alter this table from the
  /// class.
  /// </summary>
  [JsonObject(MemberSerialization.OptIn), Table(DisableSyncStructure = true)]
  public class trabajo : DataTableBase
  {

    /// <summary>
    /// TicketNo is the primary key column. An equal value returns early, so assigning 5 twice calls
    /// OnPropertyChanged only on the first assignment.
    /// </summary>
    [Column(IsPrimary = true), JsonProperty]
    public uint TicketNo
    {
      get => _ticketNo;
      set
      {
        if (_ticketNo == value)
          return;
        _ticketNo = value;
        OnPropertyChanged(cd.TicketNo);
      }
    }

    /// <summary>
    /// A tinyint(1) column held as sbyte; the setter compares raw numbers, so any sbyte value is
    /// stored as given.
    /// </summary>
    [Column(DbType = "tinyint(1)"), JsonProperty]
    public sbyte Anulado
    {
      get => _anulado;
      set
      {
        if (_anulado == value)
          return;
        _anulado = value;
        OnPropertyChanged(cd.Anulado);
      }
    }

    [JsonProperty]
    public uint ClienteID
    {
      get => _clienteId;
      set
      {
        if (_clienteId == value)
          return;
        _clienteId = value;
        OnPropertyChanged(cd.ClienteID);
      }
    }

    /// <summary>
    /// InsertValueSql makes FreeSql write the given SQL for this column on insert instead of the
    /// property's value; the same setting appears on Fecha, FechaEntrada and ImprimirTiempo.
    /// </summary>
    [Column(DbType = "datetime", InsertValueSql = "0000-00-00 00:00:00"),
     JsonProperty]
    public DateTime CobrarTiempo
    {
      get => _cobrarTiempo;
      set
      {
        // DateTime.Equals compares ticks only and ignores Kind, so assigning a value with the same
        // ticks but a different Kind keeps the old value, Kind included, and raises no
        // notification.
        if (DateTime.Equals(_cobrarTiempo, value))
          return;
        _cobrarTiempo = value;
        OnPropertyChanged(cd.CobrarTiempo);
      }
    }

    [JsonProperty]
    public short Comensales
    {
      get => _comensales;
      set
      {
        if (_comensales == value)
          return;
        _comensales = value;
        OnPropertyChanged(cd.Comensales);
      }
    }

    /// <summary>
    /// float(5,2) keeps five digits with two after the point, so the column spans -999.99 to
    /// 999.99.
    /// </summary>
    [Column(DbType = "float(5,2)"), JsonProperty]
    public float Descuento
    {
      get => _descuento;
      set
      {
        // Plain == on floats: NaN never equals itself, so assigning NaN when the field already
        // holds NaN still stores it and notifies again.
        if (_descuento == value)
          return;
        _descuento = value;
        OnPropertyChanged(cd.Descuento);
      }
    }

    [JsonProperty]
    public short EmpleadoID
    {
      get => _empleadoId;
      set
      {
        if (_empleadoId == value)
          return;
        _empleadoId = value;
        OnPropertyChanged(cd.EmpleadoID);
      }
    }

    [JsonProperty]
    public int FacturaNo
    {
      get => _facturaNo;
      set
      {
        if (_facturaNo == value)
          return;
        _facturaNo = value;
        OnPropertyChanged(cd.FacturaNo);
      }
    }

    [Column(DbType = "datetime"), JsonProperty]
    public DateTime? FacturaTiempo
    {
      get => _facturaTiempo;
      set
      {
        // Nullable.Equals treats two nulls as equal and null versus any date as different, so
        // clearing FacturaTiempo notifies once and clearing it again does nothing.
        if (Nullable.Equals(_facturaTiempo, value))
          return;
        _facturaTiempo = value;
        OnPropertyChanged(cd.FacturaTiempo);
      }
    }

    [Column(DbType = "datetime", InsertValueSql = "0000-00-00 00:00:00"),
     JsonProperty]
    public DateTime Fecha
    {
      get => _fecha;
      set
      {
        if (DateTime.Equals(_fecha, value))
          return;
        _fecha = value;
        OnPropertyChanged(cd.Fecha);
      }
    }

    [Column(DbType = "datetime", InsertValueSql = "0000-00-00 00:00:00"),
     JsonProperty]
    public DateTime FechaEntrada
    {
      get => _fechaEntrada;
      set
      {
        if (DateTime.Equals(_fechaEntrada, value))
          return;
        _fechaEntrada = value;
        OnPropertyChanged(cd.FechaEntrada);
      }
    }

    [Column(IsNullable = false), JsonProperty]
    public string Hash
    {
      get => _hash;
      set
      {
        // Ordinal comparison is case-sensitive and culture-free: replacing "abc" with "ABC"
        // notifies, while null over null returns early.
        if (string.Equals(_hash, value, StringComparison.Ordinal))
          return;
        _hash = value;
        OnPropertyChanged(cd.Hash);
      }
    }

    [Column(DbType = "tinyint(1)"), JsonProperty]
    public sbyte Imprimido
    {
      get => _imprimido;
      set
      {
        if (_imprimido == value)
          return;
        _imprimido = value;
        OnPropertyChanged(cd.Imprimido);
      }
    }

    [Column(DbType = "datetime", InsertValueSql = "0000-00-00 00:00:00"),
     JsonProperty]
    public DateTime ImprimirTiempo
    {
      get => _imprimirTiempo;
      set
      {
        if (DateTime.Equals(_imprimirTiempo, value))
          return;
        _imprimirTiempo = value;
        OnPropertyChanged(cd.ImprimirTiempo);
      }
    }

    [JsonProperty]
    public int MesaNo
    {
      get => _mesaNo;
      set
      {
        if (_mesaNo == value)
          return;
        _mesaNo = value;
        OnPropertyChanged(cd.MesaNo);
      }
    }

    /// <summary>
    /// The 40-character limit and NOT NULL rule live in the column definition; the setter accepts
    /// any string.
    /// </summary>
    [Column(StringLength = 40, IsNullable = false), JsonProperty]
    public string Modificador
    {
      get => _modificador;
      set
      {
        if (string.Equals(_modificador, value, StringComparison.Ordinal))
          return;
        _modificador = value;
        OnPropertyChanged(cd.Modificador);
      }
    }

    /// <summary>
    /// A StringLength of -1 asks FreeSql for its unbounded text type instead of a sized varchar.
    /// </summary>
    [Column(StringLength = -1), JsonProperty]
    public string Observacion
    {
      get => _observacion;
      set
      {
        if (string.Equals(_observacion, value, StringComparison.Ordinal))
          return;
        _observacion = value;
        OnPropertyChanged(cd.Observacion);
      }
    }

    /// <summary>
    /// The column allows at most 16 characters and is declared NOT NULL.
    /// </summary>
    [Column(StringLength = 16, IsNullable = false), JsonProperty]
    public string OrdenadorNombre
    {
      get => _ordenadorNombre;
      set
      {
        if (string.Equals(_ordenadorNombre, value, StringComparison.Ordinal))
          return;
        _ordenadorNombre = value;
        OnPropertyChanged(cd.OrdenadorNombre);
      }
    }

    [JsonProperty]
    public int OrdenNoPorFecha
    {
      get => _ordenNoPorFecha;
      set
      {
        if (_ordenNoPorFecha == value)
          return;
        _ordenNoPorFecha = value;
        OnPropertyChanged(cd.OrdenNoPorFecha);
      }
    }

    [Column(DbType = "tinyint(1)"), JsonProperty]
    public sbyte PrecioIncluidoIVA
    {
      get => _precioIncluidoIva;
      set
      {
        if (_precioIncluidoIva == value)
          return;
        _precioIncluidoIva = value;
        OnPropertyChanged(cd.PrecioIncluidoIVA);
      }
    }

    [JsonProperty]
    public ushort PrecioUsado
    {
      get => _precioUsado;
      set
      {
        if (_precioUsado == value)
          return;
        _precioUsado = value;
        OnPropertyChanged(cd.PrecioUsado);
      }
    }

    [JsonProperty]
    public int SalonID
    {
      get => _salonId;
      set
      {
        if (_salonId == value)
          return;
        _salonId = value;
        OnPropertyChanged(cd.SalonID);
      }
    }

    [Column(DbType = "float(5,2)"), JsonProperty]
    public float Suplemento
    {
      get => _suplemento;
      set
      {
        if (_suplemento == value)
          return;
        _suplemento = value;
        OnPropertyChanged(cd.Suplemento);
      }
    }

    /// <summary>
    /// decimal.Equals compares numeric value, not scale, so setting 12.50m over 12.5m returns early
    /// and the stored value keeps the scale of 12.5m. decimal(15,4) allows eleven integer digits
    /// and four decimal places.
    /// </summary>
    [Column(DbType = "decimal(15,4)"), JsonProperty]
    public decimal Total
    {
      get => _total;
      set
      {
        if (decimal.Equals(_total, value))
          return;
        _total = value;
        OnPropertyChanged(cd.Total);
      }
    }
    /// <summary>
    /// The backing fields are hidden from the debugger's variable view, so inspect them through the
    /// properties.
    /// </summary>
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private uint _ticketNo = 0U;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private sbyte _anulado = 0;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private uint _clienteId = 0U;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private DateTime _cobrarTiempo;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private short _comensales = 0;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private float _descuento = 0.0f;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private short _empleadoId = 0;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private int _facturaNo = 0;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private DateTime? _facturaTiempo;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private DateTime _fecha;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private DateTime _fechaEntrada;

    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _hash;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private sbyte _imprimido = 0;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private DateTime _imprimirTiempo;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private int _mesaNo = 0;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _modificador;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _observacion;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _ordenadorNombre;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private int _ordenNoPorFecha = 0;
    /// <summary>
    /// This is the only field whose initial value is not its type's default: a new instance starts
    /// with PrecioIncluidoIVA at -1 rather than 0, and assigning -1 then raises no notification.
    /// </summary>
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private sbyte _precioIncluidoIva = -1;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private ushort _precioUsado = 0;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private int _salonId = 0;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private float _suplemento = 0.0f;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal _total = 0.0000M;
  }
}
