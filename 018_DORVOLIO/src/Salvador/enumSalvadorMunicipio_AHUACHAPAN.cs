/*
 * Declares thirteen int-backed enums, one per region named by the type's suffix, each mapping a
 * fixed number to a place whose display text sits in a System.ComponentModel.Description
 * attribute. Every enum starts at None = 0, described as "No especificado", so a variable or field
 * of any of these types that was never assigned reads as None rather than as a real place. Numbers
 * run from 1 without gaps, and each list ends with a block of members named by the suffix plus
 * NORTE, CENTRO, SUR, ESTE, OESTE or COSTA, numbered right after the last single place. Because
 * values are explicit, the number identifies a place, and the same number means different places
 * in different enums, so a stored integer is only meaningful together with its enum type. ToString
 * returns the member name with underscores, so the spaced display text can only be read from the
 * attribute through reflection.
 */
using Newtonsoft.Json;
using System.ComponentModel.DataAnnotations;

namespace DORVOLIO.Salvador
{
 /// <summary>
 /// Values 1 to 12 are single places and 13 to 15 are the AHUACHAPAN_ block. A new member takes 16
 /// so that no existing number changes meaning. Casting an integer such as 16 to this type succeeds
 /// in C# today but gives an undefined value: Enum.IsDefined returns false, ToString returns "16",
 /// and no Description attribute exists for it.
 /// </summary>
 public enum enumSalvadorMunicipio_AHUACHAPAN
    {
        /// <summary>
        /// Zero is the C# default for every enum, so an unassigned field, default(T), or the result
        /// left by a failed Enum.TryParse all land on this member. Its description is the text
        /// shown for that unset state, and a caller can test for None to tell that no place was
        /// chosen.
        /// </summary>
        [System.ComponentModel.Description("No especificado")]
        None = 0,
        /// <summary>
        /// The member named like the type suffix is 1 here, but it is 7 in CHALATENANGO, 14 in
        /// SAN_SALVADOR and 10 in SANTA_ANA, and some enums have no such member at all. Code
        /// therefore cannot find it by a fixed number.
        /// </summary>
        [System.ComponentModel.Description("AHUACHAPAN")]
        AHUACHAPAN = 1,
        [System.ComponentModel.Description("APANECA")]
        APANECA = 2,
        [System.ComponentModel.Description("ATIQUIZAYA")]
        ATIQUIZAYA = 3,
        [System.ComponentModel.Description("CONCEPCION DE ATACO")]
        CONCEPCION_DE_ATACO = 4,
        [System.ComponentModel.Description("EL REFUGIO")]
        EL_REFUGIO = 5,
        [System.ComponentModel.Description("GUAYMANGO")]
        GUAYMANGO = 6,
        [System.ComponentModel.Description("JUJUTLA")]
        JUJUTLA = 7,
        [System.ComponentModel.Description("SAN FRANCISCO MENENDEZ")]
        SAN_FRANCISCO_MENENDEZ = 8,
        [System.ComponentModel.Description("SAN LORENZO")]
        SAN_LORENZO = 9,
        [System.ComponentModel.Description("SAN PEDRO PUXTLA")]
        SAN_PEDRO_PUXTLA = 10,
        [System.ComponentModel.Description("TACUBA")]
        TACUBA = 11,
        [System.ComponentModel.Description("TURIN")]
        TURIN = 12,

        /// <summary>
        /// The grouped block starts at 13, right after TURIN = 12. Its names are the suffix plus a
        /// direction, and its descriptions use a space where the name has an underscore.
        /// </summary>
        [System.ComponentModel.Description("AHUACHAPAN NORTE")]
        AHUACHAPAN_NORTE = 13,
        [System.ComponentModel.Description("AHUACHAPAN CENTRO")]
        AHUACHAPAN_CENTRO = 14,
        [System.ComponentModel.Description("AHUACHAPAN SUR")]
        AHUACHAPAN_SUR = 15,
    }
    /// <summary>
    /// Single places run 1 to 9 and the grouped block is 10 to 11. This enum has no member named
    /// CABANAS alone, so a lookup by the suffix name through Enum.Parse throws, and Enum.TryParse
    /// returns false with None.
    /// </summary>
    public enum enumSalvadorMunicipio_CABANAS
    {
        [System.ComponentModel.Description("No especificado")]
        None = 0,
        [System.ComponentModel.Description("CINQUERA")]
        CINQUERA = 1,
        [System.ComponentModel.Description("GUACOTECTI")]
        GUACOTECTI = 2,
        [System.ComponentModel.Description("ILOBASCO")]
        ILOBASCO = 3,
        [System.ComponentModel.Description("JUTIAPA")]
        JUTIAPA = 4,
        [System.ComponentModel.Description("SAN ISIDRO")]
        SAN_ISIDRO = 5,
        [System.ComponentModel.Description("SENSUNTEPEQUE")]
        SENSUNTEPEQUE = 6,
        [System.ComponentModel.Description("TEJUTEPEQUE")]
        TEJUTEPEQUE = 7,
        [System.ComponentModel.Description("VICTORIA")]
        VICTORIA = 8,
        /// <summary>
        /// DOLORES = 9 comes after VICTORIA = 8, so numeric order is not alphabetical here. A list
        /// sorted by number shows DOLORES last, and a sorted display has to sort on the description
        /// text instead.
        /// </summary>
        [System.ComponentModel.Description("DOLORES")]
        DOLORES = 9,

