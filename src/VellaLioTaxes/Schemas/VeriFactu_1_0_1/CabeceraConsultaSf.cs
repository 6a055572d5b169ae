namespace VellaLio.Taxes.Schemas.VeriFactu_1_0_1 {
    using System.Xml.Serialization;
    
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "8.0.0")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/t" +
        "ike/cont/ws/SuministroInformacion.xsd")]
    [System.Xml.Serialization.XmlRootAttribute("CabeceraConsultaSf", Namespace="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/t" +
        "ike/cont/ws/SuministroInformacion.xsd", IsNullable=false)]
    public class CabeceraConsultaSf {
        
        private VersionType iDVersionField;
        
        private object itemField;
        
        private IndicadorRepresentanteType indicadorRepresentanteField;

        private bool indicadorRepresentanteFieldSpecified;

        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public VersionType IDVersion {
            get {
                return this.iDVersionField;
            }
            set {
                this.iDVersionField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute("Destinatario", typeof(PersonaFisicaJuridicaESType), Order=1)]
        [System.Xml.Serialization.XmlElementAttribute("ObligadoEmision", typeof(ObligadoEmisionConsultaType), Order=1)]
        public object Item {
            get {
                return this.itemField;
            }
            set {
                this.itemField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public IndicadorRepresentanteType IndicadorRepresentante {
            get {
                return this.indicadorRepresentanteField;
            }
            set {
                this.indicadorRepresentanteField = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool IndicadorRepresentanteSpecified {
            get {
                return this.indicadorRepresentanteFieldSpecified;
            }
            set {
                this.indicadorRepresentanteFieldSpecified = value;
            }
        }
    }
}
