// Types of the public TicketBAI 1.2 invoice schema (urn:ticketbai:emision) and of the Zuzendu
// correction header that TicketBaiRegistroAlta_1_2_2 and SubsanacionModificacionTicketBAI name but no
// C# file of Back end holds. ControlFiscal holds the same schema in Visual Basic
// (ticketBai_v1_2, zuzendu_v1_2), which this C# project can't compile; names, element order and
// values follow those classes, with only the members the callers use. A Sujetos, Factura or
// TicketBai is made with the parts the callers fill in place.
using System.Xml;
using System.Xml.Schema;
using System.Xml.Serialization;

namespace VellaLio.Documents.TicketBAI.v1_2_2
{
    /// <summary>
    /// Namespace constants used by every serialisation attribute below, so a change here changes
    /// the namespaces of all the types.
    /// </summary>
    internal static class EsquemaTbai
    {
        /// <summary>
        /// Emision is the namespace of the TicketBai root and its types, Zuzendu that of the
        /// correction enums, and Ds that of the XML-DSig Signature element.
        /// </summary>
        internal const string Emision = "urn:ticketbai:emision";
        internal const string Zuzendu = "urn:ticketbai:zuzendu-alta";
        internal const string Ds = "http://www.w3.org/2000/09/xmldsig#";
        /// <summary>
        /// Every child element below uses this Form, so XmlSerializer writes it with no namespace
        /// and only the root is qualified. Without it, every child would move into the Emision
        /// namespace.
        /// </summary>
        internal const XmlSchemaForm U = XmlSchemaForm.Unqualified;
    }

    /// <summary>
    /// XmlRoot makes TicketBai the document element in the Emision namespace, and IsNullable =
    /// false keeps a null root from being written as xsi:nil. XmlSerializer writes the properties
    /// in declaration order (Cabecera, Sujetos, Factura, HuellaTBAI, then Signature), so reordering
    /// them puts the elements out of the schema's sequence.
    /// </summary>
    [XmlType(AnonymousType = true, Namespace = EsquemaTbai.Emision), XmlRoot(Namespace = EsquemaTbai.Emision, IsNullable = false)]
    public class TicketBai
    {
        /// <summary>
        /// Cabecera, Sujetos, Factura and HuellaTBAI start null here, and a null reference property
        /// is left out of the XML.
        /// </summary>
        [XmlElement(Form = EsquemaTbai.U)] public Cabecera Cabecera { get; set; }
        [XmlElement(Form = EsquemaTbai.U)] public Sujetos Sujetos { get; set; }
        [XmlElement(Form = EsquemaTbai.U)] public Factura Factura { get; set; }
        [XmlElement(Form = EsquemaTbai.U)] public HuellaTBAI HuellaTBAI { get; set; }
        /// <summary>ds:Signature: the signer (TicketBaiFirma) appends it to the serialised document.</summary>
        [XmlAnyElement("Signature", Namespace = EsquemaTbai.Ds)] public XmlElement Signature { get; set; }
    }

    /// <summary>
    /// Its only member is a non-nullable enum with a single value, so Cabecera always writes
    /// IDVersionTBAI as "1.2".
    /// </summary>
    [XmlType(Namespace = EsquemaTbai.Emision)]
    public class Cabecera
    {
        [XmlElement(Form = EsquemaTbai.U)] public IDVersionTicketBaiType IDVersionTBAI { get; set; }
    }

    /// <summary>
    /// Emisor starts as an empty object, so it is written even if untouched. Destinatarios left
    /// null is omitted, while an empty list still writes an empty Destinatarios element.
    /// </summary>
    [XmlType(Namespace = EsquemaTbai.Emision)]
    public class Sujetos
    {
        [XmlElement(Form = EsquemaTbai.U)] public Emisor Emisor { get; set; } = new Emisor();
        [XmlArray(Form = EsquemaTbai.U), XmlArrayItem(Form = EsquemaTbai.U, IsNullable = false)] public List<IDDestinatario> Destinatarios { get; set; }
        /// <summary>
        /// Value-type enums are always written. Unset, VariosDestinatarios is S (the first member,
        /// value 0), and EmitidaPorTercerosODestinatario is N, its only member.
        /// </summary>
        [XmlElement(Form = EsquemaTbai.U)] public SiNoType VariosDestinatarios { get; set; }
        [XmlElement(Form = EsquemaTbai.U)] public EmitidaPorTercerosType EmitidaPorTercerosODestinatario { get; set; }
    }

