namespace VellaLio.Taxes.LROE_Bizkaia
{
    [System.Serializable]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")]
    public class DepositoPJType
    {
        private DeclaradoIntracomunitarioType _depositario;
        private string _direccionAlmacen;

        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public DeclaradoIntracomunitarioType Depositario
        {
            get
            {
                return this._depositario;
            }
            set
            {
                this._depositario = value;
            }
        }

        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public string DireccionAlmacen
        {
            get
            {
                return this._direccionAlmacen;
            }
            set
            {
                this._direccionAlmacen = value;
            }
        }
    }
}
