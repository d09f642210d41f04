/*
 * Holds one customer row that FreeSql maps to a MariaDB table and Newtonsoft.Json serializes,
 * deriving from DataTableBase. Each public property wraps a private backing field. Its setter
 * returns early when the new value equals the stored one; otherwise it stores the value and calls
 * the inherited OnPropertyChanged with the matching cd member. Listeners are therefore told only
 * of real changes: assigning Nombre the same text twice notifies once. A new column needs its
 * field, its property and both attributes, or it drops out of the mapping or the JSON.
 */
using System;
using System.Diagnostics;

using FreeSql.DataAnnotations;
using Newtonsoft.Json;

using DORVOLIO.Models;
using DORVOLIO.Models.Dto;

namespace DalsaVex
{
    /// <summary>
    /// With opt-in serialization only members marked JsonProperty are read or written, so the
    /// private fields stay out of the JSON; every public property here carries that attribute.
    /// </summary>
    [JsonObject(MemberSerialization.OptIn)] //Requerido por Json
    [Table(DisableSyncStructure = true)]    // No crear tabla al hacer CodeFirst FreeSql

    public class cliente : DataTableBase
    {
        //======= Columnas del code first en BDD MariaDB ==============
        [Column(IsPrimary = true),  JsonProperty]
        public uint ClienteID { get => clienteID; set { if (clienteID == value) return; clienteID = value; OnPropertyChanged(cd.ClienteID); } }

