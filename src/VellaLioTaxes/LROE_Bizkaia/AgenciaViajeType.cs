namespace VellaLio.Taxes.LROE_Bizkaia
{
    [System.Serializable]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")]
    public class AgenciaViajeType
    {
        private DocumentoPersonaType _declarado;
        private string _importeTotal;
        private OtraInformacionTrascendenciaTributariaPJType _otraInformacionTrascendenciaTributaria;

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
        public string ImporteTotal
        {
            get
            {
                return this._importeTotal;
            }
            set
            {
                this._importeTotal = value;
            }
        }

        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public OtraInformacionTrascendenciaTributariaPJType OtraInformacionTrascendenciaTributaria
        {
            get
            {
                return this._otraInformacionTrascendenciaTributaria;
            }
            set
            {
                this._otraInformacionTrascendenciaTributaria = value;
            }
        }
    }
}
