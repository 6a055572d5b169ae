namespace VellaLio.Taxes.Schemas.VeriFactu_1_0_1 {
    using System.Xml.Serialization;
    
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "8.0.0")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/t" +
        "ike/cont/ws/SuministroInformacion.xsd")]
    [System.Xml.Serialization.XmlRootAttribute("IDFacturaExpedidaBajaType", Namespace="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/t" +
        "ike/cont/ws/SuministroInformacion.xsd", IsNullable=false)]
    public class IDFacturaExpedidaBajaType {
        
        private string iDEmisorFacturaAnuladaField;
        
        private string numSerieFacturaAnuladaField;
        
        private string fechaExpedicionFacturaAnuladaField;

        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public string IDEmisorFacturaAnulada {
            get {
                return this.iDEmisorFacturaAnuladaField;
            }
            set {
                this.iDEmisorFacturaAnuladaField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public string NumSerieFacturaAnulada {
            get {
                return this.numSerieFacturaAnuladaField;
            }
            set {
                this.numSerieFacturaAnuladaField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public string FechaExpedicionFacturaAnulada {
            get {
                return this.fechaExpedicionFacturaAnuladaField;
            }
            set {
                this.fechaExpedicionFacturaAnuladaField = value;
            }
        }
    }
}
