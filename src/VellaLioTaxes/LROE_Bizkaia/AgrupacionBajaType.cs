namespace VellaLio.Taxes.LROE_Bizkaia
{
    [System.Serializable]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")]
    public class AgrupacionBajaType
    {
        private string _referenciaAgrupacion;
        private string _fechaOperacion;

        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public string ReferenciaAgrupacion
        {
            get
            {
                return this._referenciaAgrupacion;
            }
            set
            {
                this._referenciaAgrupacion = value;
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
    }
}
