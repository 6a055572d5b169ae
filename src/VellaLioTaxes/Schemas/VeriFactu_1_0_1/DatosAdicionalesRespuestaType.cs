namespace VellaLio.Taxes.Schemas.VeriFactu_1_0_1 {
    using System.Xml.Serialization;
    
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "8.0.0")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/t" +
        "ike/cont/ws/ConsultaLR.xsd")]
    public class DatosAdicionalesRespuestaType {
        
        private MostrarNombreRazonEmisorType mostrarNombreRazonEmisorField;
        
        private bool mostrarNombreRazonEmisorFieldSpecified;
        
        private MostrarSistemaInformaticoType mostrarSistemaInformaticoField;
        
        private bool mostrarSistemaInformaticoFieldSpecified;

        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public MostrarNombreRazonEmisorType MostrarNombreRazonEmisor {
            get {
                return this.mostrarNombreRazonEmisorField;
            }
            set {
                this.mostrarNombreRazonEmisorField = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool MostrarNombreRazonEmisorSpecified {
            get {
                return this.mostrarNombreRazonEmisorFieldSpecified;
            }
            set {
                this.mostrarNombreRazonEmisorFieldSpecified = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public MostrarSistemaInformaticoType MostrarSistemaInformatico {
            get {
                return this.mostrarSistemaInformaticoField;
            }
            set {
                this.mostrarSistemaInformaticoField = value;
            }
        }
        
        [System.Xml.Serialization.XmlIgnoreAttribute()]
        public bool MostrarSistemaInformaticoSpecified {
            get {
                return this.mostrarSistemaInformaticoFieldSpecified;
            }
            set {
                this.mostrarSistemaInformaticoFieldSpecified = value;
            }
        }
    }
}
