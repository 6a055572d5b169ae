// Types of Bizkaia's public LROE (Batuz) schemas that the schema classes beside this file and the Bizkaia
// engine (TicketBAI/v1_2_2/TicketBaiTaxEngineBizkaia_1_2_2.cs) name but no C# file of Back end holds.
// ControlFiscal holds pieces of the same schemas in Visual Basic (LROE_1_X, left out of the build), which
// this C# project can't compile and which in turn need types only these C# files hold; names and element
// order follow those classes and the request that ControlFiscal's LROE_AltaBizkaia writes. Only the members the callers
// use: the engine's model 140 and 240 income requests and their answers are complete; the other types are
// named by schema classes that nothing builds, and stand here without members.
using System.Xml.Schema;
using System.Xml.Serialization;

namespace VellaLio.Taxes.LROE_Bizkaia
{
    /// <summary>
    /// Namespace strings for the Bizkaia request, response and shared schemas. Each is a const
    /// built by joining Base with a schema file name at compile time, which is what lets the
    /// XmlType, XmlRoot and XmlElement attributes below take them as arguments.
    /// </summary>
    internal static class EsquemaLroe
    {
        /// <summary>
        /// Every namespace below starts with this prefix, so a change here shifts the namespace of
        /// every root and type at once. XmlSerializer then stops recognising answers whose root
        /// keeps the old namespace and throws InvalidOperationException on Deserialize.
        /// </summary>
        internal const string Base = "https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/";
        internal const string PF140Peticion = Base + "LROE_PF_140_1_1_Ingresos_ConfacturaConSG_AltaPeticion_V1_0_2.xsd";
        internal const string PF140Respuesta = Base + "LROE_PF_140_1_1_Ingresos_ConfacturaConSG_AltaRespuesta_V1_0_1.xsd";
        internal const string PJ240Peticion = Base + "LROE_PJ_240_1_1_FacturasEmitidas_ConSG_AltaPeticion_V1_0_2.xsd";
        internal const string PJ240Respuesta = Base + "LROE_PJ_240_1_1_FacturasEmitidas_ConSG_AltaRespuesta_V1_0_1.xsd";
        internal const string Complejos = Base + "batuz_TiposComplejos.xsd";
        internal const string Enumerados = Base + "batuz_Enumerados.xsd";
        /// <summary>
        /// Unqualified form, set on every element here, writes each child in no namespace, so only
        /// the root element of a request or answer carries a namespace.
        /// </summary>
        internal const XmlSchemaForm U = XmlSchemaForm.Unqualified;
    }

    // --- Model 140 (natural persons): income with a TicketBAI invoice ---
    [XmlType(AnonymousType = true, Namespace = EsquemaLroe.PF140Peticion), XmlRoot(Namespace = EsquemaLroe.PF140Peticion, IsNullable = false)]
    public class LROEPF140IngresosConFacturaConSGAltaPeticion
    {
        /// <summary>
        /// No Order is given, so elements follow the order of the property declarations; Cabecera
        /// must stay above Ingresos to match the schema's sequence.
        /// </summary>
        [XmlElement(Form = EsquemaLroe.U)] public Cabecera140Type Cabecera { get; set; }
        /// <summary>
        /// Written as an Ingresos wrapper with one Ingreso child per list item. IsNullable false
        /// makes null items be left out rather than written as nil, and a null list leaves out the
        /// wrapper too.
        /// </summary>
        [XmlArray(Form = EsquemaLroe.U), XmlArrayItem("Ingreso", Form = EsquemaLroe.U, IsNullable = false)] public List<IngresoConSGCodificadoType> Ingresos { get; set; }
    }

    [XmlType(Namespace = EsquemaLroe.Complejos)]
    public class IngresoConSGCodificadoType
    {
        /// <summary>
        /// The bytes go out as base64 text: for example the three bytes 1, 2, 3 become AQID. A null
        /// array writes no element.
        /// </summary>
        [XmlElement(Form = EsquemaLroe.U, DataType = "base64Binary")] public byte[] TicketBai { get; set; }
        [XmlArray(Form = EsquemaLroe.U), XmlArrayItem("DetalleRenta", Form = EsquemaLroe.U, IsNullable = false)] public List<DetalleRentaIngresosType> Renta { get; set; }
    }

