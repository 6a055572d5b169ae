namespace VellaLio.Documents.TicketBAI.v1_2_2
{
   [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0")]
   [System.SerializableAttribute()]
   [System.ComponentModel.DesignerCategoryAttribute("code")]
   [System.Xml.Serialization.XmlTypeAttribute(AnonymousType=true, Namespace="urn:ticketbai:zuzendu-alta")]
   [System.Xml.Serialization.XmlRootAttribute(Namespace="urn:ticketbai:zuzendu-alta", IsNullable=false)]
   public class SubsanacionModificacionTicketBAI
   {
      private Cabecera2 _cabecera;
      private Sujetos _sujetos;
      private Factura _factura;
      private HuellaTBAI _huellaTBAI;
      private string _signatureValueFirmaFactura;
      public SubsanacionModificacionTicketBAI()
      {
      }
      [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
      public Cabecera2 Cabecera
      {
         get
         {
            return this._cabecera;
         }
         set
         {
            this._cabecera = value;
         }
      }
      [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
      public Sujetos Sujetos
      {
         get
         {
            return this._sujetos;
         }
         set
         {
            this._sujetos = value;
         }
      }
      [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
      public Factura Factura
      {
         get
         {
            return this._factura;
         }
         set
         {
            this._factura = value;
         }
      }
      [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
      public HuellaTBAI HuellaTBAI
      {
         get
         {
            return this._huellaTBAI;
         }
         set
         {
            this._huellaTBAI = value;
         }
      }
      [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
      public string SignatureValueFirmaFactura
      {
         get
         {
            return this._signatureValueFirmaFactura;
         }
         set
         {
            this._signatureValueFirmaFactura = value;
         }
      }
   }

   [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0")]
   [System.SerializableAttribute()]
   [System.ComponentModel.DesignerCategoryAttribute("code")]
   [System.Xml.Serialization.XmlTypeAttribute(Namespace="urn:ticketbai:zuzendu-alta")]
   public class Cabecera2
   {
      private IDVersionType _iDVersion;
      private AccionType _accion;
      public Cabecera2()
      {
      }
      [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
      public IDVersionType IDVersion
      {
         get
         {
            return this._iDVersion;
         }
         set
         {
            this._iDVersion = value;
         }
      }
      [System.Xml.Serialization.XmlElementAttribute(Form=System.Xml.Schema.XmlSchemaForm.Unqualified)]
      public AccionType Accion
      {
         get
         {
            return this._accion;
         }
         set
         {
            this._accion = value;
         }
      }
   }
}
