namespace VellaLio.Taxes.LROE_Bizkaia
{
    [System.Serializable]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0")]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Xml.Serialization.XmlTypeAttribute(Namespace="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")]
    public class VentaBienEnConsignaPJType
    {
        private ClaveDeclaranteEnum _claveDeclarante;
        private IDRegistroDeclaradoType _idRegistroDeclarado;
        private TipoOperacionVentasEnConsignaEnum _tipoOperacion;
        private DeclaradoIntracomunitarioType _declarado;
        private DeclaradoIntracomunitarioType _sustitutoDestinatarioInicial;
        private DepositoPJType _deposito;
        private OperacionIntracomunitariaPJType _operacionIntracomunitaria;

        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public ClaveDeclaranteEnum ClaveDeclarante
        {
            get
            {
                return this._claveDeclarante;
            }
            set
            {
                this._claveDeclarante = value;
            }
        }

        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public IDRegistroDeclaradoType IdRegistroDeclarado
        {
            get
            {
                return this._idRegistroDeclarado;
            }
            set
            {
                this._idRegistroDeclarado = value;
            }
        }

        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public TipoOperacionVentasEnConsignaEnum TipoOperacion
        {
            get
            {
                return this._tipoOperacion;
            }
            set
            {
                this._tipoOperacion = value;
            }
        }

        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public DeclaradoIntracomunitarioType Declarado
        {
            get
            {
                return this._declarado;
            }
            set
            {
                this._declarado = value;
            }
        }

        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public DeclaradoIntracomunitarioType SustitutoDestinatarioInicial
        {
            get
            {
                return this._sustitutoDestinatarioInicial;
            }
            set
            {
                this._sustitutoDestinatarioInicial = value;
            }
        }

        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public DepositoPJType Deposito
        {
            get
            {
                return this._deposito;
            }
            set
            {
                this._deposito = value;
            }
        }

        [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
        public OperacionIntracomunitariaPJType OperacionIntracomunitaria
        {
            get
            {
                return this._operacionIntracomunitaria;
            }
            set
            {
                this._operacionIntracomunitaria = value;
            }
        }
    }
}