    [XmlType(Namespace = EsquemaLroe.Complejos)]
    public class DetalleRentaIngresosType
    {
        [XmlElement(Form = EsquemaLroe.U)] public string Epigrafe { get; set; }
        /// <summary>
        /// Enum properties here have no Specified companion, so they are always written. An unset
        /// value is the enum's first member, which for SiNoEnum is Sí and is written as S.
        /// </summary>
        [XmlElement(Form = EsquemaLroe.U)] public SiNoEnum IngresoAComputarIRPFDiferenteBaseImpoIVA { get; set; }
        /// <summary>
        /// Its enum has only the 07 member, so this element is always written as 07 whether or not
        /// the property was set.
        /// </summary>
        [XmlElement(Form = EsquemaLroe.U)] public CausaIngresoIRPFDiferenteBaseImpoIVAEnum CausaIngresoIRPFDiferenteBaseImpoIVA { get; set; }
        /// <summary>
        /// Kept as a string, so the amount is written exactly as the caller formats it; null leaves
        /// the element out.
        /// </summary>
        [XmlElement(Form = EsquemaLroe.U)] public string ImporteIngresoIRPF { get; set; }
        [XmlElement(Form = EsquemaLroe.U)] public SiNoEnum CriterioCobrosYPagos { get; set; }
    }

    [XmlType(Namespace = EsquemaLroe.Complejos)]
    public class Cabecera140Type
    {
        /// <summary>
        /// Each of the next five enums has a single member, which is also its default, so a fresh
        /// header writes Modelo 140, Capitulo 1, Subcapitulo 1.1, Operacion A00 and Version 1.0
        /// without any assignment.
        /// </summary>
        [XmlElement(Form = EsquemaLroe.U)] public Modelo140Enum Modelo { get; set; }
        [XmlElement(Form = EsquemaLroe.U)] public CapituloModelo140Enum Capitulo { get; set; }
        [XmlElement(Form = EsquemaLroe.U)] public SubcapituloModeloEnum Subcapitulo { get; set; }
        [XmlElement(Form = EsquemaLroe.U)] public OperacionEnum Operacion { get; set; }
        [XmlElement(Form = EsquemaLroe.U)] public IDVersionEnum Version { get; set; }
        /// <summary>
        /// An int is always written, so a header whose year was never set goes out with Ejercicio
        /// 0.
        /// </summary>
        [XmlElement(Form = EsquemaLroe.U)] public int Ejercicio { get; set; }
        [XmlElement(Form = EsquemaLroe.U)] public NIFPersonaType ObligadoTributario { get; set; }
    }

    /// <summary>
    /// Deserializing into this class needs an answer whose root element is named after the class
    /// and carries the model 140 response namespace; another root makes XmlSerializer throw
    /// InvalidOperationException.
    /// </summary>
    [XmlType(AnonymousType = true, Namespace = EsquemaLroe.PF140Respuesta), XmlRoot(Namespace = EsquemaLroe.PF140Respuesta, IsNullable = false)]
    public class LROEPF140IngresosConFacturaConSGAltaRespuesta
    {
        [XmlElement(Form = EsquemaLroe.U)] public DatosPresentacionType DatosPresentacion { get; set; }
        /// <summary>
        /// Each Registro child becomes one RegistroFacturaConSGType. XmlSerializer skips elements
        /// the classes don't declare, which is why an answer can carry more than the few members
        /// read here.
        /// </summary>
        [XmlArray(Form = EsquemaLroe.U), XmlArrayItem("Registro", Form = EsquemaLroe.U, IsNullable = false)] public List<RegistroFacturaConSGType> Registros { get; set; }
    }

    // --- Model 240 (legal entities): invoices issued with a TicketBAI ---
    [XmlType(AnonymousType = true, Namespace = EsquemaLroe.PJ240Peticion), XmlRoot(Namespace = EsquemaLroe.PJ240Peticion, IsNullable = false)]
    public class LROEPJ240FacturasEmitidasConSGAltaPeticion
    {
        [XmlElement(Form = EsquemaLroe.U)] public Cabecera240Type Cabecera { get; set; }
        [XmlArray(Form = EsquemaLroe.U), XmlArrayItem("FacturaEmitida", Form = EsquemaLroe.U, IsNullable = false)] public List<DetalleEmitidaConSGCodificadoType> FacturasEmitidas { get; set; }
    }

