namespace VellaLio.Taxes.LROE_Bizkaia
{
    [System.Serializable]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")]
    [System.Xml.Serialization.XmlRootAttribute(Namespace="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd", IsNullable=true)]
    public class AgrupacionesBajaType
    {
        private System.Collections.Generic.List<AgrupacionBajaType> _agrupacionBaja;

        [System.Xml.Serialization.XmlElementAttribute("AgrupacionBaja", Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public System.Collections.Generic.List<AgrupacionBajaType> AgrupacionBaja
        {
            get
            {
                return this._agrupacionBaja;
            }
            set
            {
                this._agrupacionBaja = value;
            }
        }
    }
}
