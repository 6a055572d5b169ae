// Types of the tax agency's public invoice-record schema (SuministroInformacion.xsd, VERI*FACTU) that
// TaxRegistry.cs, VeriFactu/VeriFactuHashAlta.cs and the validators name but no file of Back end holds
// (the rest of the schema's generated classes stand in Schemas/VeriFactu_1_0_1). Written from the
// published schema's element names; only the members the callers use.
using System.Xml.Serialization;

namespace VellaLio.Taxes.Schemas.VeriFactu_1_0_1
{
    [XmlType(Namespace = "https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/tike/cont/ws/SuministroInformacion.xsd")]
    public enum ClaveTipoFacturaType { F1, F2, R1, R2, R3, R4, R5, F3 }

    [XmlType(Namespace = "https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/tike/cont/ws/SuministroInformacion.xsd")]
    public class RegistroFacturacionAltaTypeEncadenamiento
    {
        // "PrimerRegistro" (the text "S") for the first record of a chain, else the previous invoice.
        [XmlElement("PrimerRegistro", typeof(string))]
        [XmlElement("RegistroAnterior", typeof(EncadenamientoFacturaAnteriorType))]
        public object Item { get; set; }
    }

    [XmlType(Namespace = "https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/tike/cont/ws/SuministroInformacion.xsd")]
    [XmlRoot("RegistroAlta", Namespace = "https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/tike/cont/ws/SuministroLR.xsd")]
    public class RegistroFacturacionAltaType
    {
        [XmlElement(Order = 0)] public IDFacturaExpedidaType IDFactura { get; set; }
        [XmlElement(Order = 1)] public ClaveTipoFacturaType TipoFactura { get; set; }
        [XmlElement(Order = 2)] public string CuotaTotal { get; set; }
        [XmlElement(Order = 3)] public string ImporteTotal { get; set; }
        [XmlElement(Order = 4)] public RegistroFacturacionAltaTypeEncadenamiento Encadenamiento { get; set; }
        [XmlElement(Order = 5)] public string FechaHoraHusoGenRegistro { get; set; }
        [XmlElement(Order = 6)] public string Huella { get; set; }
    }
}

namespace VellaLio.Taxes.Schemas.VeriFactu_1_0_1
{
    [XmlType(Namespace = "https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/tike/cont/ws/SuministroInformacion.xsd")]
    public enum PrimerRegistroCadenaType { S }
}