        /// <summary>
        /// The description spells CABAÑAS with Ñ while the identifier uses N. Matching description
        /// text against Enum.GetName output therefore fails for these two members unless that
        /// letter is handled. For example, "CABAÑAS OESTE" with spaces turned to underscores is
        /// "CABAÑAS_OESTE", not CABANAS_OESTE.
        /// </summary>
        [System.ComponentModel.Description("CABAÑAS OESTE")]
        CABANAS_OESTE = 10,
        [System.ComponentModel.Description("CABAÑAS ESTE")]
        CABANAS_ESTE = 11,
    }
    /// <summary>
    /// This is the longest list. Single places run 1 to 33 and the grouped block is 34 to 36, so
    /// the next free number is 37.
    /// </summary>
    public enum enumSalvadorMunicipio_CHALATENANGO
    {
        [System.ComponentModel.Description("No especificado")]
        None = 0,
        [System.ComponentModel.Description("AGUA CALIENTE")]
        AGUA_CALIENTE = 1,
        [System.ComponentModel.Description("ARCATAO")]
        ARCATAO = 2,
        [System.ComponentModel.Description("AZACUALPA")]
        AZACUALPA = 3,
        [System.ComponentModel.Description("CITALA")]
        CITALA = 4,
        [System.ComponentModel.Description("COMALAPA")]
        COMALAPA = 5,
        [System.ComponentModel.Description("CONCEPCION QUEZALTEPEQUE")]
        CONCEPCION_QUEZALTEPEQUE = 6,
        [System.ComponentModel.Description("CHALATENANGO")]
        CHALATENANGO = 7,
        /// <summary>
        /// For most members the description is the name with each underscore turned into a space:
        /// DULCE_NOM_MARIA becomes "DULCE NOM MARIA". Converting by replacing '_' with ' ' gives
        /// the same text as reading the attribute, except where a description differs, as with the
        /// CABAÑAS pair.
        /// </summary>
        [System.ComponentModel.Description("DULCE NOM MARIA")]
        DULCE_NOM_MARIA = 8,
        [System.ComponentModel.Description("EL CARRIZAL")]
        EL_CARRIZAL = 9,
        [System.ComponentModel.Description("EL PARAISO")]
        EL_PARAISO = 10,
        [System.ComponentModel.Description("LA LAGUNA")]
        LA_LAGUNA = 11,
        [System.ComponentModel.Description("LA PALMA")]
        LA_PALMA = 12,
        [System.ComponentModel.Description("LA REINA")]
        LA_REINA = 13,
        [System.ComponentModel.Description("LAS VUELTAS")]
        LAS_VUELTAS = 14,
        [System.ComponentModel.Description("NOMBRE DE JESUS")]
        NOMBRE_DE_JESUS = 15,
        [System.ComponentModel.Description("NVA CONCEPCION")]
        NVA_CONCEPCION = 16,
        [System.ComponentModel.Description("NUEVA TRINIDAD")]
        NUEVA_TRINIDAD = 17,
        [System.ComponentModel.Description("OJOS DE AGUA")]
        OJOS_DE_AGUA = 18,
        [System.ComponentModel.Description("POTONICO")]
        POTONICO = 19,
        [System.ComponentModel.Description("SAN ANT LA CRUZ")]
        SAN_ANT_LA_CRUZ = 20,
        [System.ComponentModel.Description("SAN ANT RANCHOS")]
        SAN_ANT_RANCHOS = 21,
        [System.ComponentModel.Description("SAN FERNANDO")]
        SAN_FERNANDO = 22,
        [System.ComponentModel.Description("SAN FRANCISCO LEMPA")]
        SAN_FRANCISCO_LEMPA = 23,
        [System.ComponentModel.Description("SAN FRANCISCO MORAZAN")]
        SAN_FRANCISCO_MORAZAN = 24,
        [System.ComponentModel.Description("SAN IGNACIO")]
        SAN_IGNACIO = 25,
        [System.ComponentModel.Description("SAN I LABRADOR")]
        SAN_I_LABRADOR = 26,
        [System.ComponentModel.Description("SAN J CANCASQUE")]
        SAN_J_CANCASQUE = 27,
        [System.ComponentModel.Description("SAN JOSE FLORES")]
        SAN_JOSE_FLORES = 28,
        [System.ComponentModel.Description("SAN LUIS CARMEN")]
        SAN_LUIS_CARMEN = 29,
        /// <summary>
        /// The description keeps the same shortened form as the name. A search by a spelled-out
        /// place name will not match this member's text, so any lookup by text must use the exact
        /// description string.
        /// </summary>
        [System.ComponentModel.Description("SN MIG MERCEDES")]
        SN_MIG_MERCEDES = 30,
        [System.ComponentModel.Description("SAN RAFAEL")]
        SAN_RAFAEL = 31,
        [System.ComponentModel.Description("SANTA RITA")]
        SANTA_RITA = 32,
        [System.ComponentModel.Description("TEJUTLA")]
        TEJUTLA = 33,

