namespace VellaLio.Taxes.Schemas.VeriFactu_1_0_1 {
    using System.Xml.Serialization;
    
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Tools.ServiceModel.Svcutil", "8.0.0")]
    [System.Xml.Serialization.XmlIncludeAttribute(typeof(RespuestaConsultaFactuSistemaFacturacionType))]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/t" +
        "ike/cont/ws/RespuestaConsultaLR.xsd")]
    public class RespuestaConsultaType {
        
        private CabeceraConsultaSf cabeceraField;
        
        private RespuestaConsultaTypePeriodoImputacion periodoImputacionField;
        
        private IndicadorPaginacionType indicadorPaginacionField;
        
        private ResultadoConsultaType resultadoConsultaField;

        [System.Xml.Serialization.XmlElementAttribute(Order=0)]
        public CabeceraConsultaSf Cabecera {
            get {
                return this.cabeceraField;
            }
            set {
                this.cabeceraField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=1)]
        public RespuestaConsultaTypePeriodoImputacion PeriodoImputacion {
            get {
                return this.periodoImputacionField;
            }
            set {
                this.periodoImputacionField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=2)]
        public IndicadorPaginacionType IndicadorPaginacion {
            get {
                return this.indicadorPaginacionField;
            }
            set {
                this.indicadorPaginacionField = value;
            }
        }
        
        [System.Xml.Serialization.XmlElementAttribute(Order=3)]
        public ResultadoConsultaType ResultadoConsulta {
            get {
                return this.resultadoConsultaField;
            }
            set {
                this.resultadoConsultaField = value;
            }
        }
    }
}
