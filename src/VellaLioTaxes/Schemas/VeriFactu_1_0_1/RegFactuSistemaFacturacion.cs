namespace VellaLio.Taxes.Schemas.VeriFactu_1_0_1 {
    using System.Xml.Serialization;

    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "8.0.0")]
    [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/ap" +
        "licaciones/es/aeat/tike/cont/ws/SuministroLR.xsd")]
    public partial class RegFactuSistemaFacturacion {
        
        private CabeceraType cabeceraField;
        
        private RegistroFacturaType[] registroFacturaField;
        
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public CabeceraType Cabecera {
            get {
                return this.cabeceraField;
            }
            set {
                this.cabeceraField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute("RegistroFactura", Order=1)]
        public RegistroFacturaType[] RegistroFactura {
            get {
                return this.registroFacturaField;
            }
            set {
                this.registroFacturaField = value;
            }
        }
    }
}
