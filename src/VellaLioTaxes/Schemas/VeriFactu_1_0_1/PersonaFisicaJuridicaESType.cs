namespace VellaLio.Taxes.Schemas.VeriFactu_1_0_1 {
    using System.Xml.Serialization;

    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "8.0.0")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/ap" +
        "licaciones/es/aeat/tike/cont/ws/SuministroInformacion.xsd")]
    [System.Xml.Serialization.XmlRootAttribute(Namespace="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/ap" +
        "licaciones/es/aeat/tike/cont/ws/SuministroInformacion.xsd", IsNullable=false)]
    public partial class PersonaFisicaJuridicaESType {
        
        private string nombreRazonField;
        
        private string nifField;
        
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public string NombreRazon {
            get {
                return this.nombreRazonField;
            }
            set {
                this.nombreRazonField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public string NIF {
            get {
                return this.nifField;
            }
            set {
                this.nifField = value;
            }
        }
    }
}
