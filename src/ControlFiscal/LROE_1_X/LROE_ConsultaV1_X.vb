' Defines XmlSerializer data classes for a query exchange: four filter classes and one response
' list class carry XmlRoot and can be serialized as a document root, while the remaining classes
' appear only nested inside them. Each filter combines identifying data (a document, or an
' original operation header plus a payment date range) with a record state and a page number. The
' response nests, per entry, a TicketBaiType tree (header, subjects, invoice, chaining
' fingerprint, signature text), a DetalleRenta list, presentation data and a registration
' situation with error codes. Every accessor passes its backing field through unchanged, with no
' defaults, validation or derived values, so whatever a caller or the deserializer stores is
' exactly what is read or written. All types share one target namespace, and every child element
' is written unqualified.
Namespace LROE_1_X
''' <summary>
''' IsNullable:=True on the root lets XmlSerializer write a Nothing instance as an empty root
''' element marked xsi:nil instead of failing; with no ElementName given, the root element takes the
''' class name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta.xsd"),
 System.Xml.Serialization.XmlRootAttribute(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta.xsd", IsNullable:=True)>
Public Class FiltroConsultaPagosPJType

    ''' <summary>
    ''' Holds the identity of the received invoice's issuer; stays Nothing until set, and a Nothing
    ''' value leaves the element out of the output.
    ''' </summary>
    Private _emisorFacturaRecibida As DocumentoType

    ''' <summary>
    ''' Invoice header of the operation being queried; like the other reference fields here, leaving
    ''' it Nothing drops the element, so a filter can be narrowed by setting only the parts that
    ''' matter.
    ''' </summary>
    Private _operacionOriginal As CabeceraFacturaConsultaType

    ''' <summary>
    ''' Payment date range; its shape comes from FechaDesdeHastaType, which this class stores
    ''' without checking that the range is ordered.
    ''' </summary>
    Private _fechaPago As FechaDesdeHastaType

    ''' <summary>
    ''' Record state used to narrow the query; this class has no EstadoSpecified companion, so
    ''' whether the element can ever be left out depends only on what EstadoRegistroConsultaEnum
    ''' itself allows.
    ''' </summary>
    Private _estado As EstadoRegistroConsultaEnum

    ''' <summary>
    ''' Integer field with no initializer, so it starts at 0 and, being a value type without a
    ''' Specified companion, is written on every serialization; a caller wanting the first page must
    ''' set it explicitly to whatever number the service treats as first.
    ''' </summary>
    Private _numPaginaConsulta As Integer

    ''' <summary>
    ''' Form Unqualified writes this child without a namespace prefix even though the enclosing type
    ''' sits in the target namespace; every element attribute in this document uses the same
    ''' setting, so changing one would break schema matching for that element only.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property EmisorFacturaRecibida() As DocumentoType
        Get
            Return Me._emisorFacturaRecibida
        End Get
        Set(value As DocumentoType)
            Me._emisorFacturaRecibida = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property OperacionOriginal() As CabeceraFacturaConsultaType
        Get
            Return Me._operacionOriginal
        End Get
        Set(value As CabeceraFacturaConsultaType)
            Me._operacionOriginal = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property FechaPago() As FechaDesdeHastaType
        Get
            Return Me._fechaPago
        End Get
        Set(value As FechaDesdeHastaType)
            Me._fechaPago = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property Estado() As EstadoRegistroConsultaEnum
        Get
            Return Me._estado
        End Get
        Set(value As EstadoRegistroConsultaEnum)
            Me._estado = value
        End Set
    End Property

    ''' <summary>
    ''' Paging cursor for results: the same filter is reused with this value raised to request later
    ''' pages; no upper bound or sign check exists here, so 0 or negative numbers are sent as given.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property NumPaginaConsulta() As Integer
        Get
            Return Me._numPaginaConsulta
        End Get
        Set(value As Integer)
            Me._numPaginaConsulta = value
        End Set
    End Property

End Class

''' <summary>
''' Filter with only a declared party, a state and a page; it has no date or operation fields, so
''' any narrowing beyond those three must come from the declared party.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta.xsd"),
 System.Xml.Serialization.XmlRootAttribute(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta.xsd", IsNullable:=True)>
Public Class FiltroConsultaImportesPercibidosMetalicoPJType

    ''' <summary>
    ''' Declared party's identity; Nothing omits the element.
    ''' </summary>
    Private _declarado As DocumentoType

    Private _estado As EstadoRegistroConsultaEnum

    Private _numPaginaConsulta As Integer

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property Declarado() As DocumentoType
        Get
            Return Me._declarado
        End Get
        Set(value As DocumentoType)
            Me._declarado = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property Estado() As EstadoRegistroConsultaEnum
        Get
            Return Me._estado
        End Get
        Set(value As EstadoRegistroConsultaEnum)
            Me._estado = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property NumPaginaConsulta() As Integer
        Get
            Return Me._numPaginaConsulta
        End Get
        Set(value As Integer)
            Me._numPaginaConsulta = value
        End Set
    End Property

End Class

''' <summary>
''' Same shape as the metal-cash filter plus a ClaveOperacion key; the element order written by
''' XmlSerializer follows member declaration order, so the key appears between Declarado and Estado.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta.xsd"),
 System.Xml.Serialization.XmlRootAttribute(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta.xsd", IsNullable:=True)>
Public Class FiltroConsultaOperacionesSegurosType

    Private _declarado As DocumentoType

    ''' <summary>
    ''' Operation key for the insurance filter; has no Specified companion, so its presence in the
    ''' XML is governed by its own type alone.
    ''' </summary>
    Private _claveOperacion As ClaveOperacionSeguroEnum

    Private _estado As EstadoRegistroConsultaEnum

    Private _numPaginaConsulta As Integer

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property Declarado() As DocumentoType
        Get
            Return Me._declarado
        End Get
        Set(value As DocumentoType)
            Me._declarado = value
        End Set
    End Property

    ''' <summary>
    ''' Element order matters for schema validation: moving this property above Declarado would
    ''' change where ClaveOperacion appears in the serialized filter.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property ClaveOperacion() As ClaveOperacionSeguroEnum
        Get
            Return Me._claveOperacion
        End Get
        Set(value As ClaveOperacionSeguroEnum)
            Me._claveOperacion = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property Estado() As EstadoRegistroConsultaEnum
        Get
            Return Me._estado
        End Get
        Set(value As EstadoRegistroConsultaEnum)
            Me._estado = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property NumPaginaConsulta() As Integer
        Get
            Return Me._numPaginaConsulta
        End Get
        Set(value As Integer)
            Me._numPaginaConsulta = value
        End Set
    End Property

End Class

''' <summary>
''' Travel-agency filter with the same three members, in the same order, as the metal-cash filter;
''' the two differ only by class and root element name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta.xsd"),
 System.Xml.Serialization.XmlRootAttribute(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta.xsd", IsNullable:=True)>
Public Class FiltroConsultaAgenciasViajesType

    Private _declarado As DocumentoType

    Private _estado As EstadoRegistroConsultaEnum

    Private _numPaginaConsulta As Integer

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property Declarado() As DocumentoType
        Get
            Return Me._declarado
        End Get
        Set(value As DocumentoType)
            Me._declarado = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property Estado() As EstadoRegistroConsultaEnum
        Get
            Return Me._estado
        End Get
        Set(value As EstadoRegistroConsultaEnum)
            Me._estado = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property NumPaginaConsulta() As Integer
        Get
            Return Me._numPaginaConsulta
        End Get
        Set(value As Integer)
            Me._numPaginaConsulta = value
        End Set
    End Property

End Class

''' <summary>
''' Response wrapper whose only content is a flat, repeated Ingreso element list; it can be a
''' document root, unlike the entry class below.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta.xsd"),
 System.Xml.Serialization.XmlRootAttribute(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta.xsd", IsNullable:=True)>
Public Class IngresosConSGConsultaRespuestaType

    ''' <summary>
    ''' List with no initializer, so it is Nothing on a new instance; code reading a response should
    ''' check for Nothing before iterating, and code building one must assign a list before adding
    ''' entries.
    ''' </summary>
    Private _ingreso As List(Of IngresoConSGConsultaRespuestaType)

    ''' <summary>
    ''' XmlElementAttribute on a List writes one Ingreso element per item directly under the root,
    ''' with no wrapping element; a Nothing or empty list writes no Ingreso elements at all.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Ingreso", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property Ingreso() As List(Of IngresoConSGConsultaRespuestaType)
        Get
            Return Me._ingreso
        End Get
        Set(value As List(Of IngresoConSGConsultaRespuestaType))
            Me._ingreso = value
        End Set
    End Property

End Class

''' <summary>
''' One income entry in the response: the TicketBai content, its DetalleRenta breakdown, when and by
''' whom it was presented, and its registration status; it has no XmlRoot, so it only appears inside
''' the wrapper.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta.xsd")>
Public Class IngresoConSGConsultaRespuestaType

    ''' <summary>
    ''' Full TicketBai tree for this entry; Nothing omits the element.
    ''' </summary>
    Private _ticketBai As TicketBaiType

    ''' <summary>
    ''' Per-entry breakdown list; Nothing on a new instance, so callers must assign a list before
    ''' filling it.
    ''' </summary>
    Private _renta As List(Of DetalleRentaIngresosType)

    ''' <summary>
    ''' Presentation metadata (dates, presenter and mode) as reported back for this entry.
    ''' </summary>
    Private _datosPresentacion As DatosPresentacionConsultaType

    ''' <summary>
    ''' Status and any error details for this entry's registration.
    ''' </summary>
    Private _situacionRegistro As SituacionRegistroConsultaType

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property TicketBai() As TicketBaiType
        Get
            Return Me._ticketBai
        End Get
        Set(value As TicketBaiType)
            Me._ticketBai = value
        End Set
    End Property

    ''' <summary>
    ''' XmlArray plus XmlArrayItem writes a Renta wrapper element holding one DetalleRenta child per
    ''' item; IsNullable:=False means a Nothing item in the list is not written as an xsi:nil
    ''' element.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),
     System.Xml.Serialization.XmlArrayItemAttribute("DetalleRenta", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)>
    Public Property Renta() As List(Of DetalleRentaIngresosType)
        Get
            Return Me._renta
        End Get
        Set(value As List(Of DetalleRentaIngresosType))
            Me._renta = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property DatosPresentacion() As DatosPresentacionConsultaType
        Get
            Return Me._datosPresentacion
        End Get
        Set(value As DatosPresentacionConsultaType)
            Me._datosPresentacion = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property SituacionRegistro() As SituacionRegistroConsultaType
        Get
            Return Me._situacionRegistro
        End Get
        Set(value As SituacionRegistroConsultaType)
            Me._situacionRegistro = value
        End Set
    End Property

End Class

''' <summary>
''' Groups the TicketBai content in a fixed element order: Cabecera, Sujetos, Factura, HuellaTBAI,
''' then Signature, matching the declaration order below.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta.xsd")>
Public Class TicketBaiType

    Private _cabecera As CabeceraTBAIType

    Private _sujetos As SujetosTBAIType

    Private _factura As FacturaTBAIType

    Private _huellaTBAI As HuellaTBAIType

    ''' <summary>
    ''' Signature carried as a plain String; it is written as element text exactly as stored, with
    ''' no parsing or checking of its content.
    ''' </summary>
    Private _signature As String

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property Cabecera() As CabeceraTBAIType
        Get
            Return Me._cabecera
        End Get
        Set(value As CabeceraTBAIType)
            Me._cabecera = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property Sujetos() As SujetosTBAIType
        Get
            Return Me._sujetos
        End Get
        Set(value As SujetosTBAIType)
            Me._sujetos = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property Factura() As FacturaTBAIType
        Get
            Return Me._factura
        End Get
        Set(value As FacturaTBAIType)
            Me._factura = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property HuellaTBAI() As HuellaTBAIType
        Get
            Return Me._huellaTBAI
        End Get
        Set(value As HuellaTBAIType)
            Me._huellaTBAI = value
        End Set
    End Property

    ''' <summary>
    ''' The property name Signature sets the element name; renaming the property without adding an
    ''' explicit ElementName would change the XML element and break matching on read.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property Signature() As String
        Get
            Return Me._signature
        End Get
        Set(value As String)
            Me._signature = value
        End Set
    End Property

End Class

''' <summary>
''' Header holding a single version identifier string.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta.xsd")>
Public Class CabeceraTBAIType

    ''' <summary>
    ''' Kept as String, so the version text is sent and read verbatim with no format check.
    ''' </summary>
    Private _iDVersionTBAI As String

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property IDVersionTBAI() As String
        Get
            Return Me._iDVersionTBAI
        End Get
        Set(value As String)
            Me._iDVersionTBAI = value
        End Set
    End Property

End Class

''' <summary>
''' Parties of the invoice: one issuer, a list of recipients, and two flags; the flags have no
''' Specified companions here.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta.xsd")>
Public Class SujetosTBAIType

    ''' <summary>
    ''' Issuer identity; Nothing omits the Emisor element.
    ''' </summary>
    Private _emisor As NIFPersonaType

    ''' <summary>
    ''' Recipient list, Nothing until assigned.
    ''' </summary>
    Private _destinatarios As List(Of DocumentoPersonaCodigoPostalType)

    ''' <summary>
    ''' Flag for multiple recipients; stored independently of Destinatarios, so nothing here keeps
    ''' the flag consistent with the list's count.
    ''' </summary>
    Private _variosDestinatarios As SiNoEnum

    ''' <summary>
    ''' Who issued the invoice; like the flag above, written from the field as is.
    ''' </summary>
    Private _emitidaPorTercerosODestinatario As EmitidaPorTercerosEnum

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property Emisor() As NIFPersonaType
        Get
            Return Me._emisor
        End Get
        Set(value As NIFPersonaType)
            Me._emisor = value
        End Set
    End Property

    ''' <summary>
    ''' Written as a Destinatarios wrapper with one IDDestinatario child per item; Nothing items are
    ''' skipped because IsNullable is False.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),
     System.Xml.Serialization.XmlArrayItemAttribute("IDDestinatario", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)>
    Public Property Destinatarios() As List(Of DocumentoPersonaCodigoPostalType)
        Get
            Return Me._destinatarios
        End Get
        Set(value As List(Of DocumentoPersonaCodigoPostalType))
            Me._destinatarios = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property VariosDestinatarios() As SiNoEnum
        Get
            Return Me._variosDestinatarios
        End Get
        Set(value As SiNoEnum)
            Me._variosDestinatarios = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property EmitidaPorTercerosODestinatario() As EmitidaPorTercerosEnum
        Get
            Return Me._emitidaPorTercerosODestinatario
        End Get
        Set(value As EmitidaPorTercerosEnum)
            Me._emitidaPorTercerosODestinatario = value
        End Set
    End Property

End Class

''' <summary>
''' Invoice body in three parts: header, invoice data and the tax breakdown, serialized in that
''' order.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta.xsd")>
Public Class FacturaTBAIType

    Private _cabeceraFactura As CabeceraFacturaConTBAIType

    Private _datosFactura As DatosFacturaIngresoTBAIType

    ''' <summary>
    ''' Breakdown structure; its contents come from TipoDesgloseType, which this class passes
    ''' through untouched.
    ''' </summary>
    Private _tipoDesglose As TipoDesgloseType

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property CabeceraFactura() As CabeceraFacturaConTBAIType
        Get
            Return Me._cabeceraFactura
        End Get
        Set(value As CabeceraFacturaConTBAIType)
            Me._cabeceraFactura = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property DatosFactura() As DatosFacturaIngresoTBAIType
        Get
            Return Me._datosFactura
        End Get
        Set(value As DatosFacturaIngresoTBAIType)
            Me._datosFactura = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property TipoDesglose() As TipoDesgloseType
        Get
            Return Me._tipoDesglose
        End Get
        Set(value As TipoDesgloseType)
            Me._tipoDesglose = value
        End Set
    End Property

End Class

''' <summary>
''' Invoice identification and classification: series, number, issue date and time,
''' simplified-invoice flags, rectification data and the list of invoices it rectifies or replaces.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta.xsd")>
Public Class CabeceraFacturaConTBAIType

    ''' <summary>
    ''' Series and number are separate strings, so an invoice is identified by the pair together
    ''' with the issue date, not by the number alone.
    ''' </summary>
    Private _serieFactura As String

    Private _numFactura As String

    ''' <summary>
    ''' Date kept as String rather than DateTime, so XmlSerializer applies no date formatting; the
    ''' caller must store text in whatever form the schema expects, and a wrong format passes
    ''' through unnoticed here.
    ''' </summary>
    Private _fechaExpedicionFactura As String

    ''' <summary>
    ''' Time is likewise raw text, separate from the date, so combining them into a moment is up to
    ''' the caller.
    ''' </summary>
    Private _horaExpedicionFactura As String

    ''' <summary>
    ''' Two separate SiNoEnum flags; this class does not relate them to each other or to
    ''' FacturaRectificativa.
    ''' </summary>
    Private _facturaSimplificada As SiNoEnum

    Private _facturaEmitidaSustitucionSimplificada As SiNoEnum

    ''' <summary>
    ''' Rectification details; Nothing omits the element, which is how an ordinary invoice leaves
    ''' this out.
    ''' </summary>
    Private _facturaRectificativa As FacturaRectificativaImporteType

    ''' <summary>
    ''' Invoices rectified or replaced by this one; Nothing on a new instance.
    ''' </summary>
    Private _facturasRectificadasSustituidas As List(Of IDFacturaType)

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property SerieFactura() As String
        Get
            Return Me._serieFactura
        End Get
        Set(value As String)
            Me._serieFactura = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property NumFactura() As String
        Get
            Return Me._numFactura
        End Get
        Set(value As String)
            Me._numFactura = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property FechaExpedicionFactura() As String
        Get
            Return Me._fechaExpedicionFactura
        End Get
        Set(value As String)
            Me._fechaExpedicionFactura = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property HoraExpedicionFactura() As String
        Get
            Return Me._horaExpedicionFactura
        End Get
        Set(value As String)
            Me._horaExpedicionFactura = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property FacturaSimplificada() As SiNoEnum
        Get
            Return Me._facturaSimplificada
        End Get
        Set(value As SiNoEnum)
            Me._facturaSimplificada = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property FacturaEmitidaSustitucionSimplificada() As SiNoEnum
        Get
            Return Me._facturaEmitidaSustitucionSimplificada
        End Get
        Set(value As SiNoEnum)
            Me._facturaEmitidaSustitucionSimplificada = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property FacturaRectificativa() As FacturaRectificativaImporteType
        Get
            Return Me._facturaRectificativa
        End Get
        Set(value As FacturaRectificativaImporteType)
            Me._facturaRectificativa = value
        End Set
    End Property

    ''' <summary>
    ''' Serialized as a FacturasRectificadasSustituidas wrapper with IDFacturaRectificadaSustituida
    ''' children; an assigned but empty list still writes the empty wrapper, while Nothing writes
    ''' nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),
     System.Xml.Serialization.XmlArrayItemAttribute("IDFacturaRectificadaSustituida", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)>
    Public Property FacturasRectificadasSustituidas() As List(Of IDFacturaType)
        Get
            Return Me._facturasRectificadasSustituidas
        End Get
        Set(value As List(Of IDFacturaType))
            Me._facturasRectificadasSustituidas = value
        End Set
    End Property

End Class

''' <summary>
''' Invoice data: operation date, description, amounts as text, and the list of keys.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta.xsd")>
Public Class DatosFacturaIngresoTBAIType

    ''' <summary>
    ''' Operation date as raw text; Nothing omits the element.
    ''' </summary>
    Private _fechaOperacion As String

    Private _descripcionFactura As String

    ''' <summary>
    ''' Amounts in this class are Strings, so decimal separators and precision are whatever the
    ''' caller stored; for example "121.00" and "121" are written differently even though they name
    ''' the same amount.
    ''' </summary>
    Private _importeTotalFactura As String

    ''' <summary>
    ''' Retention amount, also raw text with no numeric check.
    ''' </summary>
    Private _retencionSoportada As String

    ''' <summary>
    ''' Base at cost, raw text; Nothing omits it.
    ''' </summary>
    Private _baseImponibleACoste As String

    ''' <summary>
    ''' Key list, Nothing until assigned.
    ''' </summary>
    Private _claves As List(Of IDClaveTBAIType)

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property FechaOperacion() As String
        Get
            Return Me._fechaOperacion
        End Get
        Set(value As String)
            Me._fechaOperacion = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property DescripcionFactura() As String
        Get
            Return Me._descripcionFactura
        End Get
        Set(value As String)
            Me._descripcionFactura = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property ImporteTotalFactura() As String
        Get
            Return Me._importeTotalFactura
        End Get
        Set(value As String)
            Me._importeTotalFactura = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property RetencionSoportada() As String
        Get
            Return Me._retencionSoportada
        End Get
        Set(value As String)
            Me._retencionSoportada = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property BaseImponibleACoste() As String
        Get
            Return Me._baseImponibleACoste
        End Get
        Set(value As String)
            Me._baseImponibleACoste = value
        End Set
    End Property

    ''' <summary>
    ''' Written as a Claves wrapper containing one IDClave element per item, with Nothing items
    ''' skipped.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),
     System.Xml.Serialization.XmlArrayItemAttribute("IDClave", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)>
    Public Property Claves() As List(Of IDClaveTBAIType)
        Get
            Return Me._claves
        End Get
        Set(value As List(Of IDClaveTBAIType))
            Me._claves = value
        End Set
    End Property

End Class

''' <summary>
''' Fingerprint section: the link to the previous invoice and the billing software that produced
''' this one.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta.xsd")>
Public Class HuellaTBAIType

    ''' <summary>
    ''' Nothing here omits the chaining element, which is how an entry with no previous invoice can
    ''' be represented.
    ''' </summary>
    Private _encadenamientoFacturaAnterior As EncadenamientoFacturaAnteriorType

    Private _software As SoftwareFacturacionType

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property EncadenamientoFacturaAnterior() As EncadenamientoFacturaAnteriorType
        Get
            Return Me._encadenamientoFacturaAnterior
        End Get
        Set(value As EncadenamientoFacturaAnteriorType)
            Me._encadenamientoFacturaAnterior = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property Software() As SoftwareFacturacionType
        Get
            Return Me._software
        End Get
        Set(value As SoftwareFacturacionType)
            Me._software = value
        End Set
    End Property

End Class

''' <summary>
''' Identifies the previous invoice in a chain by series, number, issue date and a signature-value
''' string, all held as raw text.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta.xsd")>
Public Class EncadenamientoFacturaAnteriorType

    Private _serieFacturaAnterior As String

    Private _numFacturaAnterior As String

    Private _fechaExpedicionFacturaAnterior As String

    ''' <summary>
    ''' Copied text taken from the previous invoice's signature; it is stored and written verbatim,
    ''' and no comparison with any other invoice happens in this class.
    ''' </summary>
    Private _signatureValueFirmaFacturaAnterior As String

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property SerieFacturaAnterior() As String
        Get
            Return Me._serieFacturaAnterior
        End Get
        Set(value As String)
            Me._serieFacturaAnterior = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property NumFacturaAnterior() As String
        Get
            Return Me._numFacturaAnterior
        End Get
        Set(value As String)
            Me._numFacturaAnterior = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property FechaExpedicionFacturaAnterior() As String
        Get
            Return Me._fechaExpedicionFacturaAnterior
        End Get
        Set(value As String)
            Me._fechaExpedicionFacturaAnterior = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property SignatureValueFirmaFacturaAnterior() As String
        Get
            Return Me._signatureValueFirmaFacturaAnterior
        End Get
        Set(value As String)
            Me._signatureValueFirmaFacturaAnterior = value
        End Set
    End Property

End Class

''' <summary>
''' Billing software description: the developer's document identity plus name and version strings.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta.xsd")>
Public Class SoftwareFacturacionType

    Private _entidadDesarrolladora As DocumentoType

    Private _nombre As String

    ''' <summary>
    ''' Version is free text; nothing here parses or compares it.
    ''' </summary>
    Private _version As String

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property EntidadDesarrolladora() As DocumentoType
        Get
            Return Me._entidadDesarrolladora
        End Get
        Set(value As DocumentoType)
            Me._entidadDesarrolladora = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property Nombre() As String
        Get
            Return Me._nombre
        End Get
        Set(value As String)
            Me._nombre = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property Version() As String
        Get
            Return Me._version
        End Get
        Set(value As String)
            Me._version = value
        End Set
    End Property

End Class

''' <summary>
''' Presentation details returned by the query: first presentation date and who, when and how the
''' last change was presented, all as strings.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta.xsd")>
Public Class DatosPresentacionConsultaType

    ''' <summary>
    ''' Date of the first presentation, raw text.
    ''' </summary>
    Private _fechaPresentacionAlta As String

    ''' <summary>
    ''' Identifier of whoever presented the last change, held as text with no format check.
    ''' </summary>
    Private _nIFPresentadorUltModificacion As String

    Private _fechaPresentacionUltModificacion As String

    ''' <summary>
    ''' Mode of the last presentation as free text, so its allowed values are not constrained by
    ''' this class.
    ''' </summary>
    Private _modoPresentacionUltModificacion As String

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property FechaPresentacionAlta() As String
        Get
            Return Me._fechaPresentacionAlta
        End Get
        Set(value As String)
            Me._fechaPresentacionAlta = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property NIFPresentadorUltModificacion() As String
        Get
            Return Me._nIFPresentadorUltModificacion
        End Get
        Set(value As String)
            Me._nIFPresentadorUltModificacion = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property FechaPresentacionUltModificacion() As String
        Get
            Return Me._fechaPresentacionUltModificacion
        End Get
        Set(value As String)
            Me._fechaPresentacionUltModificacion = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property ModoPresentacionUltModificacion() As String
        Get
            Return Me._modoPresentacionUltModificacion
        End Get
        Set(value As String)
            Me._modoPresentacionUltModificacion = value
        End Set
    End Property

End Class

''' <summary>
''' Registration result for one entry: a state plus an error code and error descriptions in two
''' languages.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta.xsd")>
Public Class SituacionRegistroConsultaType

    ''' <summary>
    ''' Shares EstadoRegistroConsultaEnum with the filters' Estado, so a state read here can be
    ''' placed directly into a filter for a follow-up query.
    ''' </summary>
    Private _estadoRegistro As EstadoRegistroConsultaEnum

    ''' <summary>
    ''' Error code as text; when present, it and the two descriptions below are independent fields,
    ''' so a reader should not assume they are all set together.
    ''' </summary>
    Private _codigoErrorRegistro As String

    ''' <summary>
    ''' The ES and EU suffixes select two parallel description texts; each is optional and omitted
    ''' from the XML when Nothing.
    ''' </summary>
    Private _descripcionErrorRegistroES As String

    Private _descripcionErrorRegistroEU As String

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property EstadoRegistro() As EstadoRegistroConsultaEnum
        Get
            Return Me._estadoRegistro
        End Get
        Set(value As EstadoRegistroConsultaEnum)
            Me._estadoRegistro = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property CodigoErrorRegistro() As String
        Get
            Return Me._codigoErrorRegistro
        End Get
        Set(value As String)
            Me._codigoErrorRegistro = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property DescripcionErrorRegistroES() As String
        Get
            Return Me._descripcionErrorRegistroES
        End Get
        Set(value As String)
            Me._descripcionErrorRegistroES = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property DescripcionErrorRegistroEU() As String
        Get
            Return Me._descripcionErrorRegistroEU
        End Get
        Set(value As String)
            Me._descripcionErrorRegistroEU = value
        End Set
    End Property

End Class
End Namespace
