namespace VellaLio.Taxes.Schemas.VeriFactu_1_0_1 {
    using System.Xml.Serialization;

    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "8.0.0")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/ap" +
        "licaciones/es/aeat/tike/cont/ws/SuministroInformacion.xsd")]
    [System.Xml.Serialization.XmlRootAttribute(Namespace="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/ap" +
        "licaciones/es/aeat/tike/cont/ws/SuministroInformacion.xsd", IsNullable=false)]
    public partial class DatosPresentacion2Type {
        
        private string nifPresentadorField;
        
        private System.DateTime timestampPresentacionField;
        
        private string idPeticionField;
        
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public string NIFPresentador {
            get {
                return this.nifPresentadorField;
            }
            set {
                this.nifPresentadorField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public System.DateTime TimestampPresentacion {
            get {
                return this.timestampPresentacionField;
            }
            set {
                this.timestampPresentacionField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public string IdPeticion {
            get {
                return this.idPeticionField;
            }
            set {
                this.idPeticionField = value;
            }
        }
    }
}
