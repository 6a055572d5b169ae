// Types of the tax agency's public VERI*FACTU schemas (SuministroInformacion.xsd, SuministroLR.xsd,
// RespuestaSuministro.xsd, ConsultaLR.xsd, RespuestaConsultaLR.xsd) that the generated classes beside
// this file and the engine (Schemas/VeriFactu) name but no file of Back end holds. Written from the
// published schemas' names and values; only the members the callers use.
using System.Xml.Serialization;

namespace VellaLio.Taxes.Schemas.VeriFactu_1_0_1
{
    /// <summary>
    /// One namespace string per agency schema. A type's XmlType namespace says which schema it
    /// belongs to, and since no element here sets Form, each element takes the namespace of the
    /// type that declares it.
    /// </summary>
    internal static class EsquemaNs
    {
        internal const string SF = "https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/tike/cont/ws/SuministroInformacion.xsd";
        internal const string LR = "https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/tike/cont/ws/SuministroLR.xsd";
        internal const string RespSum = "https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/tike/cont/ws/RespuestaSuministro.xsd";
        internal const string ConsLR = "https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/tike/cont/ws/ConsultaLR.xsd";
        internal const string RespConsLR = "https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/tike/cont/ws/RespuestaConsultaLR.xsd";
    }

    /// <summary>
    /// Single member and default at once, so an unset IDVersion is written as 1.0.
    /// </summary>
    [XmlType(Namespace = EsquemaNs.SF)] public enum VersionType { [XmlEnum("1.0")] Item10 }
    [XmlType(Namespace = EsquemaNs.SF)] public enum SiNoType { S, N }
    [XmlType(Namespace = EsquemaNs.SF)] public enum IndicadorRepresentanteType { S }
    [XmlType(Namespace = EsquemaNs.SF)] public enum MostrarNombreRazonEmisorType { S, N }
    [XmlType(Namespace = EsquemaNs.SF)] public enum MostrarSistemaInformaticoType { S, N }
    [XmlType(Namespace = EsquemaNs.SF)] public enum SubsanacionType { S, N }
    /// <summary>
    /// The first member is the value an unset property holds: N here, whereas SubsanacionType
    /// starts with S.
    /// </summary>
    [XmlType(Namespace = EsquemaNs.SF)] public enum RechazoPrevioType { N, S, X }
    [XmlType(Namespace = EsquemaNs.SF)] public enum RechazoPrevioAnulacionType { N, S }
    [XmlType(Namespace = EsquemaNs.SF)] public enum SinRegistroPrevioType { S, N }
    [XmlType(Namespace = EsquemaNs.SF)] public enum GeneradoPorType { E, D, T }
    [XmlType(Namespace = EsquemaNs.SF)] public enum ClaveTipoRectificativaType { S, I }
    [XmlType(Namespace = EsquemaNs.SF)] public enum SimplificadaCualificadaType { S, N }
    [XmlType(Namespace = EsquemaNs.SF)] public enum CompletaSinDestinatarioType { S, N }
    [XmlType(Namespace = EsquemaNs.SF)] public enum MacrodatoType { S, N }
    [XmlType(Namespace = EsquemaNs.SF)] public enum TercerosODestinatarioType { D, T }
    [XmlType(Namespace = EsquemaNs.SF)] public enum CuponType { S, N }
    [XmlType(Namespace = EsquemaNs.SF)] public enum TipoHuellaType { [XmlEnum("01")] Item01 }
    [XmlType(Namespace = EsquemaNs.SF)] public enum IncidenciaType { S, N }
    [XmlType(Namespace = EsquemaNs.SF)] public enum FinRequerimientoType { S, N }
    /// <summary>
    /// Only the four codes mapped here can be read; any other code in a document makes Deserialize
    /// throw InvalidOperationException.
    /// </summary>
    [XmlType(Namespace = EsquemaNs.SF)] public enum ImpuestoType { [XmlEnum("01")] Item01, [XmlEnum("02")] Item02, [XmlEnum("03")] Item03, [XmlEnum("05")] Item05 }
    [XmlType(Namespace = EsquemaNs.SF)] public enum CalificacionOperacionType { S1, S2, N1, N2 }
    [XmlType(Namespace = EsquemaNs.SF)] public enum OperacionExentaType { E1, E2, E3, E4, E5, E6 }
    /// <summary>
    /// C# names can't start with a digit, so each code NN is held as ItemNN and mapped back by
    /// XmlEnum.
    /// </summary>
    [XmlType(Namespace = EsquemaNs.SF)]
    public enum PersonaFisicaJuridicaIDTypeType
    {
        [XmlEnum("02")] Item02, [XmlEnum("03")] Item03, [XmlEnum("04")] Item04,
        [XmlEnum("05")] Item05, [XmlEnum("06")] Item06, [XmlEnum("07")] Item07,
    }
    [XmlType(Namespace = EsquemaNs.SF)]
    public enum IdOperacionesTrascendenciaTributariaType
    {
        [XmlEnum("01")] Item01, [XmlEnum("02")] Item02, [XmlEnum("03")] Item03, [XmlEnum("04")] Item04,
        [XmlEnum("05")] Item05, [XmlEnum("06")] Item06, [XmlEnum("07")] Item07, [XmlEnum("08")] Item08,
        [XmlEnum("09")] Item09, [XmlEnum("10")] Item10, [XmlEnum("11")] Item11, [XmlEnum("14")] Item14,
        [XmlEnum("15")] Item15, [XmlEnum("17")] Item17, [XmlEnum("18")] Item18, [XmlEnum("19")] Item19,
        [XmlEnum("20")] Item20,
    }
    /// <summary>
    /// Item0A maps a code with a letter in it; the XmlEnum text, not the member name, is what the
    /// document holds.
    /// </summary>
    [XmlType(Namespace = EsquemaNs.SF)]
    public enum TipoPeriodoType
    {
        [XmlEnum("01")] Item01, [XmlEnum("02")] Item02, [XmlEnum("03")] Item03, [XmlEnum("04")] Item04,
        [XmlEnum("05")] Item05, [XmlEnum("06")] Item06, [XmlEnum("07")] Item07, [XmlEnum("08")] Item08,
        [XmlEnum("09")] Item09, [XmlEnum("10")] Item10, [XmlEnum("11")] Item11, [XmlEnum("12")] Item12,
        [XmlEnum("0A")] Item0A,
    }
    // ISO 3166-1 alpha-2 codes (the schema's country list).
    [XmlType(Namespace = EsquemaNs.SF)]
    public enum CountryType2
    {
        /// <summary>
        /// Codes are written exactly as the member names; AF, listed first, is what an unset
        /// property of this type holds.
        /// </summary>
        AF, AL, DE, AD, AO, AI, AQ, AG, SA, DZ, AR, AM, AW, AU, AT, AZ, BS, BH, BD, BB, BE, BZ, BJ, BM, BY, BO, BA, BW, BV, BR,
        BN, BG, BF, BI, BT, CV, KY, KH, CM, CA, CF, CC, CO, KM, CG, CD, CK, KP, KR, CI, CR, HR, CU, CW, TD, CZ, CL, CN, CY, DK,
        DM, DO, EC, EG, AE, ER, SK, SI, ES, US, EE, ET, FO, PH, FI, FJ, FR, GA, GM, GE, GS, GH, GI, GD, GR, GL, GU, GT, GG, GN,
        GQ, GW, GY, HT, HM, HN, HK, HU, IN, ID, IR, IQ, IE, IM, IS, IL, IT, JM, JP, JE, JO, KZ, KE, KG, KI, KW, LA, LS, LV, LB,
        LR, LY, LI, LT, LU, XG, MO, MK, MG, MY, MW, MV, ML, MT, FK, MP, MA, MH, MU, MR, YT, UM, MX, FM, MD, MC, MN, ME, MS, MZ,
        MM, NA, NR, CX, NP, NI, NE, NG, NU, NF, NO, NC, NZ, IO, OM, NL, BQ, PK, PW, PA, PG, PY, PE, PN, PF, PL, PT, PR, QA, GB,
        RW, RO, RU, SB, SV, WS, AS, KN, SM, SX, PM, VC, SH, LC, ST, SN, RS, SC, SL, SG, SY, SO, LK, SZ, ZA, SD, SS, SE, CH, SR,
        TH, TW, TZ, TJ, PS, TF, TL, TG, TK, TO, TT, TN, TC, TM, TR, TV, UA, UG, UY, UZ, VU, VA, VE, VN, VG, VI, WF, YE, DJ, ZM,
        ZW, QU, XB, XU, XN,
    }