    [XmlType(Namespace = EsquemaLroe.Complejos)]
    public class DetalleEmitidaConSGCodificadoType
    {
        [XmlElement(Form = EsquemaLroe.U, DataType = "base64Binary")] public byte[] TicketBai { get; set; }
    }

    [XmlType(Namespace = EsquemaLroe.Complejos)]
    public class Cabecera240Type
    {
        /// <summary>
        /// Same shape as Cabecera140Type, differing only in Modelo (240) and the chapter enum; the
        /// single-member enums again fill the header when left unset.
        /// </summary>
        [XmlElement(Form = EsquemaLroe.U)] public Modelo240Enum Modelo { get; set; }
        [XmlElement(Form = EsquemaLroe.U)] public CapituloModelo240Enum Capitulo { get; set; }
        [XmlElement(Form = EsquemaLroe.U)] public SubcapituloModeloEnum Subcapitulo { get; set; }
        [XmlElement(Form = EsquemaLroe.U)] public OperacionEnum Operacion { get; set; }
        [XmlElement(Form = EsquemaLroe.U)] public IDVersionEnum Version { get; set; }
        [XmlElement(Form = EsquemaLroe.U)] public int Ejercicio { get; set; }
        [XmlElement(Form = EsquemaLroe.U)] public NIFPersonaType ObligadoTributario { get; set; }
    }

    /// <summary>
    /// Same answer shape as model 140, read from the model 240 response namespace; both answers
    /// share the record and situation types.
    /// </summary>
    [XmlType(AnonymousType = true, Namespace = EsquemaLroe.PJ240Respuesta), XmlRoot(Namespace = EsquemaLroe.PJ240Respuesta, IsNullable = false)]
    public class LROEPJ240FacturasEmitidasConSGAltaRespuesta
    {
        [XmlElement(Form = EsquemaLroe.U)] public DatosPresentacionType DatosPresentacion { get; set; }
        [XmlArray(Form = EsquemaLroe.U), XmlArrayItem("Registro", Form = EsquemaLroe.U, IsNullable = false)] public List<RegistroFacturaConSGType> Registros { get; set; }
    }

    // --- Shared by both models ---
    [XmlType(Namespace = EsquemaLroe.Complejos)]
    public class NIFPersonaType
    {
        [XmlElement(Form = EsquemaLroe.U)] public string NIF { get; set; }
        [XmlElement(Form = EsquemaLroe.U)] public string ApellidosNombreRazonSocial { get; set; }
    }

    [XmlType(Namespace = EsquemaLroe.Complejos)]
    public class DatosPresentacionType
    {
        [XmlElement(Form = EsquemaLroe.U)] public string FechaPresentacion { get; set; }
    }

    [XmlType(Namespace = EsquemaLroe.Complejos)]
    public class RegistroFacturaConSGType
    {
        [XmlElement(Form = EsquemaLroe.U)] public SituacionRegistroType SituacionRegistro { get; set; }
    }

    [XmlType(Namespace = EsquemaLroe.Complejos)]
    public class SituacionRegistroType
    {
        /// <summary>
        /// On reading, the text must match one of EstadoRegistroEnum's four names exactly; any
        /// other value makes Deserialize throw InvalidOperationException.
        /// </summary>
        [XmlElement(Form = EsquemaLroe.U)] public EstadoRegistroEnum EstadoRegistro { get; set; }
        [XmlElement(Form = EsquemaLroe.U)] public string CodigoErrorRegistro { get; set; }
        [XmlElement(Form = EsquemaLroe.U)] public string DescripcionErrorRegistroES { get; set; }
    }