        /// <summary>
        /// The grouped block is numbered 34 to 36, directly after TEJUTLA = 33.
        /// </summary>
        [System.ComponentModel.Description("CHALATENANGO NORTE")]
        CHALATENANGO_NORTE = 34,
        [System.ComponentModel.Description("CHALATENANGO CENTRO")]
        CHALATENANGO_CENTRO = 35,
        [System.ComponentModel.Description("CHALATENANGO SUR")]
        CHALATENANGO_SUR = 36,
    }
    /// <summary>
    /// Single places run 1 to 16 and the grouped block is 17 to 18. Like CABANAS, LA_PAZ and
    /// MORAZAN, this enum has no member named by the suffix alone.
    /// </summary>
    public enum enumSalvadorMunicipio_CUSCATLAN
    {
        [System.ComponentModel.Description("No especificado")]
        None = 0,
        [System.ComponentModel.Description("CANDELARIA")]
        CANDELARIA = 1,
        [System.ComponentModel.Description("COJUTEPEQUE")]
        COJUTEPEQUE = 2,
        [System.ComponentModel.Description("EL CARMEN")]
        EL_CARMEN = 3,
        /// <summary>
        /// EL_ROSARIO is 4 here, 2 in LA_PAZ and 7 in MORAZAN. Casting between these enums by
        /// integer therefore changes the place: (enumSalvadorMunicipio_LA_PAZ)4 is MERCED_LA_CEIBA.
        /// To move a name across enums, parse it with Enum.Parse or Enum.TryParse on the target
        /// type instead.
        /// </summary>
        [System.ComponentModel.Description("EL ROSARIO")]
        EL_ROSARIO = 4,
        [System.ComponentModel.Description("MONTE SAN JUAN")]
        MONTE_SAN_JUAN = 5,
        [System.ComponentModel.Description("ORAT CONCEPCION")]
        ORAT_CONCEPCION = 6,
        [System.ComponentModel.Description("SAN B PERULAPIA")]
        SAN_B_PERULAPIA = 7,
        [System.ComponentModel.Description("SAN CRISTOBAL")]
        SAN_CRISTOBAL = 8,
        [System.ComponentModel.Description("SAN J GUAYABAL")]
        SAN_J_GUAYABAL = 9,
        [System.ComponentModel.Description("SAN P PERULAPAN")]
        SAN_P_PERULAPAN = 10,
        [System.ComponentModel.Description("SAN RAF CEDROS")]
        SAN_RAF_CEDROS = 11,
        [System.ComponentModel.Description("SAN RAMON")]
        SAN_RAMON = 12,
        [System.ComponentModel.Description("STA C ANALQUITO")]
        STA_C_ANALQUITO = 13,
        [System.ComponentModel.Description("STA C MICHAPA")]
        STA_C_MICHAPA = 14,
        [System.ComponentModel.Description("SUCHITOTO")]
        SUCHITOTO = 15,
        [System.ComponentModel.Description("TENANCINGO")]
        TENANCINGO = 16,
        /// <summary>
        /// The grouped members follow SUCHITOTO's neighbour TENANCINGO = 16 with no blank line, but
        /// they still form the trailing block, numbered 17 and 18.
        /// </summary>
        [System.ComponentModel.Description("CUSCATLAN NORTE")]
        CUSCATLAN_NORTE = 17,
        [System.ComponentModel.Description("CUSCATLAN SUR")]
        CUSCATLAN_SUR = 18,
    }
    /// <summary>
    /// Single places run 1 to 22, and six grouped members follow at 23 to 28. This is the only enum
    /// with a COSTA member, so code listing the possible direction suffixes cannot take the set
    /// from another enum.
    /// </summary>
    public enum enumSalvadorMunicipio_LA_LIBERTAD
    {
        [System.ComponentModel.Description("No especificado")]
        None = 0,
        [System.ComponentModel.Description("ANTGO CUSCATLAN")]
        ANTGO_CUSCATLAN = 1,
        [System.ComponentModel.Description("CIUDAD ARCE")]
        CIUDAD_ARCE = 2,
        [System.ComponentModel.Description("COLON")]
        COLON = 3,
        [System.ComponentModel.Description("COMASAGUA")]
        COMASAGUA = 4,
        [System.ComponentModel.Description("CHILTIUPAN")]
        CHILTIUPAN = 5,
        [System.ComponentModel.Description("HUIZUCAR")]
        HUIZUCAR = 6,
        [System.ComponentModel.Description("JAYAQUE")]
        JAYAQUE = 7,
        [System.ComponentModel.Description("JICALAPA")]
        JICALAPA = 8,
        [System.ComponentModel.Description("LA LIBERTAD")]
        LA_LIBERTAD = 9,
        [System.ComponentModel.Description("NUEVO CUSCATLAN")]
        NUEVO_CUSCATLAN = 10,
        /// <summary>
        /// SANTA_TECLA = 11 comes before QUEZALTEPEQUE = 12, so the numbers do not follow
        /// alphabetical order of the names or descriptions.
        /// </summary>
        [System.ComponentModel.Description("SANTA TECLA")]
        SANTA_TECLA = 11,
        [System.ComponentModel.Description("QUEZALTEPEQUE")]
        QUEZALTEPEQUE = 12,
        [System.ComponentModel.Description("SACACOYO")]
        SACACOYO = 13,
        [System.ComponentModel.Description("SN J VILLANUEVA")]
        SN_J_VILLANUEVA = 14,
        [System.ComponentModel.Description("SAN JUAN OPICO")]
        SAN_JUAN_OPICO = 15,
        [System.ComponentModel.Description("SAN MATIAS")]
        SAN_MATIAS = 16,
        [System.ComponentModel.Description("SAN P TACACHICO")]
        SAN_P_TACACHICO = 17,
        [System.ComponentModel.Description("TAMANIQUE")]
        TAMANIQUE = 18,
        [System.ComponentModel.Description("TALNIQUE")]
        TALNIQUE = 19,
        [System.ComponentModel.Description("TEOTEPEQUE")]
        TEOTEPEQUE = 20,
        [System.ComponentModel.Description("TEPECOYO")]
        TEPECOYO = 21,
        [System.ComponentModel.Description("ZARAGOZA")]
        ZARAGOZA = 22,