    [XmlType(Namespace = EsquemaTbai.Emision)]
    public class Emisor
    {
        [XmlElement(Form = EsquemaTbai.U)] public string NIF { get; set; }
        [XmlElement(Form = EsquemaTbai.U)] public string ApellidosNombreRazonSocial { get; set; }
    }

    /// <summary>
    /// An Item that is neither a string nor an IDOtro makes XmlSerializer throw when writing; a
    /// null Item leaves the identifier out.
    /// </summary>
    [XmlType(Namespace = EsquemaTbai.Emision)]
    public class IDDestinatario
    {
        /// <summary>A string is written as NIF, an IDOtro as IDOtro.</summary>
        [XmlElement("IDOtro", typeof(IDOtro), Form = EsquemaTbai.U), XmlElement("NIF", typeof(string), Form = EsquemaTbai.U)] public object Item { get; set; }
        [XmlElement(Form = EsquemaTbai.U)] public string ApellidosNombreRazonSocial { get; set; }
        [XmlElement(Form = EsquemaTbai.U)] public string CodigoPostal { get; set; }
        [XmlElement(Form = EsquemaTbai.U)] public string Direccion { get; set; }
    }

    [XmlType(Namespace = EsquemaTbai.Emision)]
    public class IDOtro
    {
        /// <summary>
        /// CodigoPais and IDType are value enums, so both are always written; unset, they default
        /// to their first members, AF and 02.
        /// </summary>
        [XmlElement(Form = EsquemaTbai.U)] public CountryType2 CodigoPais { get; set; }
        [XmlElement(Form = EsquemaTbai.U)] public IDTypeType IDType { get; set; }
        [XmlElement(Form = EsquemaTbai.U)] public string ID { get; set; }
    }

    /// <summary>
    /// The three parts start as new objects, so a bare Factura already writes CabeceraFactura,
    /// DatosFactura and TipoDesglose.
    /// </summary>
    [XmlType(Namespace = EsquemaTbai.Emision)]
    public class Factura
    {
        [XmlElement(Form = EsquemaTbai.U)] public CabeceraFacturaType CabeceraFactura { get; set; } = new CabeceraFacturaType();
        [XmlElement(Form = EsquemaTbai.U)] public DatosFacturaType DatosFactura { get; set; } = new DatosFacturaType();
        [XmlElement(Form = EsquemaTbai.U)] public TipoDesgloseType TipoDesglose { get; set; } = new TipoDesgloseType();
    }

    [XmlType(Namespace = EsquemaTbai.Emision)]
    public class CabeceraFacturaType
    {
        [XmlElement(Form = EsquemaTbai.U)] public string SerieFactura { get; set; }
        [XmlElement(Form = EsquemaTbai.U)] public string NumFactura { get; set; }
        /// <summary>
        /// Dates and times are plain strings written verbatim; nothing here checks their format.
        /// </summary>
        [XmlElement(Form = EsquemaTbai.U)] public string FechaExpedicionFactura { get; set; }
        [XmlElement(Form = EsquemaTbai.U)] public string HoraExpedicionFactura { get; set; }
        /// <summary>
        /// Both flags are always written, and unset they are S, the first SiNoType member.
        /// </summary>
        [XmlElement(Form = EsquemaTbai.U)] public SiNoType FacturaSimplificada { get; set; }
        [XmlElement(Form = EsquemaTbai.U)] public SiNoType FacturaEmitidaSustitucionSimplificada { get; set; }
        /// <summary>
        /// FacturaRectificativa and FacturasRectificadasSustituidas are left out while null. A list
        /// writes one IDFacturaRectificadaSustituida element per entry inside the wrapper.
        /// </summary>
        [XmlElement(Form = EsquemaTbai.U)] public FacturaRectificativaType FacturaRectificativa { get; set; }
        [XmlArray(Form = EsquemaTbai.U), XmlArrayItem("IDFacturaRectificadaSustituida", Form = EsquemaTbai.U, IsNullable = false)] public List<IDFacturaRectificadaSustituidaType> FacturasRectificadasSustituidas { get; set; }
    }