    /// <summary>
    /// XmlEnum maps each C# member, whose name can't begin with a digit, to the text the schema
    /// expects, so Item140 is written and read as 140.
    /// </summary>
    [XmlType(Namespace = EsquemaLroe.Enumerados)] public enum Modelo140Enum { [XmlEnum("140")] Item140 }
    [XmlType(Namespace = EsquemaLroe.Enumerados)] public enum Modelo240Enum { [XmlEnum("240")] Item240 }
    [XmlType(Namespace = EsquemaLroe.Enumerados)] public enum CapituloModelo140Enum { [XmlEnum("1")] Item1 }
    [XmlType(Namespace = EsquemaLroe.Enumerados)] public enum CapituloModelo240Enum { [XmlEnum("1")] Item1 }
    /// <summary>Subchapter 1.1 (income and invoices issued with TicketBAI), the one both requests send.</summary>
    [XmlType(Namespace = EsquemaLroe.Enumerados)] public enum SubcapituloModeloEnum { [XmlEnum("1.1")] Item11 }
    [XmlType(Namespace = EsquemaLroe.Enumerados)] public enum OperacionEnum { A00 }
    [XmlType(Namespace = EsquemaLroe.Enumerados)] public enum IDVersionEnum { [XmlEnum("1.0")] Item10 }
    /// <summary>
    /// Member order matters: Sí comes first, so an unset SiNoEnum property is written as S.
    /// </summary>
    [XmlType(Namespace = EsquemaLroe.Enumerados)] public enum SiNoEnum { [XmlEnum("S")] Sí, [XmlEnum("N")] No }
    [XmlType(Namespace = EsquemaLroe.Enumerados)] public enum CausaIngresoIRPFDiferenteBaseImpoIVAEnum { [XmlEnum("07")] Item07 }
    [XmlType(Namespace = EsquemaLroe.Enumerados)] public enum EstadoRegistroEnum { Correcto, AceptadoConErrores, Incorrecto, Anulado }

    // --- Named by the other schema classes (queries, assets, cash criteria, model 240 annexes): no members used ---
    public enum EstadoRegistroConsultaEnum { }
    /// <summary>
    /// These enums declare no members, so they carry no value with a name XmlSerializer could write
    /// or read; they only give the schema classes a type to refer to.
    /// </summary>
    public enum TerritorioAltaActividadEnum { }
    public enum TituloEnum { }
    public enum TipoOperacionIntracomunitariaEnum { }
    public enum TipoOperacionVentasEnConsignaEnum { }
    public enum TipoOperacionProvisionSuplidoEnum { }
    public enum TipoDeclaradoEnum { }
    public enum TipoAgrupacionEnum { }
    public enum SistemaAmortizacionEnum { }
    public enum MotivoBajaBienEnum { }
    public enum ConceptoEnum { }
    public enum ClaveDeclaranteEnum { }
    public enum TipoVehiculoEnum { }
    public enum TipoIngresoEnum { }
    public enum TipoBienEnum { }
    public enum SubTipoBienEnum { }
    public enum SiglasEnum { }
    public enum ProvinciaEnum { }
    public enum PeriodoEnum { }
    public enum OperacionRecargoEquivalenciaORegimenSimplificadoEnum { }
    public enum MedioDeCobroPagoEnum { }
    public enum CountryEnum { }
    public enum CountryMiembroType { }
    public enum BienAfectoIRPFYOIVAEnum { }
    /// <summary>
    /// The empty classes likewise hold no data: an instance would be written as an element with no
    /// children.
    /// </summary>
    public class FechaDesdeHastaType { }
    public class DocumentoPersonaType { }
    public class NIFNIFIVAPersonaType { }
    public class NIFNIFIVAType { }
    public class DocumentoType { }
    public class EntidadSucedidaType { }
    public class IDFacturaType { }
    public class IDDetalleFacturaType { }
    public class IDClaveGastoType { }
    public class IDRegistroDeclaradoType { }
    public class IDVentaEnConsignaType { }
    public class IDTransferenciaPericialOtroType { }
    public class IDCriterioCajaPagoPFType { }
    public class CriterioCajaPagoPFType { }
    public class DeclaradoIntracomunitarioType { }
    public class CabeceraFacturaConsultaType { }
    public class CabeceraFacturaGastosRecibidasType { }
    public class OperacionOriginalPagoType { }
    public class OtraInformacionTrascendenciaTributariaPJType { }
    public class OtraInformacionTrascendenciaTributariaOpIntraType { }
}
