/*
 * Holds one employee row that FreeSql maps to a MariaDB table and Newtonsoft.Json serializes,
 * built like the customer class. Each public property wraps a hidden backing field. Its setter
 * stores the value and calls the inherited OnPropertyChanged with the matching cd member only when
 * the value differs. Most columns are signed tinyint flags whose names start with Poder, next to
 * an identifier, name, contact and free-text columns.
 */
using System.Diagnostics;

using FreeSql.DataAnnotations;
using Newtonsoft.Json;

using DORVOLIO.Models;
using DORVOLIO.Models.Dto;

namespace DalsaVex
{
    /// <summary>
    /// Opt-in serialization writes only members marked JsonProperty; every public property below
    /// has it, and the private fields have none.
    /// </summary>
    [JsonObject(MemberSerialization.OptIn)] //Requerido por Json
    [Table(DisableSyncStructure = true)]    // No crear tabla al hacer CodeFirst FreeSql

    public class empleado : DataTableBase
    {
        //======= Columnas del code first en BDD MariaDB ==============
        [Column(IsPrimary = true),  JsonProperty]
        public short EmpleadoID { get => empleadoID; set { if (empleadoID == value) return; empleadoID = value; OnPropertyChanged(cd.EmpleadoID); } }

        /// <summary>
        /// tinyint(1) maps to sbyte like the Poder flags below, so each holds -128 to 127; the 1 is
        /// a display width, not a range limit.
        /// </summary>
        [Column(DbType = "tinyint(1)"), JsonProperty] public sbyte Bloqueado { get => bloqueado; set { if (bloqueado == value) return; bloqueado = value; OnPropertyChanged(cd.Bloqueado); } }
        /// <summary>
        /// StringLength 40 sizes the column at 40 characters; the setter compares and stores the
        /// string as given, without checking length.
        /// </summary>
        [Column(StringLength = 40, IsNullable = false), JsonProperty] public string Contrasena { get => contrasena; set { if (contrasena == value) return; contrasena = value; OnPropertyChanged(cd.Contrasena); } }
        /// <summary>
        /// tinyint(4) is still one signed byte; the 4 is display width only, so Idioma shares the
        /// -128 to 127 range of the tinyint(1) columns.
        /// </summary>
        [Column(DbType = "tinyint(4)"), JsonProperty] public sbyte Idioma { get => idioma; set { if (idioma == value) return; idioma = value; OnPropertyChanged(cd.Idioma); } }
        [Column(StringLength = 40, IsNullable = false), JsonProperty] public string Nombre { get => nombre; set { if (nombre == value) return; nombre = value; OnPropertyChanged(cd.Nombre); } }
        /// <summary>
        /// Declared without StringLength, so FreeSql's default string size applies; like most
        /// strings here it is marked not nullable, while its field has no initial value.
        /// </summary>
        [Column(IsNullable = false), JsonProperty] public string Observacion { get => observacion; set { if (observacion == value) return; observacion = value; OnPropertyChanged(cd.Observacion); } }
        [Column(DbType = "tinyint(1)"), JsonProperty] public sbyte PoderAbrirCajon { get => poderAbrirCajon; set { if (poderAbrirCajon == value) return; poderAbrirCajon = value; OnPropertyChanged(cd.PoderAbrirCajon); } }
        [Column(DbType = "tinyint(1)"), JsonProperty] public sbyte PoderArqueroCierre { get => poderArqueroCierre; set { if (poderArqueroCierre == value) return; poderArqueroCierre = value; OnPropertyChanged(cd.PoderArqueroCierre); } }
        [Column(DbType = "tinyint(1)"), JsonProperty] public sbyte PoderBS { get => poderBS; set { if (poderBS == value) return; poderBS = value; OnPropertyChanged(cd.PoderBS); } }
        [Column(DbType = "tinyint(1)"), JsonProperty] public sbyte PoderCambioPrecio { get => poderCambioPrecio; set { if (poderCambioPrecio == value) return; poderCambioPrecio = value; OnPropertyChanged(cd.PoderCambioPrecio); } }
        [Column(DbType = "tinyint(1)"), JsonProperty] public sbyte PoderCobrar { get => poderCobrar; set { if (poderCobrar == value) return; poderCobrar = value; OnPropertyChanged(cd.PoderCobrar); } }
        [Column(DbType = "tinyint(1)"), JsonProperty] public sbyte PoderDescuento { get => poderDescuento; set { if (poderDescuento == value) return; poderDescuento = value; OnPropertyChanged(cd.PoderDescuento); } }
        [Column(DbType = "tinyint(1)"), JsonProperty] public sbyte PoderDevolver { get => poderDevolver; set { if (poderDevolver == value) return; poderDevolver = value; OnPropertyChanged(cd.PoderDevolver); } }
        /// <summary>
        /// PoderLogin's field starts at -1, not 0 like the other flags, so a new instance reads -1
        /// here; assigning -1 to it returns early and raises no notification.
        /// </summary>
        [Column(DbType = "tinyint(1)"), JsonProperty] public sbyte PoderLogin { get => poderLogin; set { if (poderLogin == value) return; poderLogin = value; OnPropertyChanged(cd.PoderLogin); } }
        [Column(DbType = "tinyint(1)"), JsonProperty] public sbyte PoderMantener { get => poderMantener; set { if (poderMantener == value) return; poderMantener = value; OnPropertyChanged(cd.PoderMantener); } }
        [Column(DbType = "tinyint(1)"), JsonProperty] public sbyte PoderPDA { get => poderPDA; set { if (poderPDA == value) return; poderPDA = value; OnPropertyChanged(cd.PoderPDA); } }
        [Column(StringLength = 60, IsNullable = false), JsonProperty] public string Telefono { get => telefono; set { if (telefono == value) return; telefono = value; OnPropertyChanged(cd.Telefono); } }

        //==============================================================

        [DebuggerBrowsable(DebuggerBrowsableState.Never)] private short empleadoID = 0;
        /// <summary>
        /// Hiding the fields from the debugger shows each value once, under its property; the
        /// defaults here are what a new employee holds until assigned.
        /// </summary>
        [DebuggerBrowsable(DebuggerBrowsableState.Never)] private sbyte bloqueado = 0;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)] private string contrasena;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)] private sbyte idioma = 0;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)] private string nombre;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)] private string observacion;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)] private sbyte poderAbrirCajon = 0;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)] private sbyte poderArqueroCierre = 0;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)] private sbyte poderBS = 0;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)] private sbyte poderCambioPrecio = 0;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)] private sbyte poderCobrar = 0;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)] private sbyte poderDescuento = 0;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)] private sbyte poderDevolver = 0;
        /// <summary>
        /// This -1 default fits the column unchanged, since tinyint(1) stores any signed byte;
        /// changing it changes what every new employee starts with.
        /// </summary>
        [DebuggerBrowsable(DebuggerBrowsableState.Never)] private sbyte poderLogin = -1;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)] private sbyte poderMantener = 0;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)] private sbyte poderPDA = 0;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)] private string telefono;
    }
}