    [XmlType(Namespace = EsquemaTbai.Emision)]
    public class FacturaRectificativaType
    {
        /// <summary>
        /// Codigo and Tipo are always written, and Tipo can only be I.
        /// ImporteRectificacionSustitutiva is omitted while null.
        /// </summary>
        [XmlElement(Form = EsquemaTbai.U)] public ClaveTipoFacturaType Codigo { get; set; }
        [XmlElement(Form = EsquemaTbai.U)] public ClaveTipoRectificativaType Tipo { get; set; }
        [XmlElement(Form = EsquemaTbai.U)] public ImporteRectificacionSustitutivaType ImporteRectificacionSustitutiva { get; set; }
    }

    /// <summary>Amounts of a substituting correction; the callers give none.</summary>
    [XmlType(Namespace = EsquemaTbai.Emision)]
    public class ImporteRectificacionSustitutivaType { }

    [XmlType(Namespace = EsquemaTbai.Emision)]
    public class IDFacturaRectificadaSustituidaType
    {
        [XmlElement(Form = EsquemaTbai.U)] public string SerieFactura { get; set; }
        [XmlElement(Form = EsquemaTbai.U)] public string NumFactura { get; set; }
        [XmlElement(Form = EsquemaTbai.U)] public string FechaExpedicionFactura { get; set; }
    }

    [XmlType(Namespace = EsquemaTbai.Emision)]
    public class DatosFacturaType
    {
        [XmlElement(Form = EsquemaTbai.U)] public string DescripcionFactura { get; set; }
        [XmlArray(Form = EsquemaTbai.U), XmlArrayItem("IDDetalleFactura", Form = EsquemaTbai.U, IsNullable = false)] public List<IDDetalleFacturaType> DetallesFactura { get; set; }
        /// <summary>
        /// Like every amount in these types, ImporteTotalFactura is a string written as given, e.g.
        /// "121.00"; the separator and number of decimals come from whoever fills it.
        /// </summary>
        [XmlElement(Form = EsquemaTbai.U)] public string ImporteTotalFactura { get; set; }
        /// <summary>
        /// Claves wraps one IDClave element per entry, as DetallesFactura wraps IDDetalleFactura
        /// elements.
        /// </summary>
        [XmlArray(Form = EsquemaTbai.U), XmlArrayItem("IDClave", Form = EsquemaTbai.U, IsNullable = false)] public List<IDClaveType> Claves { get; set; }
    }

    [XmlType(Namespace = EsquemaTbai.Emision)]
    public class IDDetalleFacturaType
    {
        [XmlElement(Form = EsquemaTbai.U)] public string DescripcionDetalle { get; set; }
        [XmlElement(Form = EsquemaTbai.U)] public string Cantidad { get; set; }
        [XmlElement(Form = EsquemaTbai.U)] public string ImporteUnitario { get; set; }
        [XmlElement(Form = EsquemaTbai.U)] public string Descuento { get; set; }
        [XmlElement(Form = EsquemaTbai.U)] public string ImporteTotal { get; set; }
    }

    [XmlType(Namespace = EsquemaTbai.Emision)]
    public class IDClaveType
    {
        [XmlElement(Form = EsquemaTbai.U)] public IdOperacionesTrascendenciaTributariaType ClaveRegimenIvaOpTrascendencia { get; set; }
    }

    [XmlType(Namespace = EsquemaTbai.Emision)]
    public class TipoDesgloseType
    {
        /// <summary>
        /// The runtime type picks the element: DesgloseFacturaType is written as DesgloseFactura,
        /// and DesgloseTipoOperacionType as DesgloseTipoOperacion. Any other type makes
        /// XmlSerializer throw, and null writes an empty TipoDesglose.
        /// </summary>
        [XmlElement("DesgloseFactura", typeof(DesgloseFacturaType), Form = EsquemaTbai.U), XmlElement("DesgloseTipoOperacion", typeof(DesgloseTipoOperacionType), Form = EsquemaTbai.U)] public object Item { get; set; }
    }

