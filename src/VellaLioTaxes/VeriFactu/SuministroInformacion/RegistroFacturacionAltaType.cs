// Types of the tax agency's public invoice-record schema (SuministroInformacion.xsd, VERI*FACTU) that
// TaxRegistry.cs, VeriFactu/VeriFactuHashAlta.cs and the validators name but no file of Back end holds
// (the rest of the schema's generated classes stand in Schemas/VeriFactu_1_0_1). Written from the
// published schema's element names; only the members the callers use.
using System.Xml.Serialization;

namespace VellaLio.Taxes.Schemas.VeriFactu_1_0_1
{
    /// <summary>
    /// Written as the member names F1, F2 and so on; the integer order differs from the names, F3
    /// being 7 after R5, and an unset value is F1.
    /// </summary>
    [XmlType(Namespace = "https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/tike/cont/ws/SuministroInformacion.xsd")]
    public enum ClaveTipoFacturaType { F1, F2, R1, R2, R3, R4, R5, F3 }

    /// <summary>
    /// The runtime type makes the choice: a PrimerRegistroCadenaType writes PrimerRegistro with the
    /// text S, an EncadenamientoFacturaAnteriorType writes RegistroAnterior, and any other type
    /// makes serialization fail.
    /// </summary>
    [XmlType(Namespace = "https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/tike/cont/ws/SuministroInformacion.xsd")]
    public class RegistroFacturacionAltaTypeEncadenamiento
    {
        // "PrimerRegistro" ("S") for the first record of a chain, else the previous invoice.
        [XmlElement("PrimerRegistro", typeof(PrimerRegistroCadenaType))]
        [XmlElement("RegistroAnterior", typeof(EncadenamientoFacturaAnteriorType))]
        public object Item { get; set; }
    }

    /// <summary>
    /// XmlRoot applies only when this class is the object serialized, giving a RegistroAlta root
    /// element in the schema's namespace; nested inside another class, the property's own element
    /// name is used instead.
    /// </summary>
    [XmlType(Namespace = "https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/tike/cont/ws/SuministroInformacion.xsd")]
    [XmlRoot("RegistroAlta", Namespace = "https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/tike/cont/ws/SuministroInformacion.xsd")]
    public class RegistroFacturacionAltaType
    {
        [XmlElement(Order = 0)] public VersionType IDVersion { get; set; }
        [XmlElement(Order = 1)] public IDFacturaExpedidaType IDFactura { get; set; }
        [XmlElement(Order = 2)] public string NombreRazonEmisor { get; set; }
        [XmlElement(Order = 3)] public SubsanacionType Subsanacion { get; set; }
        /// <summary>
        /// XmlSerializer writes Subsanacion only when this flag is true, so setting the value alone
        /// leaves it out of the XML; each XmlIgnore'd Specified flag below works the same way for
        /// its partner and needs no Order.
        /// </summary>
        [XmlIgnore] public bool SubsanacionSpecified { get; set; }
        [XmlElement(Order = 4)] public RechazoPrevioType RechazoPrevio { get; set; }
        [XmlIgnore] public bool RechazoPrevioSpecified { get; set; }
        /// <summary>
        /// No Specified flag, so TipoFactura is always written, as F1 if never set.
        /// </summary>
        [XmlElement(Order = 5)] public ClaveTipoFacturaType TipoFactura { get; set; }
        [XmlElement(Order = 6)] public ClaveTipoRectificativaType TipoRectificativa { get; set; }
        [XmlIgnore] public bool TipoRectificativaSpecified { get; set; }
        /// <summary>
        /// Written as a FacturasRectificadas wrapper holding one IDFacturaRectificada per item; a
        /// null array leaves the wrapper out, while an empty array writes an empty wrapper.
        /// </summary>
        [XmlArray(Order = 7)] [XmlArrayItem("IDFacturaRectificada", IsNullable = false)] public IDFacturaARType[] FacturasRectificadas { get; set; }
        [XmlArray(Order = 8)] [XmlArrayItem("IDFacturaSustituida", IsNullable = false)] public IDFacturaARType[] FacturasSustituidas { get; set; }
        /// <summary>
        /// Dates and amounts in this class are strings, written exactly as the caller formats them,
        /// with no rounding or separator applied; a null string leaves its element out.
        /// </summary>
        [XmlElement(Order = 9)] public string FechaOperacion { get; set; }
        [XmlElement(Order = 10)] public string DescripcionOperacion { get; set; }
        [XmlElement(Order = 11)] public SimplificadaCualificadaType FacturaSimplificadaArt7273 { get; set; }
        [XmlIgnore] public bool FacturaSimplificadaArt7273Specified { get; set; }
        [XmlElement(Order = 12)] public CompletaSinDestinatarioType FacturaSinIdentifDestinatarioArt61d { get; set; }
        [XmlIgnore] public bool FacturaSinIdentifDestinatarioArt61dSpecified { get; set; }
        [XmlElement(Order = 13)] public MacrodatoType Macrodato { get; set; }
        [XmlIgnore] public bool MacrodatoSpecified { get; set; }
        [XmlElement(Order = 14)] public TercerosODestinatarioType EmitidaPorTerceroODestinatario { get; set; }
        [XmlIgnore] public bool EmitidaPorTerceroODestinatarioSpecified { get; set; }
        [XmlArray(Order = 15)] [XmlArrayItem("IDDestinatario", IsNullable = false)] public PersonaFisicaJuridicaType[] Destinatarios { get; set; }
        [XmlElement(Order = 16)] public CuponType Cupon { get; set; }
        [XmlIgnore] public bool CuponSpecified { get; set; }
        [XmlArray(Order = 17)] [XmlArrayItem("DetalleDesglose", IsNullable = false)] public DetalleType[] Desglose { get; set; }
        [XmlElement(Order = 18)] public string CuotaTotal { get; set; }
        [XmlElement(Order = 19)] public string ImporteTotal { get; set; }
        /// <summary>
        /// The caller must set the Item inside; a new instance carries no choice and writes an
        /// empty Encadenamiento element.
        /// </summary>
        [XmlElement(Order = 20)] public RegistroFacturacionAltaTypeEncadenamiento Encadenamiento { get; set; }
        [XmlElement(Order = 21)] public SistemaInformaticoType SistemaInformatico { get; set; }
        [XmlElement(Order = 22)] public string FechaHoraHusoGenRegistro { get; set; }
        [XmlElement(Order = 23)] public TipoHuellaType TipoHuella { get; set; }
        /// <summary>
        /// Holds the hash as given; nothing in this class computes it or checks it against the
        /// fields above.
        /// </summary>
        [XmlElement(Order = 24)] public string Huella { get; set; }
    }
}

namespace VellaLio.Taxes.Schemas.VeriFactu_1_0_1
{
    /// <summary>
    /// S is the only member and so also the default value; it is written as the text S.
    /// </summary>
    [XmlType(Namespace = "https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/tike/cont/ws/SuministroInformacion.xsd")]
    public enum PrimerRegistroCadenaType { S }
}
