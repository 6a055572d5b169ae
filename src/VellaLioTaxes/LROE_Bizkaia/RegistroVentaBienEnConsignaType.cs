namespace VellaLio.Taxes.LROE_Bizkaia
{
    [System.Serializable]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")]
    public class RegistroVentaBienEnConsignaType
    {
        private IDVentaEnConsignaType _iDVentaEnConsigna;
        private SituacionRegistroType _situacionRegistro;

        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public IDVentaEnConsignaType IDVentaEnConsigna
        {
            get
            {
                return this._iDVentaEnConsigna;
            }
            set
            {
                this._iDVentaEnConsigna = value;
            }
        }

        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public SituacionRegistroType SituacionRegistro
        {
            get
            {
                return this._situacionRegistro;
            }
            set
            {
                this._situacionRegistro = value;
            }
        }
    }
}