    [XmlType(Namespace = EsquemaTbai.Emision)]
    public class DesgloseFacturaType
    {
        [XmlElement(Form = EsquemaTbai.U)] public SujetaType Sujeta { get; set; }
        /// <summary>
        /// XmlArrayItem gives no name, so each entry is written under its type name,
        /// DetalleNoSujeta; the same holds for the NoSujeta lists below.
        /// </summary>
        [XmlArray(Form = EsquemaTbai.U), XmlArrayItem(Form = EsquemaTbai.U, IsNullable = false)] public List<DetalleNoSujeta> NoSujeta { get; set; }
    }

    [XmlType(Namespace = EsquemaTbai.Emision)]
    public class DesgloseTipoOperacionType
    {
        /// <summary>
        /// Services come before deliveries in the element order. Either one left null is omitted,
        /// so a document with only Entrega set writes just that element.
        /// </summary>
        [XmlElement(Form = EsquemaTbai.U)] public PrestacionServicios PrestacionServicios { get; set; }
        [XmlElement(Form = EsquemaTbai.U)] public Entrega Entrega { get; set; }
    }

    [XmlType(Namespace = EsquemaTbai.Emision)]
    public class PrestacionServicios
    {
        [XmlElement(Form = EsquemaTbai.U)] public SujetaType Sujeta { get; set; }
        [XmlArray(Form = EsquemaTbai.U), XmlArrayItem(Form = EsquemaTbai.U, IsNullable = false)] public List<DetalleNoSujeta> NoSujeta { get; set; }
    }

    [XmlType(Namespace = EsquemaTbai.Emision)]
    public class Entrega
    {
        [XmlElement(Form = EsquemaTbai.U)] public SujetaType Sujeta { get; set; }
        [XmlArray(Form = EsquemaTbai.U), XmlArrayItem(Form = EsquemaTbai.U, IsNullable = false)] public List<DetalleNoSujeta> NoSujeta { get; set; }
    }

    [XmlType(Namespace = EsquemaTbai.Emision)]
    public class SujetaType
    {
        /// <summary>
        /// Exenta and NoExenta wrap DetalleExenta and DetalleNoExenta items; a null list is
        /// omitted.
        /// </summary>
        [XmlArray(Form = EsquemaTbai.U), XmlArrayItem("DetalleExenta", Form = EsquemaTbai.U, IsNullable = false)] public List<DetalleExentaType> Exenta { get; set; }
        [XmlArray(Form = EsquemaTbai.U), XmlArrayItem("DetalleNoExenta", Form = EsquemaTbai.U, IsNullable = false)] public List<DetalleNoExentaType> NoExenta { get; set; }
    }

    [XmlType(Namespace = EsquemaTbai.Emision)]
    public class DetalleExentaType
    {
        /// <summary>
        /// CausaExencion is always written; unset, it is E1.
        /// </summary>
        [XmlElement(Form = EsquemaTbai.U)] public CausaExencionType CausaExencion { get; set; }
        [XmlElement(Form = EsquemaTbai.U)] public string BaseImponible { get; set; }
    }

    [XmlType(Namespace = EsquemaTbai.Emision)]
    public class DetalleNoExentaType
    {
        /// <summary>
        /// TipoNoExenta is always written; unset, it is S1.
        /// </summary>
        [XmlElement(Form = EsquemaTbai.U)] public TipoOperacionSujetaNoExentaType TipoNoExenta { get; set; }
        [XmlArray(Form = EsquemaTbai.U), XmlArrayItem("DetalleIVA", Form = EsquemaTbai.U, IsNullable = false)] public List<DetalleIVAType> DesgloseIVA { get; set; }
    }

    [XmlType(Namespace = EsquemaTbai.Emision)]
    public class DetalleIVAType
    {
        [XmlElement(Form = EsquemaTbai.U)] public string BaseImponible { get; set; }
        [XmlElement(Form = EsquemaTbai.U)] public string TipoImpositivo { get; set; }
        [XmlElement(Form = EsquemaTbai.U)] public string CuotaImpuesto { get; set; }
        /// <summary>
        /// The equivalence-surcharge type and quota are omitted while null. The SiNoType flag after
        /// them is always written and defaults to S.
        /// </summary>
        [XmlElement(Form = EsquemaTbai.U)] public string TipoRecargoEquivalencia { get; set; }
        [XmlElement(Form = EsquemaTbai.U)] public string CuotaRecargoEquivalencia { get; set; }
        [XmlElement(Form = EsquemaTbai.U)] public SiNoType OperacionEnRecargoDeEquivalenciaORegimenSimplificado { get; set; }
    }

