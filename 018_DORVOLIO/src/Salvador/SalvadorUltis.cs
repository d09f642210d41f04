/*
 * Turns decimal amounts into uppercase Spanish wording with a dollar and /100 cents tail, formats
 * several enums as zero-padded numeric codes, and reads enum DescriptionAttribute texts through
 * reflection. Department lookups share one lazily built dictionary: GetSalvadorDepartments builds
 * it once through InitializeSalvadorDepartments, and the validation and listing methods read from
 * it without copying, so callers share the same lists. Country codes are cached in a similar way
 * after parsing descriptions of the form code-name. Three System.Text.Json converters read a
 * nullable enum from either a numeric string or a number and write it back as a two-digit string,
 * falling back to a set value when the input does not match a declared member.
 */
using DORVOLIO.TicketBAI.SalvadorModels;
using System;
using System.Collections.Concurrent;
using System.Collections.Generic;
using System.ComponentModel;
using System.Dynamic;
using System.Linq;
using System.Reflection;
using System.Text.Json;
using System.Text.Json.Serialization;
using System.Xml.Serialization;

namespace DORVOLIO.Salvador
{
    public static class SalvadorUltis
    {
        /// <summary>
        /// Resolved once when the class is first used: the zone of the Windows id, or of the IANA id
        /// on other hosts, or a fixed UTC-6 (El Salvador keeps no summer time) when the host has neither.
        /// </summary>
        public static TimeZoneInfo SalvadorTimeZone = TimeZoneInfo.GetSystemTimeZones().FirstOrDefault(z => z.Id == "Central America Standard Time" || z.Id == "America/El_Salvador") ?? TimeZoneInfo.CreateCustomTimeZone("America/El_Salvador", TimeSpan.FromHours(-6), "El Salvador", "El Salvador");

        /// <summary>
        /// Reads the machine's local clock and converts it into SalvadorTimeZone on every access,
        /// so two reads in a row can differ.
        /// </summary>
        public static DateTime SalvadorTime => TimeZoneInfo.ConvertTime(DateTime.Now, SalvadorTimeZone);
        /// <summary>
        /// Splits the amount into whole dollars and a two-digit cent count, spells the whole part
        /// and appends the cents as a fraction. Example: 1250.75 gives parteEntera 1250 and
        /// centavos 75, producing "MIL DOSCIENTOS CINCUENTA DOLARES CON 75/100"; 3.00 gives "TRES
        /// DOLARES 00/100", without CON.
        /// </summary>
        public static string NumeroALetras(this decimal numero)
        {
            long parteEntera = (long)Math.Floor(numero);
            // The cast truncates rather than rounds, so a third decimal is dropped: 12.349 yields
            // 34 cents.
            long centavos = (long)((numero - parteEntera) * 100);

            // ToUpper uses the current culture and also uppercases the accented words, so
            // "dieciséis" becomes "DIECISÉIS".
            string resultado = NumeroALetrasCore(parteEntera).ToUpper() + " DOLARES";

            if (centavos > 0)
            {
                resultado += $" CON {centavos:00}/100";
            }
            else
            {
                resultado += " 00/100";
            }

            return resultado;
        }