        /// <summary>
        /// Two blank lines separate the singles from the grouped block, and numbering continues at
        /// 23 right after ZARAGOZA = 22.
        /// </summary>
        [System.ComponentModel.Description("LA LIBERTAD NORTE")]
        LA_LIBERTAD_NORTE = 23,
        [System.ComponentModel.Description("LA LIBERTAD CENTRO")]
        LA_LIBERTAD_CENTRO = 24,
        [System.ComponentModel.Description("LA LIBERTAD OESTE")]
        LA_LIBERTAD_OESTE = 25,
        [System.ComponentModel.Description("LA LIBERTAD ESTE")]
        LA_LIBERTAD_ESTE = 26,
        /// <summary>
        /// LA_LIBERTAD_COSTA = 27 sits between ESTE and SUR. The order within the block varies
        /// between enums, so no direction has a fixed offset from the block start.
        /// </summary>
        [System.ComponentModel.Description("LA LIBERTAD COSTA")]
        LA_LIBERTAD_COSTA = 27,
        [System.ComponentModel.Description("LA LIBERTAD SUR")]
        LA_LIBERTAD_SUR = 28,
    }

    /// <summary>
    /// Single places run 1 to 22 and the grouped block is 23 to 25. There is no member named
    /// LA_PAZ, so the suffix alone does not parse to a value.
    /// </summary>
    public enum enumSalvadorMunicipio_LA_PAZ
    {
        [System.ComponentModel.Description("No especificado")]
        None = 0,
        [System.ComponentModel.Description("CUYULTITAN")]
        CUYULTITAN = 1,
        /// <summary>
        /// EL_ROSARIO = 2 here, 4 in CUSCATLAN and 7 in MORAZAN, so the same name stored as an
        /// integer decodes differently depending on which enum it is cast to.
        /// </summary>
        [System.ComponentModel.Description("EL ROSARIO")]
        EL_ROSARIO = 2,
        [System.ComponentModel.Description("JERUSALEN")]
        JERUSALEN = 3,
        [System.ComponentModel.Description("MERCED LA CEIBA")]
        MERCED_LA_CEIBA = 4,
        [System.ComponentModel.Description("OLOCUILTA")]
        OLOCUILTA = 5,
        [System.ComponentModel.Description("PARAISO OSORIO")]
        PARAISO_OSORIO = 6,
        [System.ComponentModel.Description("SN ANT MASAHUAT")]
        SN_ANT_MASAHUAT = 7,
        [System.ComponentModel.Description("SAN EMIGDIO")]
        SAN_EMIGDIO = 8,
        [System.ComponentModel.Description("SN FCO CHINAMEC")]
        SN_FCO_CHINAMEC = 9,
        [System.ComponentModel.Description("SAN J NONUALCO")]
        SAN_J_NONUALCO = 10,
        [System.ComponentModel.Description("SAN JUAN TALPA")]
        SAN_JUAN_TALPA = 11,
        [System.ComponentModel.Description("SAN JUAN TEPEZONTES")]
        SAN_JUAN_TEPEZONTES = 12,
        [System.ComponentModel.Description("SAN LUIS TALPA")]
        SAN_LUIS_TALPA = 13,
        [System.ComponentModel.Description("SAN MIGUEL TEPEZONTES")]
        SAN_MIGUEL_TEPEZONTES = 14,
        [System.ComponentModel.Description("SAN PEDRO MASAHUAT")]
        SAN_PEDRO_MASAHUAT = 15,
        [System.ComponentModel.Description("SAN PEDRO NONUALCO")]
        SAN_PEDRO_NONUALCO = 16,
        [System.ComponentModel.Description("SAN R OBRAJUELO")]
        SAN_R_OBRAJUELO = 17,
        [System.ComponentModel.Description("STA MA OSTUMA")]
        STA_MA_OSTUMA = 18,
        [System.ComponentModel.Description("STGO NONUALCO")]
        STGO_NONUALCO = 19,
        [System.ComponentModel.Description("TAPALHUACA")]
        TAPALHUACA = 20,
        [System.ComponentModel.Description("ZACATECOLUCA")]
        ZACATECOLUCA = 21,
        /// <summary>
        /// SN_LUIS_LA_HERR = 22 follows ZACATECOLUCA = 21, so it sits last among the singles rather
        /// than in alphabetical position.
        /// </summary>
        [System.ComponentModel.Description("SN LUIS LA HERR")]
        SN_LUIS_LA_HERR = 22,