    [XmlType(Namespace = EsquemaNs.RespSum)] public enum EstadoEnvioType { Correcto, ParcialmenteCorrecto, Incorrecto }
    [XmlType(Namespace = EsquemaNs.RespSum)] public enum EstadoRegistroType { Correcto, AceptadoConErrores, Incorrecto }
    [XmlType(Namespace = EsquemaNs.SF)] public enum TipoOperacionType { Alta, Anulacion }
    /// <summary>
    /// Uses the names Correcta, AceptadaConErrores and Incorrecta, which differ from the Correcto
    /// forms of the answer enum, so values of the two can't be swapped.
    /// </summary>
    [XmlType(Namespace = EsquemaNs.SF)] public enum EstadoRegistroSFType { Correcta, AceptadaConErrores, Incorrecta }
    /// <summary>
    /// TypeName gives this enum the XML name EstadoRegistroType in the consultation answer
    /// namespace. The C# name needs the 1 because EstadoRegistroType is already taken, and
    /// XmlSerializer tells the two apart by namespace.
    /// </summary>
    [XmlType(TypeName = "EstadoRegistroType", Namespace = EsquemaNs.RespConsLR)] public enum EstadoRegistroType1 { Correcta, AceptadaConErrores, Anulada }
    [XmlType(Namespace = EsquemaNs.RespConsLR)] public enum IndicadorPaginacionType { S, N }
    [XmlType(Namespace = EsquemaNs.RespConsLR)] public enum ResultadoConsultaType { ConDatos, SinDatos }