        /// <summary>
        /// Recursive speller for the integer part: it handles 0 to 999,999 by splitting the value
        /// into thousands, hundreds and tens and spelling each group with this same method.
        /// </summary>
        private static string NumeroALetrasCore(long numero)
        {
            // The sign is discarded, so only the magnitude is spelled.
            numero = Math.Abs(numero);

            string[] unidades = { "", "uno", "dos", "tres", "cuatro", "cinco", "seis", "siete", "ocho", "nueve" };
            string[] decenas = { "", "diez", "veinte", "treinta", "cuarenta", "cincuenta", "sesenta", "setenta", "ochenta", "noventa" };
            string[] centenas = { "", "cien", "doscientos", "trescientos", "cuatrocientos", "quinientos", "seiscientos", "setecientos", "ochocientos", "novecientos" };

            if (numero == 0)
                return "cero";

            if (numero < 10)
                return unidades[numero];

            if (numero < 100)
            {
                // 10 to 29 are single words in Spanish, so they come straight from a table indexed
                // by numero - 10; 17 reads especiales[7], "diecisiete".
                if (numero < 30)
                {
                    string[] especiales = { "diez", "once", "doce", "trece", "catorce", "quince", "dieciséis", "diecisiete", "dieciocho", "diecinueve",
                                            "veinte", "veintiuno", "veintidós", "veintitrés", "veinticuatro", "veinticinco", "veintiséis", "veintisiete", "veintiocho", "veintinueve" };
                    return especiales[numero - 10];
                }
                long decena = numero / 10;
                long unidad = numero % 10;
                // From 30 on, the tens word is joined to the units with "y": 45 gives decenas[4] +
                // " y " + unidades[5], "cuarenta y cinco", while 40 gives just "cuarenta".
                return decenas[decena] + (unidad > 0 ? " y " + unidades[unidad] : "");
            }

            if (numero < 1000)
            {
                long centena = numero / 100;
                long resto = numero % 100;
                // Exactly 100 is "cien", while 101 to 199 put "ciento" before the remainder, so
                // 150 becomes "ciento cincuenta".
                string nombreCentena = centena == 1 && resto > 0 ? "ciento" : centenas[centena];
                return nombreCentena + (resto > 0 ? " " + NumeroALetrasCore(resto) : "");
            }

            if (numero < 1000000)
            {
                long miles = numero / 1000;
                long resto = numero % 1000;
                // One thousand is plain "mil", not "uno mil"; 1,250 gives "mil doscientos
                // cincuenta", and 21,000 spells 21 first to give "veintiuno mil".
                string parteMiles = miles == 1 ? "mil" : NumeroALetrasCore(miles) + " mil";
                return parteMiles + (resto > 0 ? " " + NumeroALetrasCore(resto) : "");
            }

            // A million or more is not spelled; it comes back as digits, which NumeroALetras then
            // follows with DOLARES.
            return numero.ToString();
        }



        /// <summary>
        /// Obtiene el texto del atributo Description de un valor de enum,
        /// o su nombre si no tiene descripción
        /// </summary>
        public static string GetSalvadorPais(this Enum value)
        {
            // The member name is resolved first because only a named field can carry the
            // attribute; a value with no name, such as an undeclared number, falls back to
            // ToString.
            Type type = value.GetType();
            string name = Enum.GetName(type, value);
            if (name == null)
                return value.ToString();

            var field = type.GetField(name);
            if (field == null)
                return name;

            var attribute = field.GetCustomAttribute<DescriptionAttribute>();
            return attribute != null ? attribute.Description : name;
        }

        // Método de extensión para conversión de enums a string con formato #2
        public static string ToCodeString(this enumSalvadorDTEType dteType)
        {
            // Widths beyond two digits are not cut, so a value of 123 still gives "123".
            return ((int)dteType).ToString("D2"); // Formato #2 -> "01", "05", "11"
        }

        public static string ToCodeString(this enumAmbiente dteType)
        {
            return ((int)dteType).ToString("D2"); // Formato #2 -> "01", "05", "11"
        }

        public static string ToCodeString(this enumSalvadorFormaPago dteType)
        {
            return ((int)dteType).ToString("D2"); // Formato #2 -> "01", "05", "11"
        }

        public static string ToCodeString(this enumSalvadorTipoDocumentoReceptor? dteType)
        {
            // An absent value stays null instead of becoming "00".
            if (!dteType.HasValue)
                return null;

            return ((int)dteType.Value).ToString("D2"); // Formato #2 -> "01", "05", "11"
        }

        public static string ToTributoCode(this enumSalvadorTributo tributo)
        {
            // Values under 160 are written as decimal with at least two digits, and 160 and above
            // switch to uppercase hexadecimal without padding: 20 gives "20", while 168 gives
            // "A8".
            if ((int)tributo < 160)
                return ((int)tributo).ToString("D2");
            return ((int)tributo).ToString("X");
        }
        #region Métodos auxiliares para validación de departamentos y municipios

        /// <summary>
        /// Built once by GetSalvadorDepartments and then handed out as the same instance;
        /// _cacheLock guards only its first assignment.
        /// </summary>
        private static Dictionary<enumSalvadorDepartamento, List<object>> _departamentoCache;
        private static readonly object _cacheLock = new object();

        /// <summary>
        /// Returns the shared department-to-municipality map; its lists are the cached objects
        /// themselves, so a caller that edits one changes it for every later caller.
        /// </summary>
        public static Dictionary<enumSalvadorDepartamento, List<object>> GetSalvadorDepartments()
        {
            // Double-check locking pattern para inicialización thread-safe
            if (_departamentoCache == null)
            {
                lock (_cacheLock)
                {
                    // The second null test stops a caller that waited on the lock from rebuilding
                    // what another thread has just stored; once the field is set, calls skip the
                    // lock entirely.
                    if (_departamentoCache == null)
                    {
                        _departamentoCache = InitializeSalvadorDepartments();
                    }
                }
            }
            return _departamentoCache;
        }