        /// <summary>
        /// tinyint(1) maps to sbyte, so the column holds any signed byte from -128 to 127; the 1 is
        /// only a display width, and nothing here limits the value to 0 or 1.
        /// </summary>
        [Column(DbType = "tinyint(1)"), JsonProperty] public sbyte Bloqueado { get => bloqueado; set { if (bloqueado == value) return; bloqueado = value; OnPropertyChanged(cd.Bloqueado); } }
        [Column( IsNullable = false), JsonProperty] public string CalleNo { get => calleNo; set { if (calleNo == value) return; calleNo = value; OnPropertyChanged(cd.CalleNo); } }
        [Column( IsNullable = false), JsonProperty] public string CalleNombre { get => calleNombre; set { if (calleNombre == value) return; calleNombre = value; OnPropertyChanged(cd.CalleNombre); } }
        /// <summary>
        /// StringLength sizes the varchar column, here 30 characters; the setter itself compares
        /// and stores the string without checking its length.
        /// </summary>
        [Column(StringLength = 30, IsNullable = false), JsonProperty] public string CIF { get => cif; set { if (cif == value) return; cif = value; OnPropertyChanged(cd.CIF); } }
        [Column(StringLength = 20, IsNullable = false), JsonProperty] public string CodigoPostal { get => codigoPostal; set { if (codigoPostal == value) return; codigoPostal = value; OnPropertyChanged(cd.CodigoPostal); } }
        /// <summary>
        /// A length of -1 asks FreeSql for an unbounded text column instead of varchar. This is the
        /// only string here without IsNullable = false, and its field starts explicitly as null.
        /// </summary>
        [Column(StringLength = -1), JsonProperty] public string ConsultaParcial { get => consultaParcial; set { if (consultaParcial == value) return; consultaParcial = value; OnPropertyChanged(cd.ConsultaParcial); } }
        /// <summary>
        /// float(5,2) keeps five digits with two after the point, so the column spans -999.99 to
        /// 999.99, while the setter compares the C# float exactly with ==.
        /// </summary>
        [Column(DbType = "float(5,2)"), JsonProperty] public float Descuento { get => descuento ; set { if (descuento == value) return; descuento = value; OnPropertyChanged(cd.Descuento); } }
        [Column(StringLength = 60, IsNullable = false), JsonProperty] public string Email { get => email; set { if (email == value) return; email = value; OnPropertyChanged(cd.Email); } }
        [Column(StringLength = 20, IsNullable = false), JsonProperty] public string Fax { get => fax; set { if (fax == value) return; fax = value; OnPropertyChanged(cd.Fax); } }
        [Column(StringLength = 80, IsNullable = false), JsonProperty] public string Nombre { get => nombre; set { if (nombre == value) return; nombre = value; OnPropertyChanged(cd.Nombre); } }
        [Column(IsNullable = false), JsonProperty] public string Observacion { get => observacion; set { if (observacion == value) return; observacion = value; OnPropertyChanged(cd.Observacion); } }
        [Column(StringLength = 60, IsNullable = false), JsonProperty] public string Pais { get => pais; set { if (pais == value) return; pais = value; OnPropertyChanged(cd.Pais); } }
        [Column(StringLength = 60, IsNullable = false), JsonProperty] public string PersonaContacto { get => personaContacto; set { if (personaContacto == value) return; personaContacto = value; OnPropertyChanged(cd.PersonaContacto); } }
        [Column( IsNullable = false), JsonProperty] public string PisoNo { get => pisoNo; set { if (pisoNo == value) return; pisoNo = value; OnPropertyChanged(cd.PisoNo); } }
        [Column(StringLength = 60, IsNullable = false), JsonProperty] public string Poblacion { get => poblacion; set { if (poblacion == value) return; poblacion = value; OnPropertyChanged(cd.Poblacion); } }
        /// <summary>
        /// PrecioUsado, Punto and Vez have no Column attribute, so their column type follows the C#
        /// type: ushort 0 to 65535, uint 0 to 4294967295, short -32768 to 32767.
        /// </summary>
        [JsonProperty] public ushort PrecioUsado { get => precioUsado; set { if (precioUsado == value) return; precioUsado = value; OnPropertyChanged(cd.PrecioUsado); } }
        [Column(StringLength = 60, IsNullable = false), JsonProperty] public string Provincia { get => provincia; set { if (provincia == value) return; provincia = value; OnPropertyChanged(cd.Provincia); } }
        [JsonProperty] public uint Punto { get => punto; set { if (punto == value) return; punto = value; OnPropertyChanged(cd.Punto); } }
        [Column(DbType = "tinyint(1)"), JsonProperty] public sbyte SerSocio { get => serSocio; set { if (serSocio == value) return; serSocio = value; OnPropertyChanged(cd.SerSocio); } }
        [Column(StringLength = 60, IsNullable = false), JsonProperty] public string Telefono { get => telefono; set { if (telefono == value) return; telefono = value; OnPropertyChanged(cd.Telefono); } }
        /// <summary>
        /// decimal(15,4) allows eleven digits before the point and four after, up to
        /// 99999999999.9999. The field default 0.0000M equals 0, so assigning 0 to a new instance
        /// raises no notification.
        /// </summary>
        [Column(DbType = "decimal(15,4)"), JsonProperty] public decimal Total { get => total; set { if (total == value) return; total = value; OnPropertyChanged(cd.Total); } }
        /// <summary>
        /// The == in the setter handles null on both sides: null over null returns early, and null
        /// to a time, or back, notifies.
        /// </summary>
        [Column(DbType = "datetime"), JsonProperty] public DateTime? UltimoTiempo { get => ultimoTiempo; set { if (ultimoTiempo == value) return; ultimoTiempo = value; OnPropertyChanged(cd.UltimoTiempo); } }
        [JsonProperty] public short Vez { get => vez; set { if (vez == value) return; vez = value; OnPropertyChanged(cd.Vez); } }

        //==============================================================

        [DebuggerBrowsable(DebuggerBrowsableState.Never)] private uint clienteID = 0;
        /// <summary>
        /// Hiding the fields from the debugger shows each value once, under its property; these
        /// initial values are what a new instance holds until assigned.
        /// </summary>
        [DebuggerBrowsable(DebuggerBrowsableState.Never)] private sbyte bloqueado = 0;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)] private string calleNo;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)] private string calleNombre;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)] private string cif;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)] private string codigoPostal;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)] private string consultaParcial = null;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)] private float descuento = 0;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)] private string email;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)] private string fax;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)] private string nombre;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)] private string observacion;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)] private string pais;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)] private string personaContacto;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)] private string pisoNo;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)] private string poblacion;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)] private ushort precioUsado = 0;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)] private string provincia;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)] private uint punto = 0;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)] private sbyte serSocio = 0;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)] private string telefono;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)] private decimal total = 0.0000M;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)] private DateTime? ultimoTiempo = null;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)] private short vez = 0;
    }
}
