namespace VellaLio.Taxes.Schemas.VeriFactu_1_0_1 {
    using System.Xml.Serialization;
    
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "8.0.0")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/t" +
        "ike/cont/ws/RespuestaConsultaLR.xsd")]
    public class RespuestaConsultaFactuSistemaFacturacionType : RespuestaConsultaType {
        
        private RegistroRespuestaConsultaRegFacturacionType[] registroRespuestaConsultaFactuSistemaFacturacionField;
        
        private IDFacturaExpedidaBCType clavePaginacionField;

        [System.Xml.Serialization.XmlElementAttribute("RegistroRespuestaConsultaFactuSistemaFacturacion", Order=0)]
        public RegistroRespuestaConsultaRegFacturacionType[] RegistroRespuestaConsultaFactuSistemaFacturacion {
            get {
                return this.registroRespuestaConsultaFactuSistemaFacturacionField;
            }
            set {
                this.registroRespuestaConsultaFactuSistemaFacturacionField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public IDFacturaExpedidaBCType ClavePaginacion {
            get {
                return this.clavePaginacionField;
            }
            set {
                this.clavePaginacionField = value;
            }
        }
    }
}