        /// <summary>
        ///  Obtiene un enumSalvadorDepartamento a partir del nombre del departamento
        /// </summary>
        public static enumSalvadorDepartamento GetDepartamentoByNombre(string nombre)
        {
            // Blank input and names that match nothing both map to Otro, so the result alone does
            // not tell an empty name from an unknown one.
            if (string.IsNullOrWhiteSpace(nombre))
                return enumSalvadorDepartamento.Otro;

            // Buscar por descripción usando el atributo Description
            foreach (enumSalvadorDepartamento depto in Enum.GetValues(typeof(enumSalvadorDepartamento)))
            {
                // Each member is tried against its Description text first and its identifier
                // second, both ignoring case, and the first member in Enum.GetValues order that
                // matches is returned.
                var descripcion = depto.GetSalvadorPais();
                if (string.Equals(descripcion, nombre, StringComparison.OrdinalIgnoreCase))
                    return depto;

                // También verificar por el nombre del enum (por si acaso)
                if (string.Equals(depto.ToString(), nombre, StringComparison.OrdinalIgnoreCase))
                    return depto;
            }

            return enumSalvadorDepartamento.Otro;
        }
        /// <summary>
        /// Checks that a municipality name belongs to the department's list, matched
        /// case-insensitively against either the enum member name or its description. Otro accepts
        /// any name without a lookup.
        /// </summary>
        public static bool ValidateDepartamentoMunicipio(enumSalvadorDepartamento departamento, string municipio)
        {
            // Si el departamento es OTRO, no validamos el municipio
            if (departamento == enumSalvadorDepartamento.Otro)
                return true;

            var dictionary = GetSalvadorDepartments();
            // A department with no entry in the map yields false; Otro, stored with a null list,
            // is already answered by the early return above.
            if (!dictionary.TryGetValue(departamento, out var municipios) || municipios == null)
                return false;

            // Buscar por Name o Description
            return municipios.Any(m =>
            {
                // The list items are anonymous objects, so Name and Description can only be read
                // through reflection; a missing property or null value becomes "", which does not
                // equal a non-empty municipio.
                var nameProperty = m.GetType().GetProperty("Name");
                var descriptionProperty = m.GetType().GetProperty("Description");

                var name = nameProperty?.GetValue(m)?.ToString() ?? "";
                var description = descriptionProperty?.GetValue(m)?.ToString() ?? "";

                return string.Equals(name, municipio, StringComparison.OrdinalIgnoreCase) ||
                       string.Equals(description, municipio, StringComparison.OrdinalIgnoreCase);
            });
        }

        /// <summary>
        /// Hands back the cached list for a department, or a new empty list for Otro, whose entry
        /// is null, and for any department not in the map.
        /// </summary>
        public static List<object> GetMunicipiosByDepartamento(enumSalvadorDepartamento departamento)
        {
            var dictionary = GetSalvadorDepartments();
            if (dictionary.TryGetValue(departamento, out var municipios) && municipios != null)
            {
                // This is the shared cached instance, not a copy.
                return municipios;
            }

            // Devolver una lista vacía
            return new List<object>();
        }
        #endregion

        #region Métodos auxiliares para extraer código de país de Description
        /// <summary>
        /// Null until the first GetPaisCodeDictionary call fills it, and reused after that.
        /// </summary>
        private static ConcurrentDictionary<string, string> _paisCodeCache = null;

