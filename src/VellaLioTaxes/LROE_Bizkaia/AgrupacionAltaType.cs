namespace VellaLio.Taxes.LROE_Bizkaia
{
    [System.Serializable]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")]
    public class AgrupacionAltaType
    {
        private string _referenciaAgrupacion;
        private TipoAgrupacionEnum _tipoAgrupacion;
        private string _descripcionAgrupacion;
        private string _fechaOperacion;
        private System.Collections.Generic.List<BienAgrupacionType> _bienes;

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
        public TipoAgrupacionEnum TipoAgrupacion
        {
            get
            {
                return this._tipoAgrupacion;
            }
            set
            {
                this._tipoAgrupacion = value;
            }
        }

        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public string DescripcionAgrupacion
        {
            get
            {
                return this._descripcionAgrupacion;
            }
            set
            {
                this._descripcionAgrupacion = value;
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

        [System.Xml.Serialization.XmlArrayAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        [System.Xml.Serialization.XmlArrayItemAttribute("Bien", Form=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable=false)]
        public System.Collections.Generic.List<BienAgrupacionType> Bienes
        {
            get
            {
                return this._bienes;
            }
            set
            {
                this._bienes = value;
            }
        }
    }
}