    [XmlType(AnonymousType = true, Namespace = EsquemaNs.SF)]
    public class CabeceraTypeRemisionVoluntaria
    {
        /// <summary>
        /// Once one member has an Order, XmlSerializer requires it on every written member of the
        /// class, so a new element here needs one too.
        /// </summary>
        [XmlElement(Order = 0)] public string FechaFinVeriFactu { get; set; }
        [XmlElement(Order = 1)] public IncidenciaType Incidencia { get; set; }
        /// <summary>
        /// Incidencia is only written when IncidenciaSpecified is true, and reading sets it true
        /// when the element is present. XmlIgnore keeps the flag out of the XML and out of the
        /// Order count.
        /// </summary>
        [XmlIgnore] public bool IncidenciaSpecified { get; set; }
    }

    [XmlType(AnonymousType = true, Namespace = EsquemaNs.SF)]
    public class CabeceraTypeRemisionRequerimiento
    {
        [XmlElement(Order = 0)] public string RefRequerimiento { get; set; }
        /// <summary>
        /// No Specified flag, so FinRequerimiento is always written, as S when unset.
        /// </summary>
        [XmlElement(Order = 1)] public FinRequerimientoType FinRequerimiento { get; set; }
    }

    [XmlType(Namespace = EsquemaNs.SF)]
    public class DatosPresentacionType
    {
        [XmlElement(Order = 0)] public string NIFPresentador { get; set; }
        /// <summary>
        /// A DateTime is always written as an xs:dateTime; an unset one goes out as
        /// DateTime.MinValue.
        /// </summary>
        [XmlElement(Order = 1)] public System.DateTime TimestampPresentacion { get; set; }
    }

    [XmlType(Namespace = EsquemaNs.ConsLR)]
    public class ObligadoEmisionConsultaType
    {
        [XmlElement(Order = 0)] public string NombreRazon { get; set; }
        [XmlElement(Order = 1)] public string NIF { get; set; }
    }

    [XmlType(Namespace = EsquemaNs.ConsLR)]
    public class PeriodoImputacionType
    {
        [XmlElement(Order = 0)] public string Ejercicio { get; set; }
        [XmlElement(Order = 1)] public TipoPeriodoType Periodo { get; set; }
    }