        /// <summary>
        /// The grouped block holds OESTE, CENTRO and ESTE at 23 to 25. There is no NORTE or SUR
        /// member in this enum.
        /// </summary>
        [System.ComponentModel.Description("LA PAZ OESTE")]
        LA_PAZ_OESTE = 23,
        [System.ComponentModel.Description("LA PAZ CENTRO")]
        LA_PAZ_CENTRO = 24,
        [System.ComponentModel.Description("LA PAZ ESTE")]
        LA_PAZ_ESTE = 25,
    }
    /// <summary>
    /// Single places run 1 to 18, with LA_UNION = 8 among them. The grouped block is 19 to 20.
    /// </summary>
    public enum enumSalvadorMunicipio_LA_UNION
    {
        [System.ComponentModel.Description("No especificado")]
        None = 0,
        [System.ComponentModel.Description("ANAMOROS")]
        ANAMOROS = 1,
        [System.ComponentModel.Description("BOLIVAR")]
        BOLIVAR = 2,
        [System.ComponentModel.Description("CONCEP DE OTE")]
        CONCEP_DE_OTE = 3,
        [System.ComponentModel.Description("CONCHAGUA")]
        CONCHAGUA = 4,
        /// <summary>
        /// EL_CARMEN is 5 here and 3 in CUSCATLAN. (enumSalvadorMunicipio_CUSCATLAN)5 is
        /// MONTE_SAN_JUAN, not EL_CARMEN.
        /// </summary>
        [System.ComponentModel.Description("EL CARMEN")]
        EL_CARMEN = 5,
        [System.ComponentModel.Description("EL SAUCE")]
        EL_SAUCE = 6,
        [System.ComponentModel.Description("INTIPUCA")]
        INTIPUCA = 7,
        [System.ComponentModel.Description("LA UNION")]
        LA_UNION = 8,
        [System.ComponentModel.Description("LISLIQUE")]
        LISLIQUE = 9,
        [System.ComponentModel.Description("MEANG DEL GOLFO")]
        MEANG_DEL_GOLFO = 10,
        [System.ComponentModel.Description("NUEVA ESPARTA")]
        NUEVA_ESPARTA = 11,
        [System.ComponentModel.Description("PASAQUINA")]
        PASAQUINA = 12,
        [System.ComponentModel.Description("POLOROS")]
        POLOROS = 13,
        [System.ComponentModel.Description("SAN ALEJO")]
        SAN_ALEJO = 14,
        [System.ComponentModel.Description("SAN JOSE")]
        SAN_JOSE = 15,
        [System.ComponentModel.Description("SANTA ROSA LIMA")]
        SANTA_ROSA_LIMA = 16,
        [System.ComponentModel.Description("YAYANTIQUE")]
        YAYANTIQUE = 17,
        [System.ComponentModel.Description("YUCUAIQUIN")]
        YUCUAIQUIN = 18,


        /// <summary>
        /// The grouped block holds only NORTE and SUR, numbered 19 and 20.
        /// </summary>
        [System.ComponentModel.Description("LA UNION NORTE")]
        LA_UNION_NORTE = 19,
        [System.ComponentModel.Description("LA UNION SUR")]
        LA_UNION_SUR = 20,
    }
    /// <summary>
    /// Single places run 1 to 26 and the grouped block is 27 to 28. There is no member named
    /// MORAZAN alone.
    /// </summary>
    public enum enumSalvadorMunicipio_MORAZAN
    {
        [System.ComponentModel.Description("No especificado")]
        None = 0,
        [System.ComponentModel.Description("ARAMBALA")]
        ARAMBALA = 1,
        [System.ComponentModel.Description("CACAOPERA")]
        CACAOPERA = 2,
        [System.ComponentModel.Description("CORINTO")]
        CORINTO = 3,
        [System.ComponentModel.Description("CHILANGA")]
        CHILANGA = 4,
        [System.ComponentModel.Description("DELIC DE CONCEP")]
        DELIC_DE_CONCEP = 5,
        [System.ComponentModel.Description("EL DIVISADERO")]
        EL_DIVISADERO = 6,
        /// <summary>
        /// EL_ROSARIO = 7 here, the third different value for this name across the enums shown.
        /// </summary>
        [System.ComponentModel.Description("EL ROSARIO")]
        EL_ROSARIO = 7,
        [System.ComponentModel.Description("GUALOCOCTI")]
        GUALOCOCTI = 8,
        [System.ComponentModel.Description("GUATAJIAGUA")]
        GUATAJIAGUA = 9,
        [System.ComponentModel.Description("JOATECA")]
        JOATECA = 10,
        [System.ComponentModel.Description("JOCOAITIQUE")]
        JOCOAITIQUE = 11,
        [System.ComponentModel.Description("JOCORO")]
        JOCORO = 12,
        [System.ComponentModel.Description("LOLOTIQUILLO")]
        LOLOTIQUILLO = 13,
        [System.ComponentModel.Description("MEANGUERA")]
        MEANGUERA = 14,
        [System.ComponentModel.Description("OSICALA")]
        OSICALA = 15,
        [System.ComponentModel.Description("PERQUIN")]
        PERQUIN = 16,
        [System.ComponentModel.Description("SAN CARLOS")]
        SAN_CARLOS = 17,
        /// <summary>
        /// SAN_FERNANDO is 18 here and 22 in CHALATENANGO.
        /// </summary>
        [System.ComponentModel.Description("SAN FERNANDO")]
        SAN_FERNANDO = 18,
        [System.ComponentModel.Description("SAN FCO GOTERA")]
        SAN_FCO_GOTERA = 19,
        /// <summary>
        /// SAN_ISIDRO is 20 here and 5 in CABANAS, so (enumSalvadorMunicipio_CABANAS)20 is
        /// undefined rather than SAN_ISIDRO.
        /// </summary>
        [System.ComponentModel.Description("SAN ISIDRO")]
        SAN_ISIDRO = 20,
        [System.ComponentModel.Description("SAN SIMON")]
        SAN_SIMON = 21,
        [System.ComponentModel.Description("SENSEMBRA")]
        SENSEMBRA = 22,
        [System.ComponentModel.Description("SOCIEDAD")]
        SOCIEDAD = 23,
        [System.ComponentModel.Description("TOROLA")]
        TOROLA = 24,
        [System.ComponentModel.Description("YAMABAL")]
        YAMABAL = 25,
        [System.ComponentModel.Description("YOLOAIQUIN")]
        YOLOAIQUIN = 26,