    [XmlType(Namespace = EsquemaTbai.Emision)]
    public class DetalleNoSujeta
    {
        /// <summary>
        /// Causa is always written; unset, it is OT.
        /// </summary>
        [XmlElement(Form = EsquemaTbai.U)] public CausaNoSujetaType Causa { get; set; }
        [XmlElement(Form = EsquemaTbai.U)] public string Importe { get; set; }
    }

    [XmlType(Namespace = EsquemaTbai.Emision)]
    public class HuellaTBAI
    {
        /// <summary>
        /// Each part of the fingerprint is omitted while null, in the order chaining data,
        /// software, then device serial number.
        /// </summary>
        [XmlElement(Form = EsquemaTbai.U)] public EncadenamientoFacturaAnteriorType EncadenamientoFacturaAnterior { get; set; }
        [XmlElement(Form = EsquemaTbai.U)] public SoftwareFacturacionType Software { get; set; }
        [XmlElement(Form = EsquemaTbai.U)] public string NumSerieDispositivo { get; set; }
    }

    [XmlType(Namespace = EsquemaTbai.Emision)]
    public class EncadenamientoFacturaAnteriorType
    {
        [XmlElement(Form = EsquemaTbai.U)] public string SerieFacturaAnterior { get; set; }
        [XmlElement(Form = EsquemaTbai.U)] public string NumFacturaAnterior { get; set; }
        [XmlElement(Form = EsquemaTbai.U)] public string FechaExpedicionFacturaAnterior { get; set; }
        [XmlElement(Form = EsquemaTbai.U)] public string SignatureValueFirmaFacturaAnterior { get; set; }
    }

    [XmlType(Namespace = EsquemaTbai.Emision)]
    public class SoftwareFacturacionType
    {
        [XmlElement(Form = EsquemaTbai.U)] public string LicenciaTBAI { get; set; }
        /// <summary>
        /// Follows the same rule as a recipient's identifier: a string becomes NIF, an IDOtro
        /// becomes IDOtro.
        /// </summary>
        [XmlElement(Form = EsquemaTbai.U)] public EntidadDesarrolladoraType EntidadDesarrolladora { get; set; }
        [XmlElement(Form = EsquemaTbai.U)] public string Nombre { get; set; }
        [XmlElement(Form = EsquemaTbai.U)] public string Version { get; set; }
    }

    [XmlType(Namespace = EsquemaTbai.Emision)]
    public class EntidadDesarrolladoraType
    {
        /// <summary>A string is written as NIF, an IDOtro as IDOtro.</summary>
        [XmlElement("IDOtro", typeof(IDOtro), Form = EsquemaTbai.U), XmlElement("NIF", typeof(string), Form = EsquemaTbai.U)] public object Item { get; set; }
    }

