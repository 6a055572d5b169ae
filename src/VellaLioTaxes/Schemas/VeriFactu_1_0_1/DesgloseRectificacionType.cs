namespace VellaLio.Taxes.Schemas.VeriFactu_1_0_1 {
    using System.Xml.Serialization;

    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "8.0.0")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/ap" +
        "licaciones/es/aeat/tike/cont/ws/SuministroInformacion.xsd")]
    [System.Xml.Serialization.XmlRootAttribute(Namespace="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/ap" +
        "licaciones/es/aeat/tike/cont/ws/SuministroInformacion.xsd", IsNullable=false)]
    public partial class DesgloseRectificacionType {
        
        private string baseRectificadaField;
        
        private string cuotaRectificadaField;
        
        private string cuotaRecargoRectificadoField;
        
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public string BaseRectificada {
            get {
                return this.baseRectificadaField;
            }
            set {
                this.baseRectificadaField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public string CuotaRectificada {
            get {
                return this.cuotaRectificadaField;
            }
            set {
                this.cuotaRectificadaField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public string CuotaRecargoRectificado {
            get {
                return this.cuotaRecargoRectificadoField;
            }
            set {
                this.cuotaRecargoRectificadoField = value;
            }
        }
    }
}
