namespace VellaLio.Taxes.LROE_Bizkaia
{
    [System.Serializable]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")]
    public class RegistroCriterioCajaCobroPFType
    {
        private IDCriterioCajaCobroPFType _iDCobro;
        private SituacionRegistroType _situacionRegistro;

        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public IDCriterioCajaCobroPFType IDCobro
        {
            get
            {
                return this._iDCobro;
            }
            set
            {
                this._iDCobro = value;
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