    /// <summary>
    /// Member names become the XML text unless XmlEnum gives another, so Item12 goes out as "1.2".
    /// Reading text that matches no member makes XmlSerializer throw.
    /// </summary>
    [XmlType(Namespace = EsquemaTbai.Emision)] public enum IDVersionTicketBaiType { [XmlEnum("1.2")] Item12 }
    [XmlType(Namespace = EsquemaTbai.Emision)] public enum SiNoType { S, N }
    [XmlType(Namespace = EsquemaTbai.Emision)] public enum EmitidaPorTercerosType { N }
    /// <summary>
    /// The wire codes run from 02 to 06, and the default value is Item02.
    /// </summary>
    [XmlType(Namespace = EsquemaTbai.Emision)] public enum IDTypeType { [XmlEnum("02")] Item02, [XmlEnum("03")] Item03, [XmlEnum("04")] Item04, [XmlEnum("05")] Item05, [XmlEnum("06")] Item06 }
    /// <summary>
    /// No XmlEnum, so R1 to R5 are written by name.
    /// </summary>
    [XmlType(Namespace = EsquemaTbai.Emision)] public enum ClaveTipoFacturaType { R1, R2, R3, R4, R5 }
    [XmlType(Namespace = EsquemaTbai.Emision)] public enum ClaveTipoRectificativaType { I }
    [XmlType(Namespace = EsquemaTbai.Emision)] public enum TipoOperacionSujetaNoExentaType { S1, S2 }
    [XmlType(Namespace = EsquemaTbai.Emision)] public enum CausaExencionType { E1, E2, E3, E4, E5, E6 }
    [XmlType(Namespace = EsquemaTbai.Emision)] public enum CausaNoSujetaType { OT, RL, VT, IE }
    /// <summary>
    /// Only the listed two-digit codes exist; the sequence skips 12, 13, 16 to 18 and others, so
    /// those codes can be neither written nor read.
    /// </summary>
    [XmlType(Namespace = EsquemaTbai.Emision)]
    public enum IdOperacionesTrascendenciaTributariaType
    {
        [XmlEnum("01")] Item01, [XmlEnum("02")] Item02, [XmlEnum("03")] Item03, [XmlEnum("04")] Item04, [XmlEnum("05")] Item05,
        [XmlEnum("06")] Item06, [XmlEnum("07")] Item07, [XmlEnum("08")] Item08, [XmlEnum("09")] Item09, [XmlEnum("10")] Item10,
        [XmlEnum("11")] Item11, [XmlEnum("14")] Item14, [XmlEnum("15")] Item15, [XmlEnum("19")] Item19,
        [XmlEnum("51")] Item51, [XmlEnum("52")] Item52, [XmlEnum("53")] Item53,
    }

    /// <summary>Country codes of the schema (ISO 3166 alpha-2 and the schema's own); a buyer's country is parsed into one.</summary>
    [XmlType(Namespace = EsquemaTbai.Emision)]
    public enum CountryType2
    {
        /// <summary>
        /// No XmlEnum, so member names are the wire text and their order doesn't affect the XML.
        /// Enum.Parse of a code outside this list throws.
        /// </summary>
        AF, AL, DE, AD, AO, AI, AQ, AG, SA, DZ, AR, AM, AW, AU, AT, AZ, BS, BH, BD, BB, BE, BZ, BJ, BM, BY, BO, BA, BW, BV, BR, BN,
        BG, BF, BI, BT, CV, KY, KH, CM, CA, CF, CC, CO, KM, CG, CD, CK, KP, KR, CI, CR, HR, CU, TD, CZ, CL, CN, CY, CW, DK, DM, EC,
        EG, AE, ER, SK, SI, ES, US, EE, ET, FO, PH, FI, FJ, FR, GA, GM, GE, GS, GH, GI, GD, GR, GL, GU, GT, GG, GN, GQ, GW, GY, HT,
        HM, HN, HK, HU, ID, IR, IQ, IE, IM, IL, IT, JM, JP, JE, JO, KZ, KE, KG, KI, KW, LA, LS, LV, LB, LR, LY, LI, LT, LU, XG, MO,
        MK, MG, MY, MW, MV, ML, MT, FK, MP, MA, MH, MU, MR, YT, UM, MX, FM, MD, MC, MN, MS, MZ, MM, NA, NR, CX, NP, NI, NE, NG, NU,
        NF, NO, NC, NZ, IO, OM, NL, BQ, PK, PW, PA, PG, PY, PE, PN, PF, PL, PT, PR, QA, GB, RW, RO, RU, SB, SV, WS, KN, SM, SX, PM,
        VC, SH, LC, ST, SN, RS, SC, SL, SG, SY, SO, LK, SZ, ZA, SD, SS, SE, CH, SR, TH, TW, TZ, TJ, PS, TF, TL, TG, TK, TT, TN, TC,
        TM, TR, TV, UA, UG, UY, UZ, VU, VA, VE, VN, VG, VI, WF, YE, DJ, ZM, ZW, QU, XB, XU, XN,
    }

    /// <summary>
    /// Lives in the Zuzendu namespace; its single member is written as "1.0".
    /// </summary>
    [XmlType(Namespace = EsquemaTbai.Zuzendu)] public enum IDVersionType { [XmlEnum("1.0")] Item10 }
    /// <summary>A0 corrects (subsanar) a record the agency refused, A1 modifies one it took.</summary>
    [XmlType(Namespace = EsquemaTbai.Zuzendu)] public enum AccionType { [XmlEnum("SUBSANAR")] A0, [XmlEnum("MODIFICAR")] A1 }
}
