namespace VellaLio.Taxes.Schemas.VeriFactu_1_0_1 {
    using System.Xml.Serialization;
    
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "8.0.0")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/t" +
        "ike/cont/ws/ConsultaLR.xsd")]
    public class ConsultaFactuSistemaFacturacionType {
        
        private CabeceraConsultaSf cabeceraField;
        
        private LRFiltroRegFacturacionType filtroConsultaField;
        
        private DatosAdicionalesRespuestaType datosAdicionalesRespuestaField;

        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public CabeceraConsultaSf Cabecera {
            get {
                return this.cabeceraField;
            }
            set {
                this.cabeceraField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public LRFiltroRegFacturacionType FiltroConsulta {
            get {
                return this.filtroConsultaField;
            }
            set {
                this.filtroConsultaField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public DatosAdicionalesRespuestaType DatosAdicionalesRespuesta {
            get {
                return this.datosAdicionalesRespuestaField;
            }
            set {
                this.datosAdicionalesRespuestaField = value;
            }
        }
    }
}
