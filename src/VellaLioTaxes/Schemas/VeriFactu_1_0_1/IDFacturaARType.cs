namespace VellaLio.Taxes.Schemas.VeriFactu_1_0_1 {
    using System.Xml.Serialization;

    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "8.0.0")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/ap" +
        "licaciones/es/aeat/tike/cont/ws/SuministroInformacion.xsd")]
    [System.Xml.Serialization.XmlRootAttribute(Namespace="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/ap" +
        "licaciones/es/aeat/tike/cont/ws/SuministroInformacion.xsd", IsNullable=false)]
    public partial class IDFacturaARType {
        
        private string idEmisorFacturaField;
        
        private string numSerieFacturaField;
        
        private string fechaExpedicionFacturaField;
        
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public string IDEmisorFactura {
            get {
                return this.idEmisorFacturaField;
            }
            set {
                this.idEmisorFacturaField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public string NumSerieFactura {
            get {
                return this.numSerieFacturaField;
            }
            set {
                this.numSerieFacturaField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public string FechaExpedicionFactura {
            get {
                return this.fechaExpedicionFacturaField;
            }
            set {
                this.fechaExpedicionFacturaField = value;
            }
        }
    }
}
