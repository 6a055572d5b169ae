namespace VellaLio.Taxes.Schemas.VeriFactu_1_0_1 {
    using System.Xml.Serialization;

    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "8.0.0")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/ap" +
        "licaciones/es/aeat/tike/cont/ws/SuministroInformacion.xsd")]
    [System.Xml.Serialization.XmlRootAttribute(Namespace="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/ap" +
        "licaciones/es/aeat/tike/cont/ws/SuministroInformacion.xsd", IsNullable=false)]
    public partial class CabeceraType {
        
        private PersonaFisicaJuridicaESType obligadoEmisionField;
        
        private PersonaFisicaJuridicaESType representanteField;
        
        private CabeceraTypeRemisionVoluntaria remisionVoluntariaField;
        
        private CabeceraTypeRemisionRequerimiento remisionRequerimientoField;
        
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public PersonaFisicaJuridicaESType ObligadoEmision {
            get {
                return this.obligadoEmisionField;
            }
            set {
                this.obligadoEmisionField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public PersonaFisicaJuridicaESType Representante {
            get {
                return this.representanteField;
            }
            set {
                this.representanteField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public CabeceraTypeRemisionVoluntaria RemisionVoluntaria {
            get {
                return this.remisionVoluntariaField;
            }
            set {
                this.remisionVoluntariaField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=3)]
        public CabeceraTypeRemisionRequerimiento RemisionRequerimiento {
            get {
                return this.remisionRequerimientoField;
            }
            set {
                this.remisionRequerimientoField = value;
            }
        }
    }
}
