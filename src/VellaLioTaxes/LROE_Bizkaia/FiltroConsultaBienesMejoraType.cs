namespace VellaLio.Taxes.LROE_Bizkaia
{
    using System.Xml.Serialization;


    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0")]
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta.xsd")]
    [System.Xml.Serialization.XmlRootAttribute(Namespace="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta.xsd", IsNullable=true)]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    public class FiltroConsultaBienesMejoraType
    {
        
        private string _referenciaBien;
        private string _referenciaBienOriginal;
        private FechaDesdeHastaType _fechaOperacion;
        private TituloEnum _titulo;
        private EstadoRegistroConsultaEnum _estado;
        private int _numPaginaConsulta;

        [System.Xml.Serialization.XmlElementAttribute(Form = System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public string ReferenciaBien
        {
            get
            {
                return _referenciaBien;
            }
            set {
                _referenciaBien = value;
                
            }
        }

        [System.Xml.Serialization.XmlElementAttribute(Form = System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public string ReferenciaBienOriginal
        {
            get
            {
                return _referenciaBienOriginal;
            }
            set {
                _referenciaBienOriginal = value;
                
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
        public TituloEnum Titulo
        {
            get
            {
                return _titulo;
            }
            set {
                _titulo = value;
                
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