        [System.ComponentModel.Description("MORAZAN NORTE")]
        MORAZAN_NORTE = 27,
        [System.ComponentModel.Description("MORAZAN SUR")]
        MORAZAN_SUR = 28,
    }
    /// <summary>
    /// Single places run 1 to 13, with SANTA_ANA = 10 among them, and the grouped block is 14 to
    /// 17. A prefix test on the name "SANTA_ANA" matches five members: SANTA_ANA itself plus the
    /// four grouped ones. Telling them apart requires an exact comparison.
    /// </summary>
    public enum enumSalvadorMunicipio_SANTA_ANA
    {
        [System.ComponentModel.Description("No especificado")]
        None = 0,
        [System.ComponentModel.Description("CANDELARIA DE LA FRONTERA")]
        CANDELARIA_DE_LA_FRONTERA = 1,
        [System.ComponentModel.Description("COATEPEQUE")]
        COATEPEQUE = 2,
        [System.ComponentModel.Description("CHALCHUAPA")]
        CHALCHUAPA = 3,
        [System.ComponentModel.Description("EL CONGO")]
        EL_CONGO = 4,
        [System.ComponentModel.Description("EL PORVENIR")]
        EL_PORVENIR = 5,
        [System.ComponentModel.Description("MASAHUAT")]
        MASAHUAT = 6,
        [System.ComponentModel.Description("METAPAN")]
        METAPAN = 7,
        [System.ComponentModel.Description("SAN ANTONIO PAJONAL")]
        SAN_ANTONIO_PAJONAL = 8,
        [System.ComponentModel.Description("SAN SEBASTIAN SALITRILLO")]
        SAN_SEBASTIAN_SALITRILLO = 9,
        [System.ComponentModel.Description("SANTA ANA")]
        SANTA_ANA = 10,
        /// <summary>
        /// The description holds the same shortened text as the name, not a full spelling, so text
        /// matching must use the attribute value as written.
        /// </summary>
        [System.ComponentModel.Description("STA ROSA GUACHI")]
        STA_ROSA_GUACHI = 11,
        [System.ComponentModel.Description("STGO D LA FRONT")]
        STGO_D_LA_FRONT = 12,
        [System.ComponentModel.Description("TEXISTEPEQUE")]
        TEXISTEPEQUE = 13,

