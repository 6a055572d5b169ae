namespace VellaLio.Taxes.LROE_Bizkaia
{
    [System.Serializable]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")]
    [System.Xml.Serialization.XmlRootAttribute(Namespace="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd", IsNullable=true)]
    public class AgrupacionesAltaType
    {
        private System.Collections.Generic.List<AgrupacionAltaType> _agrupacionAlta;

        [System.Xml.Serialization.XmlElementAttribute("AgrupacionAlta", Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public System.Collections.Generic.List<AgrupacionAltaType> AgrupacionAlta
        {
            get
            {
                return this._agrupacionAlta;
            }
            set
            {
                this._agrupacionAlta = value;
            }
        }
    }
}
