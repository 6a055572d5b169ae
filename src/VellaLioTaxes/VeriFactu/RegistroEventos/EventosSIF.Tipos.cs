// Types of the tax agency's public event-record schema (EventosSIF.xsd, VERI*FACTU) that RegistroEventos.cs and
// EventosSIF.cs name but no file of Back end holds. Written from the published schema's element names and from
// the callers; only the types and members the callers use.
using System.Xml.Serialization;

namespace VellaLio.Taxes.Verifactu.RegistroEventos
{
    /// <summary>
    /// Classes and enums that XmlSerializer maps onto the elements of the event-record schema, each
    /// one placed in the single namespace held in Ns. Enum members carry XmlEnum codes, so the XML
    /// text is the code, not the member name or its number. Order values fix the sequence in which
    /// child elements are written, and XmlSerializer requires Order on every serialized member of a
    /// class once one member has it. A member typed object with two XmlElement attributes is a
    /// choice: the runtime type of its value picks the element name.
    /// </summary>
    internal static class EventosSIF
    {
        /// <summary>
        /// Every XmlType in the file names this value, so changing it moves every element into
        /// another namespace and the output no longer matches the schema's.
        /// </summary>
        internal const string Ns = "https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/tike/cont/ws/EventosSIF.xsd";
    }

    [XmlType(Namespace = EventosSIF.Ns)]
    public enum VersionType
    {
        /// <summary>
        /// Serializes as the text 1.0; the member name Item10 never appears in the XML.
        /// </summary>
        [XmlEnum("1.0")] Item10
    }

    [XmlType(Namespace = EventosSIF.Ns)]
    public enum SiNoType { S, N }

    [XmlType(Namespace = EventosSIF.Ns)]
    public enum TipoHuellaType
    {
        [XmlEnum("01")] Item01
    }

    [XmlType(Namespace = EventosSIF.Ns)]
    public enum TipoEventoType
    {
        /// <summary>
        /// Each member's integer value is its position, not its code: Item90 is 10 numerically but
        /// is written as 90, so casting the code number to this enum gives the wrong member.
        /// </summary>
        [XmlEnum("01")] Item01,
        [XmlEnum("02")] Item02,
        [XmlEnum("03")] Item03,
        [XmlEnum("04")] Item04,
        [XmlEnum("05")] Item05,
        [XmlEnum("06")] Item06,
        [XmlEnum("07")] Item07,
        [XmlEnum("08")] Item08,
        [XmlEnum("09")] Item09,
        [XmlEnum("10")] Item10,
        [XmlEnum("90")] Item90
    }

    [XmlType(Namespace = EventosSIF.Ns)]
    public enum TipoAnomaliaType
    {
        [XmlEnum("01")] Item01,
        [XmlEnum("02")] Item02,
        [XmlEnum("03")] Item03,
        [XmlEnum("04")] Item04,
        [XmlEnum("05")] Item05,
        [XmlEnum("06")] Item06,
        [XmlEnum("07")] Item07,
        [XmlEnum("08")] Item08,
        [XmlEnum("09")] Item09,
        [XmlEnum("10")] Item10,
        [XmlEnum("11")] Item11,
        [XmlEnum("12")] Item12,
        [XmlEnum("13")] Item13,
        [XmlEnum("14")] Item14,
        [XmlEnum("15")] Item15,
        [XmlEnum("90")] Item90
    }

    [XmlType(Namespace = EventosSIF.Ns)]
    public class TipoEventoAgrType
    {
        [XmlElement(Order = 0)] public TipoEventoType TipoEvento { get; set; }
        /// <summary>
        /// A string, so the count is written exactly as the caller formats it, with no numeric
        /// check.
        /// </summary>
        [XmlElement(Order = 1)] public string NumeroDeEventos { get; set; }
    }

    [XmlType(Namespace = EventosSIF.Ns)]
    public class IDOtroType
    {
        [XmlElement(Order = 0)] public string CodigoPais { get; set; }
        [XmlElement(Order = 1)] public string IDType { get; set; }
        [XmlElement(Order = 2)] public string ID { get; set; }
    }

    [XmlType(Namespace = EventosSIF.Ns)]
    public class SistemaInformaticoType
    {
        [XmlElement(Order = 0)] public string NombreRazon { get; set; }
        /// <summary>
        /// A string value is written as a NIF element and an IDOtroType as an IDOtro element; null
        /// writes neither, and a value of any other type makes serialization fail.
        /// </summary>
        [XmlElement("NIF", typeof(string), Order = 1)]
        [XmlElement("IDOtro", typeof(IDOtroType), Order = 1)]
        public object Item { get; set; }
        [XmlElement(Order = 2)] public string NombreSistemaInformatico { get; set; }
        [XmlElement(Order = 3)] public string IdSistemaInformatico { get; set; }
        [XmlElement(Order = 4)] public string Version { get; set; }
        [XmlElement(Order = 5)] public string NumeroInstalacion { get; set; }
        /// <summary>
        /// These three enums have no Specified flag, so they are always written; left unset they
        /// hold S, the first member, so an unset flag reads as S rather than N.
        /// </summary>
        [XmlElement(Order = 6)] public SiNoType TipoUsoPosibleSoloVerifactu { get; set; }
        [XmlElement(Order = 7)] public SiNoType TipoUsoPosibleMultiOT { get; set; }
        [XmlElement(Order = 8)] public SiNoType IndicadorMultiplesOT { get; set; }
    }

    [XmlType(Namespace = EventosSIF.Ns)]
    public class RegEventoAntType
    {
        [XmlElement(Order = 0)] public TipoEventoType TipoEvento { get; set; }
        [XmlElement(Order = 1)] public string FechaHoraHusoGenEvento { get; set; }
        [XmlElement(Order = 2)] public string HuellaEvento { get; set; }
    }

    [XmlType(Namespace = EventosSIF.Ns)]
    public class EncadenamientoType
    {
        // "PrimerEvento" (the text "S") for the first record of a chain, else the previous event.
        [XmlElement("PrimerEvento", typeof(string))]
        [XmlElement("EventoAnterior", typeof(RegEventoAntType))]
        public object Item { get; set; }
    }

    [XmlType(Namespace = EventosSIF.Ns)]
    public class EventoType
    {
        /// <summary>
        /// Null reference members such as OtrosDatosEvento are left out of the XML, while
        /// TipoEvento and TipoHuella, being enums, are always written, as 01 when unset.
        /// </summary>
        [XmlElement(Order = 0)] public SistemaInformaticoType SistemaInformatico { get; set; }
        [XmlElement(Order = 1)] public PersonaFisicaJuridicaESType ObligadoEmision { get; set; }
        [XmlElement(Order = 2)] public string FechaHoraHusoGenEvento { get; set; }
        [XmlElement(Order = 3)] public TipoEventoType TipoEvento { get; set; }
        [XmlElement(Order = 4)] public DatosPropiosEventoType DatosPropiosEvento { get; set; }
        [XmlElement(Order = 5)] public string OtrosDatosEvento { get; set; }
        [XmlElement(Order = 6)] public EncadenamientoType Encadenamiento { get; set; }
        [XmlElement(Order = 7)] public TipoHuellaType TipoHuella { get; set; }
        [XmlElement(Order = 8)] public string HuellaEvento { get; set; }
    }
}
