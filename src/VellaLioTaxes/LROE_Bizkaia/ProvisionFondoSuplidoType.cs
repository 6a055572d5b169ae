namespace VellaLio.Taxes.LROE_Bizkaia
{
    [System.Serializable]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")]
    public class ProvisionFondoSuplidoType
    {
        private TipoOperacionProvisionSuplidoEnum _tipoOperacion;
        private TerritorioAltaActividadEnum _territorioAltaActividad;
        private string _epigrafe;
        private string _fechaOperacion;
        private string _importePercibido;
        private DocumentoPersonaType _declarado;
        private DatosOperacionType _datosOperacion;

        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public TipoOperacionProvisionSuplidoEnum TipoOperacion
        {
            get
            {
                return this._tipoOperacion;
            }
            set
            {
                this._tipoOperacion = value;
            }
        }

        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public TerritorioAltaActividadEnum TerritorioAltaActividad
        {
            get
            {
                return this._territorioAltaActividad;
            }
            set
            {
                this._territorioAltaActividad = value;
            }
        }

        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public string Epigrafe
        {
            get
            {
                return this._epigrafe;
            }
            set
            {
                this._epigrafe = value;
            }
        }

        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public string FechaOperacion
        {
            get
            {
                return this._fechaOperacion;
            }
            set
            {
                this._fechaOperacion = value;
            }
        }

        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public string ImportePercibido
        {
            get
            {
                return this._importePercibido;
            }
            set
            {
                this._importePercibido = value;
            }
        }

        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public DocumentoPersonaType Declarado
        {
            get
            {
                return this._declarado;
            }
            set
            {
                this._declarado = value;
            }
        }

        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public DatosOperacionType DatosOperacion
        {
            get
            {
                return this._datosOperacion;
            }
            set
            {
                this._datosOperacion = value;
            }
        }
    }
}