        /// <summary>
        /// Builds the department map from scratch on each call: every listed department gets the
        /// members of its municipality enum as anonymous objects with Id, Name and Description, and
        /// Otro gets a null entry. GetSalvadorDepartments calls it once and keeps the result.
        /// </summary>
        public static Dictionary<enumSalvadorDepartamento, List<object>> InitializeSalvadorDepartments()
        {
            // Each department is tied to its own municipality enum type; a department left out
            // here has no map entry, so ValidateDepartamentoMunicipio returns false for it and
            // GetMunicipiosByDepartamento returns an empty list.
            var departamentoDictionary = new Dictionary<enumSalvadorDepartamento, Type>
            {
                { enumSalvadorDepartamento.AHUACHAPAN, typeof(enumSalvadorMunicipio_AHUACHAPAN) },
                { enumSalvadorDepartamento.SANTA_ANA, typeof(enumSalvadorMunicipio_SANTA_ANA) },
                { enumSalvadorDepartamento.SONSONATE, typeof(enumSalvadorMunicipio_SONSONATE) },
                { enumSalvadorDepartamento.CHALATENANGO, typeof(enumSalvadorMunicipio_CHALATENANGO) },
                { enumSalvadorDepartamento.LA_LIBERTAD, typeof(enumSalvadorMunicipio_LA_LIBERTAD) },
                { enumSalvadorDepartamento.SAN_SALVADOR, typeof(enumSalvadorMunicipio_SAN_SALVADOR) },
                { enumSalvadorDepartamento.CUSCATLAN, typeof(enumSalvadorMunicipio_CUSCATLAN) },
                { enumSalvadorDepartamento.LA_PAZ, typeof(enumSalvadorMunicipio_LA_PAZ) },
                { enumSalvadorDepartamento.CABANAS, typeof(enumSalvadorMunicipio_CABANAS) },
                { enumSalvadorDepartamento.SAN_VICENTE, typeof(enumSalvadorMunicipio_SAN_VICENTE) },
                { enumSalvadorDepartamento.USULUTAN, typeof(enumSalvadorMunicipio_USULUTAN) },
                { enumSalvadorDepartamento.SAN_MIGUEL, typeof(enumSalvadorMunicipio_SAN_MIGUEL) },
                { enumSalvadorDepartamento.MORAZAN, typeof(enumSalvadorMunicipio_MORAZAN) },
                { enumSalvadorDepartamento.LA_UNION, typeof(enumSalvadorMunicipio_LA_UNION) },
            };

            // Ordena el diccionario base por la clave (departamento)
            departamentoDictionary = departamentoDictionary.OrderBy(kv => kv.Key.ToString())
                                                           .ToDictionary(kv => kv.Key, kv => kv.Value);

            var newDictionary = new Dictionary<enumSalvadorDepartamento, List<object>>();

            foreach (var departamentoKVP in departamentoDictionary)
            {
                // Description falls back to the member name when the field has no
                // DescriptionAttribute, so every item has non-null text to sort and match on; Id
                // holds the member's integer value.
                var municipioType = departamentoKVP.Value;

                // Ordena por la descripción del municipio
                var sortedList = Enum.GetValues(municipioType)
                           .Cast<Enum>()
                           .Select(m => new
                           {
                               Id = Convert.ToInt32(m),
                               Name = m.ToString(),
                               Description = municipioType.GetField(m.ToString())
                                                       ?.GetCustomAttributes(typeof(DescriptionAttribute), false)
                                                       .Cast<DescriptionAttribute>()
                                                       .FirstOrDefault()?.Description
                                                       ?? m.ToString()
                           })
                           .OrderBy(m => m.Description)
                           .ToList<object>();

                newDictionary[departamentoKVP.Key] = sortedList;
            }

            // Otro is stored with a null list rather than an empty one, which is why both readers
            // test for null after TryGetValue.
            newDictionary[enumSalvadorDepartamento.Otro] = null;

            return newDictionary;
        }
        #endregion

        /// <summary>
        /// Obtiene un diccionario nombre de país -> código de país, a partir de las cadenas
        /// Description con el formato "GT-Guatemala"
        /// </summary>
        public static ConcurrentDictionary<string, string> GetPaisCodeDictionary()
        {

            // The field is read without a lock, so two first callers may each build a dictionary;
            // whichever is stored last is kept, and both have the same contents.
            if (_paisCodeCache != null)
                return _paisCodeCache;
            // Inicializar el diccionario si aún no está cargado
            var diccionario = new ConcurrentDictionary<string, string>();
            Type paisType = typeof(enumSalvadorPais);
            var paises = Enum.GetValues(paisType);

            foreach (var pais in  paises)
            {
                var field = paisType.GetField(pais.ToString());
                var attribute = field?.GetCustomAttributes(typeof(DescriptionAttribute), false)
                    .Cast<DescriptionAttribute>()
                    .FirstOrDefault();

                if (attribute != null)
                {
                    // Splits on every hyphen and uses only the first two pieces: "GT-Guatemala"
                    // stores key "Guatemala" with value "GT", a description with no hyphen is
                    // skipped, and text after a second hyphen is dropped.
                    var valores = attribute.Description.Split('-');
                    if (valores.Length < 2)
                        continue;
                    var nombre = valores[1].Trim();
                    var codigo = valores[0].Trim();
                    // Keyed by name, so a later member with the same name overwrites the earlier
                    // code.
                    diccionario[nombre] = codigo;
                }
            }
            _paisCodeCache = diccionario;
            return _paisCodeCache;
        }

    }


    
    /// <summary>
    /// Reads a department from JSON as either a quoted number such as "06" or a bare number, and
    /// writes it back as a two-digit string. Undeclared numbers, non-numeric strings and other
    /// token types all read as Otro rather than throwing.
    /// </summary>
    public class DepartamentoEnumConverter : JsonConverter<enumSalvadorDepartamento?>
    {
        public override enumSalvadorDepartamento? Read(ref Utf8JsonReader reader, Type typeToConvert, JsonSerializerOptions options)
        {
            if (reader.TokenType == JsonTokenType.String)
            {
                string stringValue = reader.GetString();
                // int.TryParse accepts the leading zero, so "06" parses to 6 before Enum.IsDefined
                // checks that it is a declared member.
                if (int.TryParse(stringValue, out int intValue) &&
                    Enum.IsDefined(typeof(enumSalvadorDepartamento), intValue))
                {
                    return (enumSalvadorDepartamento)intValue;
                }
            }
            else if (reader.TokenType == JsonTokenType.Number)
            {
                // TryGetInt32 fails for fractional or out-of-range numbers, which then fall
                // through to the Otro default.
                if (reader.TryGetInt32(out int intValue) &&
                    Enum.IsDefined(typeof(enumSalvadorDepartamento), intValue))
                {
                    return (enumSalvadorDepartamento)intValue;
                }
            }

            // Valor por defecto si no pasa la validación
            return enumSalvadorDepartamento.Otro;
        }

