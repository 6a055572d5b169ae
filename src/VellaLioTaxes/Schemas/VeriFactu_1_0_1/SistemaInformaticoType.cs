namespace VellaLio.Taxes.Schemas.VeriFactu_1_0_1 {
    using System.Xml.Serialization;

    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "8.0.0")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/ap" +
        "licaciones/es/aeat/tike/cont/ws/SuministroInformacion.xsd")]
    [System.Xml.Serialization.XmlRootAttribute(Namespace="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/ap" +
        "licaciones/es/aeat/tike/cont/ws/SuministroInformacion.xsd", IsNullable=false)]
    public partial class SistemaInformaticoType {
        
        private string nombreRazonField;
        
        private object itemField;
        
        private string nombreSistemaInformaticoField;
        
        private string idSistemaInformaticoField;
        
        private string versionField;
        
        private string numeroInstalacionField;
        
        private SiNoType tipoUsoPosibleSoloVerifactuField;
        
        private SiNoType tipoUsoPosibleMultiOTField;
        
        private SiNoType indicadorMultiplesOTField;
        
        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public string NombreRazon {
            get {
                return this.nombreRazonField;
            }
            set {
                this.nombreRazonField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute("IDOtro", typeof(IDOtroType), Order=1)]
        [System.Xml.Serialization.XmlElementAttribute("NIF", typeof(string), Order=1)]
        public object Item {
            get {
                return this.itemField;
            }
            set {
                this.itemField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public string NombreSistemaInformatico {
            get {
                return this.nombreSistemaInformaticoField;
            }
            set {
                this.nombreSistemaInformaticoField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=3)]
        public string IdSistemaInformatico {
            get {
                return this.idSistemaInformaticoField;
            }
            set {
                this.idSistemaInformaticoField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=4)]
        public string Version {
            get {
                return this.versionField;
            }
            set {
                this.versionField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=5)]
        public string NumeroInstalacion {
            get {
                return this.numeroInstalacionField;
            }
            set {
                this.numeroInstalacionField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=6)]
        public SiNoType TipoUsoPosibleSoloVerifactu {
            get {
                return this.tipoUsoPosibleSoloVerifactuField;
            }
            set {
                this.tipoUsoPosibleSoloVerifactuField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=7)]
        public SiNoType TipoUsoPosibleMultiOT {
            get {
                return this.tipoUsoPosibleMultiOTField;
            }
            set {
                this.tipoUsoPosibleMultiOTField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=8)]
        public SiNoType IndicadorMultiplesOT {
            get {
                return this.indicadorMultiplesOTField;
            }
            set {
                this.indicadorMultiplesOTField = value;
            }
        }
    }
}
