' Maps the XML for the schema namespace named in each XmlTypeAttribute to plain .NET classes that
' System.Xml.Serialization.XmlSerializer fills on reading and walks on writing.
' VentasBienesEnConsignaPFType, CriterioCajaCobrosPFType and CriterioCajaPagosPFType are the only
' classes marked with XmlRootAttribute. Each holds a flat list whose items reach the remaining
' classes through properties: consignment entries lead down to deposit and intra-community
' operation blocks, while collection and payment entries lead to a choice between an invoice and a
' no-invoice record. Every property is a bare accessor over a private field with no validation,
' defaulting or computation. The caller alone decides which optional parts are filled and how
' dates and amounts, all held as strings, are formatted.
Namespace LROE_1_X
''' <summary>
''' Properties are marked Unqualified, so their child elements carry no namespace of their own
''' inside the type's namespace. SerializableAttribute lets runtime serializers copy the private
''' fields by name, so renaming a field such as _plazoOperacion breaks data stored that way.
''' DebuggerStepThroughAttribute makes single-stepping pass over these accessors.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")>  _
Public Class DetalleOpIntracomunitariaTransfPericialesOtrosPFType
    
    ''' <summary>
    ''' Enum fields are value types with no companion Specified flag, so the serializer always
    ''' writes them. A field that was never assigned holds its zero value and is written as the enum
    ''' member with that value. If the enum defines no such member, serialization fails.
    ''' </summary>
    Private _tipoOperacion As TipoOperacionIntracomunitariaEnum
    
    Private _claveDeclarado As TipoDeclaradoEnum
    
    Private _codigoEstadoMiembroOrigenODestino As CountryMiembroType
    
    ''' <summary>
    ''' Always written as well, so an unset term comes out as
    ''' &lt;PlazoOperacion&gt;0&lt;/PlazoOperacion&gt; and is never omitted. This Integer has no way
    ''' to express "no value".
    ''' </summary>
    Private _plazoOperacion As Integer
    
    ''' <summary>
    ''' String values are written as element text exactly as stored, with characters such as &amp;
    ''' and &lt; escaped. Nothing leaves the element out entirely, while an empty string still
    ''' produces an empty element.
    ''' </summary>
    Private _descripcionBienes As String
    
    Private _direccionOperador As String
    
    Private _otrasFacturasDocumentacion As String
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property TipoOperacion() As TipoOperacionIntracomunitariaEnum
        Get
            Return Me._tipoOperacion
        End Get
        Set
            Me._tipoOperacion = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property ClaveDeclarado() As TipoDeclaradoEnum
        Get
            Return Me._claveDeclarado
        End Get
        Set
            Me._claveDeclarado = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property CodigoEstadoMiembroOrigenODestino() As CountryMiembroType
        Get
            Return Me._codigoEstadoMiembroOrigenODestino
        End Get
        Set
            Me._codigoEstadoMiembroOrigenODestino = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property PlazoOperacion() As Integer
        Get
            Return Me._plazoOperacion
        End Get
        Set
            Me._plazoOperacion = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property DescripcionBienes() As String
        Get
            Return Me._descripcionBienes
        End Get
        Set
            Me._descripcionBienes = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property DireccionOperador() As String
        Get
            Return Me._direccionOperador
        End Get
        Set
            Me._direccionOperador = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property OtrasFacturasDocumentacion() As String
        Get
            Return Me._otrasFacturasDocumentacion
        End Get
        Set
            Me._otrasFacturasDocumentacion = value
        End Set
    End Property
End Class

