namespace VellaLio.Taxes.LROE_Bizkaia
{
    using System.Xml.Serialization;


    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0")]
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta.xsd")]
    [System.Xml.Serialization.XmlRootAttribute(Namespace="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta.xsd", IsNullable=true)]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    public class FiltroConsultaAgrupacionesAltaType
    {
        
        private string _referenciaAgrupacion;
        private TipoAgrupacionEnum _tipoAgrupacion;
        private FechaDesdeHastaType _fechaOperacion;
        private EstadoRegistroConsultaEnum _estado;
        private int _numPaginaConsulta;

        [System.Xml.Serialization.XmlElementAttribute(Form = System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public string ReferenciaAgrupacion
        {
            get
            {
                return _referenciaAgrupacion;
            }
            set {
                _referenciaAgrupacion = value;
                
            }
        }

        [System.Xml.Serialization.XmlElementAttribute(Form = System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public TipoAgrupacionEnum TipoAgrupacion
        {
            get
            {
                return _tipoAgrupacion;
            }
            set {
                _tipoAgrupacion = value;
                
            }
        }

        [System.Xml.Serialization.XmlElementAttribute(Form = System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public FechaDesdeHastaType FechaOperacion
        {
            get
            {
                return _fechaOperacion;
            }
            set {
                _fechaOperacion = value;
                
            }
        }

        [System.Xml.Serialization.XmlElementAttribute(Form = System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public EstadoRegistroConsultaEnum Estado
        {
            get
            {
                return _estado;
            }
            set {
                _estado = value;
                
            }
        }

        [System.Xml.Serialization.XmlElementAttribute(Form = System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public int NumPaginaConsulta
        {
            get
            {
                return _numPaginaConsulta;
            }
            set {
                _numPaginaConsulta = value;
                
            }
        }
    }
}
