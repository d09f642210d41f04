/*
 * Maps rows of another table, holding codes, names, price, quantity, tax and discount values plus
 * a TicketNo, with each column exposed as a property over a private field. Setters use the same
 * compare-then-store pattern: an equal value returns early, otherwise the field changes and
 * OnPropertyChanged from DataTableBase is called with the matching cd member. Attributes fix
 * column types and lengths, and OptIn JSON serialization covers only the JsonProperty-marked
 * properties.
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
  /// Only JsonProperty members reach JSON, and FreeSql will not sync this table's structure from
  /// the class.
  /// </summary>
  [JsonObject(MemberSerialization.OptIn), Table(DisableSyncStructure = true)]
  public class trabajoplato : DataTableBase
  {

    [JsonProperty]
    public int Cantidad
    {
      get => _cantidad;
      set
      {
        if (_cantidad == value)
          return;
        _cantidad = value;
        OnPropertyChanged(cd.Cantidad);
      }
    }

    /// <summary>
    /// Codigo and MenuID are capped at 8 characters and NombreCN and NombreES at 80, all declared
    /// NOT NULL in the column. Their setters compare ordinally and accept any string, so "Abc"
    /// replacing "abc" notifies.
    /// </summary>
    [Column(StringLength = 8, IsNullable = false), JsonProperty]
    public string Codigo
    {
      get => _codigo;
      set
      {
        if (string.Equals(_codigo, value, StringComparison.Ordinal))
          return;
        _codigo = value;
        OnPropertyChanged(cd.Codigo);
      }
    }

    [Column(IsNullable = false), JsonProperty]
    public string Comentario
    {
      get => _comentario;
      set
      {
        if (string.Equals(_comentario, value, StringComparison.Ordinal))
          return;
        _comentario = value;
        OnPropertyChanged(cd.Comentario);
      }
    }

    /// <summary>
    /// float(5,2) columns such as Descuento and IVA span -999.99 to 999.99; their setters use ==,
    /// so NaN over NaN still stores and notifies.
    /// </summary>
    [Column(DbType = "float(5,2)"), JsonProperty]
    public float Descuento
    {
      get => _descuento;
      set
      {
        if (_descuento == value)
          return;
        _descuento = value;
        OnPropertyChanged(cd.Descuento);
      }
    }

    [Column(DbType = "float(5,2)"), JsonProperty]
    public float IVA
    {
      get => _iva;
      set
      {
        if (_iva == value)
          return;
        _iva = value;
        OnPropertyChanged(cd.IVA);
      }
    }

    [Column(StringLength = 8, IsNullable = false), JsonProperty]
    public string MenuID
    {
      get => _menuId;
      set
      {
        if (string.Equals(_menuId, value, StringComparison.Ordinal))
          return;
        _menuId = value;
        OnPropertyChanged(cd.MenuID);
      }
    }

    [Column(StringLength = 80, IsNullable = false), JsonProperty]
    public string NombreCN
    {
      get => _nombreCn;
      set
      {
        if (string.Equals(_nombreCn, value, StringComparison.Ordinal))
          return;
        _nombreCn = value;
        OnPropertyChanged(cd.NombreCN);
      }
    }

    [Column(StringLength = 80, IsNullable = false), JsonProperty]
    public string NombreES
    {
      get => _nombreEs;
      set
      {
        if (string.Equals(_nombreEs, value, StringComparison.Ordinal))
          return;
        _nombreEs = value;
        OnPropertyChanged(cd.NombreES);
      }
    }

    [JsonProperty]
    public uint OrdenNo
    {
      get => _ordenNo;
      set
      {
        if (_ordenNo == value)
          return;
        _ordenNo = value;
        OnPropertyChanged(cd.OrdenNo);
      }
    }

    [JsonProperty]
    public short PlatoOrden
    {
      get => _platoOrden;
      set
      {
        if (_platoOrden == value)
          return;
        _platoOrden = value;
        OnPropertyChanged(cd.PlatoOrden);
      }
    }

    /// <summary>
    /// decimal(13,4) allows nine integer digits and four decimals. decimal.Equals ignores scale, so
    /// 3.50m over 3.5m returns early and changes nothing.
    /// </summary>
    [Column(DbType = "decimal(13,4)"), JsonProperty]
    public decimal Precio
    {
      get => _precio;
      set
      {
        if (decimal.Equals(_precio, value))
          return;
        _precio = value;
        OnPropertyChanged(cd.Precio);
      }
    }

    /// <summary>
    /// A tinyint(1) flag held as sbyte, starting at 0; any sbyte value is stored as given.
    /// </summary>
    [Column(DbType = "tinyint(1)"), JsonProperty]
    public sbyte SerRegalo
    {
      get => _serRegalo;
      set
      {
        if (_serRegalo == value)
          return;
        _serRegalo = value;
        OnPropertyChanged(cd.SerRegalo);
      }
    }

    [JsonProperty]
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
    /// Every backing field here starts at its type's default, and the strings start at null.
    /// </summary>
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private int _cantidad = 0;

    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _codigo;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _comentario;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private float _descuento = 0.0f;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private float _iva = 0.0f;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _menuId;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _nombreCn;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private string _nombreEs;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private uint _ordenNo = 0U;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private short _platoOrden = 0;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private decimal _precio = 0.0000M;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private sbyte _serRegalo = 0;
    [DebuggerBrowsable(DebuggerBrowsableState.Never)]
    private uint _ticketNo = 0U;
  }
}