''' <summary>
''' Can be serialized on its own as a document root. The root element is named after the class
''' because XmlRootAttribute sets only a namespace. IsNullable:=True means a Nothing instance at the
''' root is written as an element with xsi:nil="true" instead of producing no element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd", IsNullable:=True)>  _
Public Class VentasBienesEnConsignaPFType
    
    ''' <summary>
    ''' The list starts as Nothing, so a caller must assign a new list before adding entries, or Add
    ''' throws a NullReferenceException.
    ''' </summary>
    Private _ventaEnConsigna As System.Collections.Generic.List(Of VentaBienEnConsignaPFType)
    
    ''' <summary>
    ''' Naming the element on a list property flattens the list: each item becomes its own
    ''' VentaEnConsigna element directly under the parent, with no wrapper. For example, three items
    ''' yield three sibling VentaEnConsigna elements, and an empty or Nothing list yields none.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("VentaEnConsigna", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property VentaEnConsigna() As System.Collections.Generic.List(Of VentaBienEnConsignaPFType)
        Get
            Return Me._ventaEnConsigna
        End Get
        Set
            Me._ventaEnConsigna = value
        End Set
    End Property
End Class

''' <summary>
''' Appears in this file only as the item type of VentasBienesEnConsignaPFType.VentaEnConsigna. The
''' serializer writes its children in the order the properties are declared, so reordering the
''' properties changes the element order in the output.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")>  _
Public Class VentaBienEnConsignaPFType
    
    Private _claveDeclarante As ClaveDeclaranteEnum
    
    ''' <summary>
    ''' Class-typed children such as this one are left out of the XML when Nothing. No check here
    ''' forces any of them to be present.
    ''' </summary>
    Private _idRegistroDeclarado As IDRegistroDeclaradoType
    
    Private _tipoOperacion As TipoOperacionVentasEnConsignaEnum
    
    ''' <summary>
    ''' Declarado and SustitutoDestinatarioInicial share a type. If one DocumentoPersonaType
    ''' instance is assigned to both, XmlSerializer writes its contents twice because it keeps no
    ''' object references, and reading the XML back yields two separate instances.
    ''' </summary>
    Private _declarado As DocumentoPersonaType
    
    Private _sustitutoDestinatarioInicial As DocumentoPersonaType
    
    ''' <summary>
    ''' The warehouse data sits one level further down, under Deposito, then Depositario or
    ''' DireccionAlmacen.
    ''' </summary>
    Private _deposito As DepositoType
    
    ''' <summary>
    ''' Groups three sub-blocks defined below. Each one is written only when its property is set, so
    ''' an entry may carry any subset of them.
    ''' </summary>
    Private _operacionIntracomunitaria As OperacionIntracomunitariaType
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property ClaveDeclarante() As ClaveDeclaranteEnum
        Get
            Return Me._claveDeclarante
        End Get
        Set
            Me._claveDeclarante = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property IdRegistroDeclarado() As IDRegistroDeclaradoType
        Get
            Return Me._idRegistroDeclarado
        End Get
        Set
            Me._idRegistroDeclarado = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property TipoOperacion() As TipoOperacionVentasEnConsignaEnum
        Get
            Return Me._tipoOperacion
        End Get
        Set
            Me._tipoOperacion = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property Declarado() As DocumentoPersonaType
        Get
            Return Me._declarado
        End Get
        Set
            Me._declarado = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property SustitutoDestinatarioInicial() As DocumentoPersonaType
        Get
            Return Me._sustitutoDestinatarioInicial
        End Get
        Set
            Me._sustitutoDestinatarioInicial = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property Deposito() As DepositoType
        Get
            Return Me._deposito
        End Get
        Set
            Me._deposito = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property OperacionIntracomunitaria() As OperacionIntracomunitariaType
        Get
            Return Me._operacionIntracomunitaria
        End Get
        Set
            Me._operacionIntracomunitaria = value
        End Set
    End Property
End Class

''' <summary>
''' Used in this file only as the type of VentaBienEnConsignaPFType.Deposito.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")>  _
Public Class DepositoType
    
    ''' <summary>
    ''' Reuses DocumentoPersonaType, the same type as the party fields on VentaBienEnConsignaPFType,
    ''' so a change to that type changes all of them.
    ''' </summary>
    Private _depositario As DocumentoPersonaType
    
    ''' <summary>
    ''' Free text with no structure imposed here. Nothing leaves the element out.
    ''' </summary>
    Private _direccionAlmacen As String
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property Depositario() As DocumentoPersonaType
        Get
            Return Me._depositario
        End Get
        Set
            Me._depositario = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property DireccionAlmacen() As String
        Get
            Return Me._direccionAlmacen
        End Get
        Set
            Me._direccionAlmacen = value
        End Set
    End Property
End Class

''' <summary>
''' Used in this file only as the type of VentaBienEnConsignaPFType.OperacionIntracomunitaria. It
''' holds three independent class references and nothing else.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")>  _
Public Class OperacionIntracomunitariaType
    
    ''' <summary>
    ''' When all three references are Nothing, the parent still writes an empty
    ''' OperacionIntracomunitaria element, because the wrapper object itself is not Nothing.
    ''' </summary>
    Private _infoExpedicionRecepcion As InfoExpedicionRecepcionType
    
    Private _idRegistroExpInicial As IDRegistroExpInicialType
    
    Private _destinoFinalExpedRecep As DestinoFinalExpedRecepType
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property InfoExpedicionRecepcion() As InfoExpedicionRecepcionType
        Get
            Return Me._infoExpedicionRecepcion
        End Get
        Set
            Me._infoExpedicionRecepcion = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property IdRegistroExpInicial() As IDRegistroExpInicialType
        Get
            Return Me._idRegistroExpInicial
        End Get
        Set
            Me._idRegistroExpInicial = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property DestinoFinalExpedRecep() As DestinoFinalExpedRecepType
        Get
            Return Me._destinoFinalExpedRecep
        End Get
        Set
            Me._destinoFinalExpedRecep = value
        End Set
    End Property
End Class

''' <summary>
''' Every amount and date here is a String, so the serializer applies no number or date formatting
''' and the stored text is the text sent. For example, ValorBienes = "1500.00" is written as
''' &lt;ValorBienes&gt;1500.00&lt;/ValorBienes&gt;, and "1.500,00" would also be sent unchanged.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")>  _
Public Class InfoExpedicionRecepcionType
    
    Private _valorBienes As String
    
    ''' <summary>
    ''' EmPartida and EmLlegada use the same CountryMiembroType as CodigoEstadoMiembroOrigenODestino
    ''' on DetalleOpIntracomunitariaTransfPericialesOtrosPFType. Any change to that type affects all
    ''' three properties.
    ''' </summary>
    Private _emPartida As CountryMiembroType
    
    Private _emLlegada As CountryMiembroType
    
    ''' <summary>
    ''' The dates are never parsed or compared, so nothing here stops FechaLlegada from being
    ''' earlier than FechaExpedicion.
    ''' </summary>
    Private _fechaExpedicion As String
    
    Private _fechaLlegada As String
    
    ''' <summary>
    ''' Held as text rather than a number, so fractional or formatted quantities pass through
    ''' unchanged.
    ''' </summary>
    Private _cantidad As String
    
    Private _descripBienes As String
    
    ''' <summary>
    ''' Left out of the output whenever it is Nothing, which is the state of a fresh instance.
    ''' </summary>
    Private _fechaSustitucion As String
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property ValorBienes() As String
        Get
            Return Me._valorBienes
        End Get
        Set
            Me._valorBienes = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property EmPartida() As CountryMiembroType
        Get
            Return Me._emPartida
        End Get
        Set
            Me._emPartida = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property EmLlegada() As CountryMiembroType
        Get
            Return Me._emLlegada
        End Get
        Set
            Me._emLlegada = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property FechaExpedicion() As String
        Get
            Return Me._fechaExpedicion
        End Get
        Set
            Me._fechaExpedicion = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property FechaLlegada() As String
        Get
            Return Me._fechaLlegada
        End Get
        Set
            Me._fechaLlegada = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property Cantidad() As String
        Get
            Return Me._cantidad
        End Get
        Set
            Me._cantidad = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property DescripBienes() As String
        Get
            Return Me._descripBienes
        End Get
        Set
            Me._descripBienes = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property FechaSustitucion() As String
        Get
            Return Me._fechaSustitucion
        End Get
        Set
            Me._fechaSustitucion = value
        End Set
    End Property
End Class

''' <summary>
''' Identifies an earlier record by three parts. Ejercicio and Periodo are value types and are
''' always written, so an instance left at its defaults still emits Ejercicio 0 and Periodo's
''' zero-valued member.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")>  _
Public Class IDRegistroExpInicialType
    
    Private _ejercicio As Integer
    
    Private _periodo As PeriodoEnum
    
    ''' <summary>
    ''' This is the only member of the three that can be omitted, because it is a reference-typed
    ''' String.
    ''' </summary>
    Private _iDExpInicial As String
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property Ejercicio() As Integer
        Get
            Return Me._ejercicio
        End Get
        Set
            Me._ejercicio = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property Periodo() As PeriodoEnum
        Get
            Return Me._periodo
        End Get
        Set
            Me._periodo = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property IDExpInicial() As String
        Get
            Return Me._iDExpInicial
        End Get
        Set
            Me._iDExpInicial = value
        End Set
    End Property
End Class

''' <summary>
''' DescripBienes and Cantidad share their names with members of InfoExpedicionRecepcionType but are
''' separate fields on a separate class. Filling one set does not fill the other.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")>  _
Public Class DestinoFinalExpedRecepType
    
    Private _descripBienes As String
    
    Private _cantidad As String
    
    Private _fechaOpDeclarada As String
    
    ''' <summary>
    ''' Unlike the party fields elsewhere in this file, this one uses DeclaradoIntracomunitarioType
    ''' rather than DocumentoPersonaType.
    ''' </summary>
    Private _destinatarioFinal As DeclaradoIntracomunitarioType
    
    ''' <summary>
    ''' Nothing links these strings arithmetically. With Cantidad "10" and PrecioUnitario "2.50",
    ''' BaseImponibleValor may be "25.00" or any other text, because no code computes or checks 10 ×
    ''' 2.50.
    ''' </summary>
    Private _baseImponibleValor As String
    
    Private _precioUnitario As String
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property DescripBienes() As String
        Get
            Return Me._descripBienes
        End Get
        Set
            Me._descripBienes = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property Cantidad() As String
        Get
            Return Me._cantidad
        End Get
        Set
            Me._cantidad = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property FechaOpDeclarada() As String
        Get
            Return Me._fechaOpDeclarada
        End Get
        Set
            Me._fechaOpDeclarada = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property DestinatarioFinal() As DeclaradoIntracomunitarioType
        Get
            Return Me._destinatarioFinal
        End Get
        Set
            Me._destinatarioFinal = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property BaseImponibleValor() As String
        Get
            Return Me._baseImponibleValor
        End Get
        Set
            Me._baseImponibleValor = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property PrecioUnitario() As String
        Get
            Return Me._precioUnitario
        End Get
        Set
            Me._precioUnitario = value
        End Set
    End Property
End Class

''' <summary>
''' A second root-capable list container, shaped like VentasBienesEnConsignaPFType. A Nothing
''' instance at the root is written with xsi:nil="true".
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd", IsNullable:=True)>  _
Public Class CriterioCajaCobrosPFType
    
    ''' <summary>
    ''' Starts as Nothing, like the other list fields, so it must be assigned before items are
    ''' added.
    ''' </summary>
    Private _cobro As System.Collections.Generic.List(Of CriterioCajaCobroPFType)
    
    ''' <summary>
    ''' Flattened the same way: each CriterioCajaCobroPFType becomes a sibling Cobro element with no
    ''' wrapper.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Cobro", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property Cobro() As System.Collections.Generic.List(Of CriterioCajaCobroPFType)
        Get
            Return Me._cobro
        End Get
        Set
            Me._cobro = value
        End Set
    End Property
End Class

''' <summary>
''' One collection entry. Its original operation is chosen through OperacionOriginalCobroType, and
''' the remaining fields are text amounts plus a payment-means enum.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")>  _
Public Class CriterioCajaCobroPFType
    
    Private _epigrafe As String
    
    ''' <summary>
    ''' The wrapper is always needed to reach the ConFactura or SinFactura choice. When it is
    ''' Nothing, no OperacionOriginal element is written.
    ''' </summary>
    Private _operacionOriginal As OperacionOriginalCobroType
    
    Private _fechaCobro As String
    
    ''' <summary>
    ''' ImporteCobrado, CuotaIVADevengada, ImporteIngresoIRPF and RetencionSoportada are independent
    ''' strings. For example, "121.00" collected alongside a CuotaIVADevengada of "21.00" is sent as
    ''' two unrelated texts, and no total or share is derived here.
    ''' </summary>
    Private _importeCobrado As String
    
    Private _cuotaIVADevengada As String
    
    Private _importeIngresoIRPF As String
    
    Private _retencionSoportada As String
    
    ''' <summary>
    ''' Always written, because MedioDeCobroPagoEnum is a value type. A fresh entry therefore
    ''' reports the enum's zero member unless the caller sets it.
    ''' </summary>
    Private _medioDeCobro As MedioDeCobroPagoEnum
    
    ''' <summary>
    ''' Optional text that goes with MedioDeCobro. It is omitted when Nothing.
    ''' </summary>
    Private _descripcionMedio As String
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property Epigrafe() As String
        Get
            Return Me._epigrafe
        End Get
        Set
            Me._epigrafe = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property OperacionOriginal() As OperacionOriginalCobroType
        Get
            Return Me._operacionOriginal
        End Get
        Set
            Me._operacionOriginal = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property FechaCobro() As String
        Get
            Return Me._fechaCobro
        End Get
        Set
            Me._fechaCobro = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property ImporteCobrado() As String
        Get
            Return Me._importeCobrado
        End Get
        Set
            Me._importeCobrado = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property CuotaIVADevengada() As String
        Get
            Return Me._cuotaIVADevengada
        End Get
        Set
            Me._cuotaIVADevengada = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property ImporteIngresoIRPF() As String
        Get
            Return Me._importeIngresoIRPF
        End Get
        Set
            Me._importeIngresoIRPF = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property RetencionSoportada() As String
        Get
            Return Me._retencionSoportada
        End Get
        Set
            Me._retencionSoportada = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property MedioDeCobro() As MedioDeCobroPagoEnum
        Get
            Return Me._medioDeCobro
        End Get
        Set
            Me._medioDeCobro = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property DescripcionMedio() As String
        Get
            Return Me._descripcionMedio
        End Get
        Set
            Me._descripcionMedio = value
        End Set
    End Property
End Class

''' <summary>
''' Holds one of two alternative child elements. Which one is written depends only on the runtime
''' type of Item.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")>  _
Public Class OperacionOriginalCobroType
    
    ''' <summary>
    ''' Declared as Object so it can hold either alternative type.
    ''' </summary>
    Private _item As Object
    
    ''' <summary>
    ''' The serializer picks the element name from the runtime type of Item. An IDFacturaType is
    ''' written as ConFactura, a CobroSinFacturaType as SinFactura, and Nothing writes neither. On
    ''' reading, the element name decides which type is created. Any other type is accepted by the
    ''' setter but makes serialization fail.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("ConFactura", GetType(IDFacturaType), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
     System.Xml.Serialization.XmlElementAttribute("SinFactura", GetType(CobroSinFacturaType), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property Item() As Object
        Get
            Return Me._item
        End Get
        Set
            Me._item = value
        End Set
    End Property
End Class

''' <summary>
''' The SinFactura alternative for collections. It carries TipoIngreso, whereas the payment
''' counterpart PagoSinFacturaType carries Concepto instead.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")>  _
Public Class CobroSinFacturaType
    
    Private _tipoIngreso As TipoIngresoEnum
    
    Private _fechaOperacion As String
    
    ''' <summary>
    ''' Integer value type, so it is always written and comes out as 0 when unset.
    ''' </summary>
    Private _linea As Integer
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property TipoIngreso() As TipoIngresoEnum
        Get
            Return Me._tipoIngreso
        End Get
        Set
            Me._tipoIngreso = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property FechaOperacion() As String
        Get
            Return Me._fechaOperacion
        End Get
        Set
            Me._fechaOperacion = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property Linea() As Integer
        Get
            Return Me._linea
        End Get
        Set
            Me._linea = value
        End Set
    End Property
End Class

''' <summary>
''' Root-capable container for payment entries, mirroring CriterioCajaCobrosPFType, with the same
''' xsi:nil behaviour for a Nothing root.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd", IsNullable:=True)>  _
Public Class CriterioCajaPagosPFType
    
    ''' <summary>
    ''' Starts as Nothing and must be assigned before use.
    ''' </summary>
    Private _pago As System.Collections.Generic.List(Of CriterioCajaPagoPFType)
    
    ''' <summary>
    ''' Each CriterioCajaPagoPFType becomes a sibling Pago element directly under the container.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Pago", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property Pago() As System.Collections.Generic.List(Of CriterioCajaPagoPFType)
        Get
            Return Me._pago
        End Get
        Set
            Me._pago = value
        End Set
    End Property
End Class

''' <summary>
''' Payment counterpart of CriterioCajaCobroPFType. It keeps Epigrafe, the original-operation
''' wrapper and the means fields, but its amounts are CuotaIVASoportada, CuotaIVADeducible and
''' ImporteGastoIRPF rather than the collection-side figures.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")>  _
Public Class CriterioCajaPagoPFType
    
    Private _epigrafe As String
    
    ''' <summary>
    ''' Uses OperacionOriginalPagoType, whose alternatives differ from those of the collection
    ''' wrapper.
    ''' </summary>
    Private _operacionOriginal As OperacionOriginalPagoType
    
    Private _fechaPago As String
    
    Private _importePagado As String
    
    ''' <summary>
    ''' Soportada and Deducible are separate strings. A deducible "25.00" against a soportada
    ''' "21.00" passes through unchecked, because no comparison is made.
    ''' </summary>
    Private _cuotaIVASoportada As String
    
    Private _cuotaIVADeducible As String
    
    Private _importeGastoIRPF As String
    
    ''' <summary>
    ''' Shares MedioDeCobroPagoEnum with the collection side, so changing that enum changes both
    ''' entry types.
    ''' </summary>
    Private _medioDePago As MedioDeCobroPagoEnum
    
    Private _descripcionMedio As String
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property Epigrafe() As String
        Get
            Return Me._epigrafe
        End Get
        Set
            Me._epigrafe = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property OperacionOriginal() As OperacionOriginalPagoType
        Get
            Return Me._operacionOriginal
        End Get
        Set
            Me._operacionOriginal = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property FechaPago() As String
        Get
            Return Me._fechaPago
        End Get
        Set
            Me._fechaPago = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property ImportePagado() As String
        Get
            Return Me._importePagado
        End Get
        Set
            Me._importePagado = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property CuotaIVASoportada() As String
        Get
            Return Me._cuotaIVASoportada
        End Get
        Set
            Me._cuotaIVASoportada = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property CuotaIVADeducible() As String
        Get
            Return Me._cuotaIVADeducible
        End Get
        Set
            Me._cuotaIVADeducible = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property ImporteGastoIRPF() As String
        Get
            Return Me._importeGastoIRPF
        End Get
        Set
            Me._importeGastoIRPF = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property MedioDePago() As MedioDeCobroPagoEnum
        Get
            Return Me._medioDePago
        End Get
        Set
            Me._medioDePago = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property DescripcionMedio() As String
        Get
            Return Me._descripcionMedio
        End Get
        Set
            Me._descripcionMedio = value
        End Set
    End Property
End Class

''' <summary>
''' Choice wrapper for payments. ConFactura maps to PagoConFacturaType, which is defined in this
''' file, unlike the collection wrapper, which maps it to IDFacturaType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")>  _
Public Class OperacionOriginalPagoType
    
    Private _item As Object
    
    ''' <summary>
    ''' As on the collection side, the element name is chosen from the runtime type. A
    ''' PagoConFacturaType is written as ConFactura and a PagoSinFacturaType as SinFactura. Any
    ''' other object makes serialization fail, even though the setter accepts it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("ConFactura", GetType(PagoConFacturaType), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
     System.Xml.Serialization.XmlElementAttribute("SinFactura", GetType(PagoSinFacturaType), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property Item() As Object
        Get
            Return Me._item
        End Get
        Set
            Me._item = value
        End Set
    End Property
End Class

''' <summary>
''' Identifies the received invoice by series, number, issue date and issuer, all as text except the
''' issuer object and Concepto.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")>  _
Public Class PagoConFacturaType
    
    Private _serieFactura As String
    
    Private _numFactura As String
    
    Private _fechaExpedicionFactura As String
    
    ''' <summary>
    ''' The issuer reuses DocumentoPersonaType. It is omitted when Nothing, leaving only the series,
    ''' number and date.
    ''' </summary>
    Private _emisorFacturaRecibida As DocumentoPersonaType
    
    ''' <summary>
    ''' Always written, like every enum field here. Both payment alternatives carry Concepto, so
    ''' either choice yields a Concepto element.
    ''' </summary>
    Private _concepto As ConceptoEnum
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property SerieFactura() As String
        Get
            Return Me._serieFactura
        End Get
        Set
            Me._serieFactura = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property NumFactura() As String
        Get
            Return Me._numFactura
        End Get
        Set
            Me._numFactura = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property FechaExpedicionFactura() As String
        Get
            Return Me._fechaExpedicionFactura
        End Get
        Set
            Me._fechaExpedicionFactura = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property EmisorFacturaRecibida() As DocumentoPersonaType
        Get
            Return Me._emisorFacturaRecibida
        End Get
        Set
            Me._emisorFacturaRecibida = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property Concepto() As ConceptoEnum
        Get
            Return Me._concepto
        End Get
        Set
            Me._concepto = value
        End Set
    End Property
End Class

''' <summary>
''' The SinFactura alternative for payments. It has no invoice identifiers, only a date, Concepto
''' and Linea.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")>  _
Public Class PagoSinFacturaType
    
    Private _fechaOperacion As String
    
    Private _concepto As ConceptoEnum
    
    ''' <summary>
    ''' Integer, so it is always written and comes out as 0 when never set.
    ''' </summary>
    Private _linea As Integer
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property FechaOperacion() As String
        Get
            Return Me._fechaOperacion
        End Get
        Set
            Me._fechaOperacion = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property Concepto() As ConceptoEnum
        Get
            Return Me._concepto
        End Get
        Set
            Me._concepto = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property Linea() As Integer
        Get
            Return Me._linea
        End Get
        Set
            Me._linea = value
        End Set
    End Property
End Class
End Namespace
