namespace VellaLio.Taxes.Schemas.VeriFactu_1_0_1 {
    using System.Xml.Serialization;
    
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "8.0.0")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/t" +
        "ike/cont/ws/RespuestaConsultaLR.xsd")]
    public class RegistroRespuestaConsultaRegFacturacionType {
        
        private IDFacturaExpedidaType iDFacturaField;
        
        private RespuestaDatosRegistroFacturacionType datosRegistroFacturacionField;
        
        private DatosPresentacion2Type datosPresentacionField;
        
        private EstadoRegFactuType estadoRegistroField;

        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public IDFacturaExpedidaType IDFactura {
            get {
                return this.iDFacturaField;
            }
            set {
                this.iDFacturaField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public RespuestaDatosRegistroFacturacionType DatosRegistroFacturacion {
            get {
                return this.datosRegistroFacturacionField;
            }
            set {
                this.datosRegistroFacturacionField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public DatosPresentacion2Type DatosPresentacion {
            get {
                return this.datosPresentacionField;
            }
            set {
                this.datosPresentacionField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=3)]
        public EstadoRegFactuType EstadoRegistro {
            get {
                return this.estadoRegistroField;
            }
            set {
                this.estadoRegistroField = value;
            }
        }
    }
}
