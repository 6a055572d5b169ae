namespace VellaLio.Taxes.LROE_Bizkaia
{
    [System.Serializable]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")]
    [System.Xml.Serialization.XmlRootAttribute(Namespace="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd", IsNullable=true)]
    public class VentasBienesEnConsignaPJType
    {
        private System.Collections.Generic.List<VentaBienEnConsignaPJType> _ventaEnConsigna;

        [System.Xml.Serialization.XmlElementAttribute("VentaEnConsigna", Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public System.Collections.Generic.List<VentaBienEnConsignaPJType> VentaEnConsigna
        {
            get
            {
                return this._ventaEnConsigna;
            }
            set
            {
                this._ventaEnConsigna = value;
            }
        }
    }
}