        /// <summary>
        /// The grouped block covers NORTE, CENTRO, ESTE and OESTE at 14 to 17. This enum has no SUR
        /// member.
        /// </summary>
        [System.ComponentModel.Description("SANTA ANA NORTE")]
        SANTA_ANA_NORTE = 14,
        [System.ComponentModel.Description("SANTA ANA CENTRO")]
        SANTA_ANA_CENTRO = 15,
        [System.ComponentModel.Description("SANTA ANA ESTE")]
        SANTA_ANA_ESTE = 16,
        [System.ComponentModel.Description("SANTA ANA OESTE")]
        SANTA_ANA_OESTE = 17,
    }
    /// <summary>
    /// Single places run 1 to 20, with SAN_MIGUEL = 17 among them, and the grouped block is 21 to
    /// 23.
    /// </summary>
    public enum enumSalvadorMunicipio_SAN_MIGUEL
    {
        [System.ComponentModel.Description("No especificado")]
        None = 0,
        [System.ComponentModel.Description("CAROLINA")]
        CAROLINA = 1,
        [System.ComponentModel.Description("CIUDAD BARRIOS")]
        CIUDAD_BARRIOS = 2,
        [System.ComponentModel.Description("COMACARAN")]
        COMACARAN = 3,
        [System.ComponentModel.Description("CHAPELTIQUE")]
        CHAPELTIQUE = 4,
        [System.ComponentModel.Description("CHINAMECA")]
        CHINAMECA = 5,
        [System.ComponentModel.Description("CHIRILAGUA")]
        CHIRILAGUA = 6,
        [System.ComponentModel.Description("EL TRANSITO")]
        EL_TRANSITO = 7,
        [System.ComponentModel.Description("LOLOTIQUE")]
        LOLOTIQUE = 8,
        [System.ComponentModel.Description("MONCAGUA")]
        MONCAGUA = 9,
        [System.ComponentModel.Description("NUEVA GUADALUPE")]
        NUEVA_GUADALUPE = 10,
        [System.ComponentModel.Description("NVO EDEN S JUAN")]
        NVO_EDEN_S_JUAN = 11,
        [System.ComponentModel.Description("QUELEPA")]
        QUELEPA = 12,
        [System.ComponentModel.Description("SAN ANT D MOSCO")]
        SAN_ANT_D_MOSCO = 13,
        [System.ComponentModel.Description("SAN GERARDO")]
        SAN_GERARDO = 14,
        [System.ComponentModel.Description("SAN JORGE")]
        SAN_JORGE = 15,
        [System.ComponentModel.Description("SAN LUIS REINA")]
        SAN_LUIS_REINA = 16,
        [System.ComponentModel.Description("SAN MIGUEL")]
        SAN_MIGUEL = 17,
        [System.ComponentModel.Description("SAN RAF ORIENTE")]
        SAN_RAF_ORIENTE = 18,
        [System.ComponentModel.Description("SESORI")]
        SESORI = 19,
        [System.ComponentModel.Description("ULUAZAPA")]
        ULUAZAPA = 20,

        /// <summary>
        /// The grouped block holds NORTE, CENTRO and OESTE. This enum has no SUR or ESTE member, so
        /// a loop over direction suffixes must skip names that fail to parse.
        /// </summary>
        [System.ComponentModel.Description("SAN MIGUEL NORTE")]
        SAN_MIGUEL_NORTE = 21,
        [System.ComponentModel.Description("SAN MIGUEL CENTRO")]
        SAN_MIGUEL_CENTRO = 22,
        [System.ComponentModel.Description("SAN MIGUEL OESTE")]
        SAN_MIGUEL_OESTE = 23,
    }
    /// <summary>
    /// Single places run 1 to 19, with SAN_SALVADOR = 14 among them. Five grouped members follow at
    /// 20 to 24, covering NORTE, OESTE, ESTE, CENTRO and SUR.
    /// </summary>
    public enum enumSalvadorMunicipio_SAN_SALVADOR
    {
        [System.ComponentModel.Description("No especificado")]
        None = 0,
        [System.ComponentModel.Description("AGUILARES")]
        AGUILARES = 1,
        [System.ComponentModel.Description("APOPA")]
        APOPA = 2,
        [System.ComponentModel.Description("AYUTUXTEPEQUE")]
        AYUTUXTEPEQUE = 3,
        [System.ComponentModel.Description("CUSCATANCINGO")]
        CUSCATANCINGO = 4,
        [System.ComponentModel.Description("EL PAISNAL")]
        EL_PAISNAL = 5,
        [System.ComponentModel.Description("GUAZAPA")]
        GUAZAPA = 6,
        [System.ComponentModel.Description("ILOPANGO")]
        ILOPANGO = 7,
        [System.ComponentModel.Description("MEJICANOS")]
        MEJICANOS = 8,
        [System.ComponentModel.Description("NEJAPA")]
        NEJAPA = 9,
        [System.ComponentModel.Description("PANCHIMALCO")]
        PANCHIMALCO = 10,
        [System.ComponentModel.Description("ROSARIO DE MORA")]
        ROSARIO_DE_MORA = 11,
        [System.ComponentModel.Description("SAN MARCOS")]
        SAN_MARCOS = 12,
        [System.ComponentModel.Description("SAN MARTIN")]
        SAN_MARTIN = 13,
        [System.ComponentModel.Description("SAN SALVADOR")]
        SAN_SALVADOR = 14,
        [System.ComponentModel.Description("STG TEXACUANGOS")]
        STG_TEXACUANGOS = 15,
        [System.ComponentModel.Description("SANTO TOMAS")]
        SANTO_TOMAS = 16,
        [System.ComponentModel.Description("SOYAPANGO")]
        SOYAPANGO = 17,
        [System.ComponentModel.Description("TONACATEPEQUE")]
        TONACATEPEQUE = 18,
        /// <summary>
        /// CIUDAD_DELGADO = 19 follows TONACATEPEQUE = 18, out of alphabetical order, and the
        /// grouped block starts immediately after it at 20 with no blank line.
        /// </summary>
        [System.ComponentModel.Description("CIUDAD DELGADO")]
        CIUDAD_DELGADO = 19,
        [System.ComponentModel.Description("SAN SALVADOR NORTE")]
        SAN_SALVADOR_NORTE = 20,
        [System.ComponentModel.Description("SAN SALVADOR OESTE")]
        SAN_SALVADOR_OESTE = 21,
        [System.ComponentModel.Description("SAN SALVADOR ESTE")]
        SAN_SALVADOR_ESTE = 22,
        [System.ComponentModel.Description("SAN SALVADOR CENTRO")]
        SAN_SALVADOR_CENTRO = 23,
        [System.ComponentModel.Description("SAN SALVADOR SUR")]
        SAN_SALVADOR_SUR = 24,
    }
    /// <summary>
    /// Single places run 1 to 13, with SAN_VICENTE = 10 among them. The grouped block is 14 to 15.
    /// </summary>
    public enum enumSalvadorMunicipio_SAN_VICENTE
    {
        [System.ComponentModel.Description("No especificado")]
        None = 0,
        [System.ComponentModel.Description("APASTEPEQUE")]
        APASTEPEQUE = 1,
        [System.ComponentModel.Description("GUADALUPE")]
        GUADALUPE = 2,
        [System.ComponentModel.Description("SAN CAY ISTEPEQ")]
        SAN_CAY_ISTEPEQ = 3,
        [System.ComponentModel.Description("SANTA CLARA")]
        SANTA_CLARA = 4,
        [System.ComponentModel.Description("SANTO DOMINGO")]
        SANTO_DOMINGO = 5,
        [System.ComponentModel.Description("SN EST CATARINA")]
        SN_EST_CATARINA = 6,
        [System.ComponentModel.Description("SAN ILDEFONSO")]
        SAN_ILDEFONSO = 7,
        /// <summary>
        /// SAN_LORENZO is 8 here and 9 in AHUACHAPAN, another name whose number depends on its
        /// enum.
        /// </summary>
        [System.ComponentModel.Description("SAN LORENZO")]
        SAN_LORENZO = 8,
        [System.ComponentModel.Description("SAN SEBASTIAN")]
        SAN_SEBASTIAN = 9,
        [System.ComponentModel.Description("SAN VICENTE")]
        SAN_VICENTE = 10,
        [System.ComponentModel.Description("TECOLUCA")]
        TECOLUCA = 11,
        [System.ComponentModel.Description("TEPETITAN")]
        TEPETITAN = 12,
        [System.ComponentModel.Description("VERAPAZ")]
        VERAPAZ = 13,


