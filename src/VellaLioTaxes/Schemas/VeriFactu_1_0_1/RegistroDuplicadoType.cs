namespace VellaLio.Taxes.Schemas.VeriFactu_1_0_1 {
    using System.Xml.Serialization;
    
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "8.0.0")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/t" +
        "ike/cont/ws/SuministroInformacion.xsd")]
    [System.Xml.Serialization.XmlRootAttribute("RegistroDuplicadoType", Namespace="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/t" +
        "ike/cont/ws/SuministroInformacion.xsd", IsNullable=false)]
    public class RegistroDuplicadoType {
        
        private string idPeticionRegistroDuplicadoField;
        
        private EstadoRegistroSFType estadoRegistroDuplicadoField;
        
        private string codigoErrorRegistroField;
        
        private string descripcionErrorRegistroField;

        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public string IdPeticionRegistroDuplicado {
            get {
                return this.idPeticionRegistroDuplicadoField;
            }
            set {
                this.idPeticionRegistroDuplicadoField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public EstadoRegistroSFType EstadoRegistroDuplicado {
            get {
                return this.estadoRegistroDuplicadoField;
            }
            set {
                this.estadoRegistroDuplicadoField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(DataType="integer", Order=2)]
        public string CodigoErrorRegistro {
            get {
                return this.codigoErrorRegistroField;
            }
            set {
                this.codigoErrorRegistroField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=3)]
        public string DescripcionErrorRegistro {
            get {
                return this.descripcionErrorRegistroField;
            }
            set {
                this.descripcionErrorRegistroField = value;
            }
        }
    }
}
