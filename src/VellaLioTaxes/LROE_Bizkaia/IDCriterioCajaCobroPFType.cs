namespace VellaLio.Taxes.LROE_Bizkaia
{
    [System.Serializable]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")]
    public class IDCriterioCajaCobroPFType
    {
        private string _epigrafe;
        private OperacionOriginalCobroType _operacionOriginal;
        private string _fechaCobro;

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
        public OperacionOriginalCobroType OperacionOriginal
        {
            get
            {
                return this._operacionOriginal;
            }
            set
            {
                this._operacionOriginal = value;
            }
        }

        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public string FechaCobro
        {
            get
            {
                return this._fechaCobro;
            }
            set
            {
                this._fechaCobro = value;
            }
        }
    }
}