        /// <summary>
        /// Two blank lines separate the singles from the grouped block, which holds NORTE and SUR
        /// at 14 and 15.
        /// </summary>
        [System.ComponentModel.Description("SAN VICENTE NORTE")]
        SAN_VICENTE_NORTE = 14,
        [System.ComponentModel.Description("SAN VICENTE SUR")]
        SAN_VICENTE_SUR = 15,
    }

    /// <summary>
    /// Single places run 1 to 16, with SONSONATE = 15 among them. The grouped block covers NORTE,
    /// CENTRO, ESTE and OESTE at 17 to 20.
    /// </summary>
    public enum enumSalvadorMunicipio_SONSONATE
    {
        [System.ComponentModel.Description("No especificado")]
        None = 0,
        [System.ComponentModel.Description("ACAJUTLA")]
        ACAJUTLA = 1,
        [System.ComponentModel.Description("ARMENIA")]
        ARMENIA = 2,
        [System.ComponentModel.Description("CALUCO")]
        CALUCO = 3,
        [System.ComponentModel.Description("CUISNAHUAT")]
        CUISNAHUAT = 4,
        /// <summary>
        /// STA_I_ISHUATAN = 5 sits between CUISNAHUAT and IZALCO, so its position does not follow
        /// the first letter of its name or description.
        /// </summary>
        [System.ComponentModel.Description("STA I ISHUATAN")]
        STA_I_ISHUATAN = 5,
        [System.ComponentModel.Description("IZALCO")]
        IZALCO = 6,
        [System.ComponentModel.Description("JUAYUA")]
        JUAYUA = 7,
        [System.ComponentModel.Description("NAHUIZALCO")]
        NAHUIZALCO = 8,
        [System.ComponentModel.Description("NAHULINGO")]
        NAHULINGO = 9,
        [System.ComponentModel.Description("SALCOATITAN")]
        SALCOATITAN = 10,
        [System.ComponentModel.Description("SAN ANTONIO DEL MONTE")]
        SAN_ANTONIO_DEL_MONTE = 11,
        [System.ComponentModel.Description("SAN JULIAN")]
        SAN_JULIAN = 12,
        [System.ComponentModel.Description("STA C MASAHUAT")]
        STA_C_MASAHUAT = 13,
        [System.ComponentModel.Description("SANTO DOMINGO GUZMAN")]
        SANTO_DOMINGO_GUZMAN = 14,
        [System.ComponentModel.Description("SONSONATE")]
        SONSONATE = 15,
        [System.ComponentModel.Description("SONZACATE")]
        SONZACATE = 16,

        [System.ComponentModel.Description("SONSONATE NORTE")]
        SONSONATE_NORTE = 17,
        [System.ComponentModel.Description("SONSONATE CENTRO")]
        SONSONATE_CENTRO = 18,
        [System.ComponentModel.Description("SONSONATE ESTE")]
        SONSONATE_ESTE = 19,
        /// <summary>
        /// This is the highest value in this enum, so a new member here would take 21, keeping
        /// every existing number unchanged.
        /// </summary>
        [System.ComponentModel.Description("SONSONATE OESTE")]
        SONSONATE_OESTE = 20,
    }
}