        public override void Write(Utf8JsonWriter writer, enumSalvadorDepartamento? value, JsonSerializerOptions options)
        {
            if (value.HasValue)
            {
                // Writes the value as a quoted, zero-padded string, so 6 goes out as "06", a form
                // Read accepts.
                writer.WriteStringValue(((int)value.Value).ToString("D2"));
            }
            else
            {
                writer.WriteNullValue();
            }
        }
    }
    /// <summary>
    /// Same reading and writing rules as DepartamentoEnumConverter, except that input failing the
    /// checks becomes Pruebas.
    /// </summary>
    public class AmbienteEnumConverter : JsonConverter<enumAmbiente?>
    {
        public override enumAmbiente? Read(ref Utf8JsonReader reader, Type typeToConvert, JsonSerializerOptions options)
        {
            if (reader.TokenType == JsonTokenType.String)
            {
                string stringValue = reader.GetString();
                if (int.TryParse(stringValue, out int intValue) &&
                    Enum.IsDefined(typeof(enumAmbiente), intValue))
                {
                    return (enumAmbiente)intValue;
                }
            }
            else if (reader.TokenType == JsonTokenType.Number)
            {
                if (reader.TryGetInt32(out int intValue) &&
                    Enum.IsDefined(typeof(enumAmbiente), intValue))
                {
                    return (enumAmbiente)intValue;
                }
            }

            // Valor por defecto si no pasa la validación
            return enumAmbiente.Pruebas;
        }

        public override void Write(Utf8JsonWriter writer, enumAmbiente? value, JsonSerializerOptions options)
        {
            if (value.HasValue)
            {
                writer.WriteStringValue(((int)value.Value).ToString("D2"));
            }
            else
            {
                writer.WriteNullValue();
            }
        }
    }

    /// <summary>
    /// Same scheme again, except that input failing the checks reads as null, since default for a
    /// nullable enum is null, not the enum's zero member.
    /// </summary>
    public class TipoDteEnumConverter : JsonConverter<enumSalvadorDTEType?>
    {
        public override enumSalvadorDTEType? Read(ref Utf8JsonReader reader, Type typeToConvert, JsonSerializerOptions options)
        {
            if (reader.TokenType == JsonTokenType.String)
            {
                string stringValue = reader.GetString();
                if (int.TryParse(stringValue, out int intValue) &&
                    Enum.IsDefined(typeof(enumSalvadorDTEType), intValue))
                {
                    return (enumSalvadorDTEType)intValue;
                }
            }
            else if (reader.TokenType == JsonTokenType.Number)
            {
                if (reader.TryGetInt32(out int intValue) &&
                    Enum.IsDefined(typeof(enumSalvadorDTEType), intValue))
                {
                    return (enumSalvadorDTEType)intValue;
                }
            }

            // Valor por defecto si no pasa la validación
            return default;
        }

        public override void Write(Utf8JsonWriter writer, enumSalvadorDTEType? value, JsonSerializerOptions options)
        {
            if (value.HasValue)
            {
                // Padded the same way as ToCodeString, so a value written here matches the code
                // those extension methods produce.
                writer.WriteStringValue(((int)value.Value).ToString("D2"));
            }
            else
            {
                writer.WriteNullValue();
            }
        }
    }



}
