namespace VellaLio.Taxes.LROE_Bizkaia
{
    [System.Serializable]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")]
    public class OperacionIntracomunitariaPJType
    {
        private InfoExpedicionRecepcionType _infoExpedicionRecepcion;
        private IDRegistroExpInicialType _idRegistroExpInicial;
        private DestinoFinalExpedRecepType _destinoFinalExpedRecep;
        private OtraInfTrascendenciaTributariaType _otraInformacionTrascendenciaTributaria;

        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public InfoExpedicionRecepcionType InfoExpedicionRecepcion
        {
            get
            {
                return this._infoExpedicionRecepcion;
            }
            set
            {
                this._infoExpedicionRecepcion = value;
            }
        }

        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public IDRegistroExpInicialType IdRegistroExpInicial
        {
            get
            {
                return this._idRegistroExpInicial;
            }
            set
            {
                this._idRegistroExpInicial = value;
            }
        }

        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public DestinoFinalExpedRecepType DestinoFinalExpedRecep
        {
            get
            {
                return this._destinoFinalExpedRecep;
            }
            set
            {
                this._destinoFinalExpedRecep = value;
            }
        }

        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public OtraInfTrascendenciaTributariaType OtraInformacionTrascendenciaTributaria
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