    /// <summary>
    /// Only string is mapped for Item, so it must hold a string, written as FechaExpedicionFactura.
    /// An object of any other type has no element name, and serializing it throws
    /// InvalidOperationException.
    /// </summary>
    [XmlType(Namespace = EsquemaNs.ConsLR)]
    public class FechaExpedicionConsultaType
    {
        // Una fecha ("FechaExpedicionFactura") o un rango de fechas.
        [XmlElement("FechaExpedicionFactura", typeof(string), Order = 0)]
        public object Item { get; set; }
    }

    [XmlType(Namespace = EsquemaNs.LR)]
    public class RegistroFacturaType
    {
        /// <summary>
        /// The runtime type of Item picks the element: a RegistroFacturacionAltaType is written as
        /// RegistroAlta and a RegistroFacturacionAnulacionType as RegistroAnulacion, and on reading
        /// the element name picks the type. Both share Order 0 as alternatives for one slot and sit
        /// in the shared namespace, not in this type's.
        /// </summary>
        [XmlElement("RegistroAlta", typeof(RegistroFacturacionAltaType), Namespace = EsquemaNs.SF, Order = 0)]
        [XmlElement("RegistroAnulacion", typeof(RegistroFacturacionAnulacionType), Namespace = EsquemaNs.SF, Order = 0)]
        public object Item { get; set; }
    }

    [XmlType(AnonymousType = true, Namespace = EsquemaNs.SF)]
    public class RegistroFacturacionAnulacionTypeEncadenamiento
    {
        [XmlElement("PrimerRegistro", typeof(PrimerRegistroCadenaType), Order = 0)]
        [XmlElement("RegistroAnterior", typeof(EncadenamientoFacturaAnteriorType), Order = 0)]
        public object Item { get; set; }
    }

    /// <summary>
    /// XmlRoot lets this type be serialized on its own, giving a RegistroAnulacion root in the
    /// shared namespace, the same name it gets inside RegistroFacturaType.
    /// </summary>
    [XmlType(Namespace = EsquemaNs.SF)]
    [XmlRoot("RegistroAnulacion", Namespace = EsquemaNs.SF)]
    public class RegistroFacturacionAnulacionType
    {
        /// <summary>
        /// Orders 0 to 9 follow the schema's sequence; the Specified flags take no Order because
        /// XmlIgnore keeps them out of it.
        /// </summary>
        [XmlElement(Order = 0)] public VersionType IDVersion { get; set; }
        [XmlElement(Order = 1)] public IDFacturaExpedidaBajaType IDFactura { get; set; }
        /// <summary>
        /// Each of these three optional elements is left out unless its Specified flag is true; for
        /// example, GeneradoPor set to T with GeneradoPorSpecified false writes no GeneradoPor.
        /// </summary>
        [XmlElement(Order = 2)] public SinRegistroPrevioType SinRegistroPrevio { get; set; }
        [XmlIgnore] public bool SinRegistroPrevioSpecified { get; set; }
        [XmlElement(Order = 3)] public RechazoPrevioAnulacionType RechazoPrevio { get; set; }
        [XmlIgnore] public bool RechazoPrevioSpecified { get; set; }
        [XmlElement(Order = 4)] public GeneradoPorType GeneradoPor { get; set; }
        [XmlIgnore] public bool GeneradoPorSpecified { get; set; }
        /// <summary>
        /// A null Encadenamiento is left out; when set, its Item chooses between the PrimerRegistro
        /// and RegistroAnterior elements.
        /// </summary>
        [XmlElement(Order = 5)] public RegistroFacturacionAnulacionTypeEncadenamiento Encadenamiento { get; set; }
        [XmlElement(Order = 6)] public SistemaInformaticoType SistemaInformatico { get; set; }
        [XmlElement(Order = 7)] public string FechaHoraHusoGenRegistro { get; set; }
        /// <summary>
        /// Single-member enum, so TipoHuella is always written as 01.
        /// </summary>
        [XmlElement(Order = 8)] public TipoHuellaType TipoHuella { get; set; }
        [XmlElement(Order = 9)] public string Huella { get; set; }
    }
}
