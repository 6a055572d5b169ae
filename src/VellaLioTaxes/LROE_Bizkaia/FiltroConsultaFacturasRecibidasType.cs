namespace VellaLio.Taxes.LROE_Bizkaia
{
    using System.Xml.Serialization;


    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0")]
    [System.SerializableAttribute()]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta.xsd")]
    [System.Xml.Serialization.XmlRootAttribute(Namespace="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta.xsd", IsNullable=true)]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    public class FiltroConsultaFacturasRecibidasType
    {
        
        private DocumentoType _emisorFacturaRecibida;
        private CabeceraFacturaConsultaType _cabeceraFactura;
        private FechaDesdeHastaType _fechaRecepcion;
        private EstadoRegistroConsultaEnum _estado;
        private int _numPaginaConsulta;

        [System.Xml.Serialization.XmlElementAttribute(Form = System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public DocumentoType EmisorFacturaRecibida
        {
            get
            {
                return _emisorFacturaRecibida;
            }
            set {
                _emisorFacturaRecibida = value;
                
            }
        }

        [System.Xml.Serialization.XmlElementAttribute(Form = System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public CabeceraFacturaConsultaType CabeceraFactura
        {
            get
            {
                return _cabeceraFactura;
            }
            set {
                _cabeceraFactura = value;
                
            }
        }

        [System.Xml.Serialization.XmlElementAttribute(Form = System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public FechaDesdeHastaType FechaRecepcion
        {
            get
            {
                return _fechaRecepcion;
            }
            set {
                _fechaRecepcion = value;
                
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
