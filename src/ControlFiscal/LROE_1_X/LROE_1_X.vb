' Defines data classes that System.Xml.Serialization.XmlSerializer maps to and from XML elements
' in the shared complex-types schema namespace. Each class keeps its data in private fields behind
' plain get/set properties, with no logic or validation of its own. Data nests through references:
' collection classes such as RegistrosFacturaConSGType, FacturasEmitidasSinSGType or
' ImportesPercibidosMetalicoPFType hold lists of item classes, and those items point to detail
' objects such as SituacionRegistroType, IDFacturaType or
' OtraInformacionTrascendenciaTributariaType. Classes that carry XmlRoot can also be the top
' element of a document, where a Nothing instance is written as an element marked xsi:nil. No call
' order is required, because the serializer reads and fills every object only through these
' properties.
Namespace LROE_1_X
''' <remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")> _
Partial Public Class OtraInformacionTrascendenciaTributariaRecibidaType

    ''' <summary>
    ''' Held as text, not as a date type, so the serializer writes whatever string is stored without
    ''' checking its format, and reading keeps the element text exactly as found. The caller must
    ''' supply the form the schema expects.
    ''' </summary>
    Private fechaRegistroContableField As String

    ''' <summary>
    ''' Text field. When Nothing, the serializer leaves out the NumRegistroAcuerdoFacturacion
    ''' element; when it is an empty string, the serializer writes an empty element.
    ''' </summary>
    Private numRegistroAcuerdoFacturacionField As String

    ''' <summary>
    ''' Plain text written unchanged. Unqualified form means the element carries no namespace
    ''' prefix, even though the class belongs to the schema namespace.
    ''' </summary>
    Private referenciaExternaField As String

    ''' <summary>
    ''' Nested object that stays Nothing until set. While it is Nothing no EntidadSucedida element
    ''' is written; once set, the fields of that object become child elements of EntidadSucedida.
    ''' </summary>
    Private entidadSucedidaField As EntidadSucedidaType

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property FechaRegistroContable() As String
        Get
            ' Returns the stored value as is. No default is created, so a new instance answers
            ' Nothing here until a value is set or read from XML.
            Return Me.fechaRegistroContableField
        End Get
        Set(value As String)
            ' Stores the value without trimming or checking it, so leading or trailing spaces
            ' reach the XML unchanged.
            Me.fechaRegistroContableField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property NumRegistroAcuerdoFacturacion() As String
        Get
            ' Returns the stored string without any change.
            Return Me.numRegistroAcuerdoFacturacionField
        End Get
        Set(value As String)
            Me.numRegistroAcuerdoFacturacionField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property ReferenciaExterna() As String
        Get
            ' Returns whatever was last set or deserialized, which may be Nothing.
            Return Me.referenciaExternaField
        End Get
        Set(value As String)
            Me.referenciaExternaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property EntidadSucedida() As EntidadSucedidaType
        Get
            ' Returns the same object reference it holds, so changing that object's properties
            ' changes what this instance will serialize.
            Return Me.entidadSucedidaField
        End Get
        Set(value As EntidadSucedidaType)
            ' Keeps the reference, not a copy, so the same EntidadSucedidaType can end up shared
            ' between several parents.
            Me.entidadSucedidaField = value
        End Set
    End Property
End Class

''' <remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd"), _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd", IsNullable:=True)>
Partial Public Class IVAFacturaRecibidaType

    ''' <summary>
    ''' XmlElement on a List makes each entry a repeated DetalleIVA sibling directly under the
    ''' parent, with no wrapper element. Three entries give three DetalleIVA elements; Nothing or an
    ''' empty list gives none. When reading, each DetalleIVA element found adds one entry.
    ''' </summary>
    Private detalleIVAField As System.Collections.Generic.List(Of DetalleIVAFacturaRecibidaType)

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("DetalleIVA", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property DetalleIVA() As System.Collections.Generic.List(Of DetalleIVAFacturaRecibidaType)
        Get
            ' Returns the live list, so adding to it or removing from it changes what will be
            ' serialized.
            Return Me.detalleIVAField
        End Get
        Set(value As System.Collections.Generic.List(Of DetalleIVAFacturaRecibidaType))
            ' Stores the caller's list by reference. Later changes made through either reference
            ' are shared.
            Me.detalleIVAField = value
        End Set
    End Property
End Class

''' <remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd"), _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd", IsNullable:=True)>
Partial Public Class FacturasEmitidasConSGCodificadoType

    ''' <summary>
    ''' Flat repetition of FacturaEmitida elements, each one mapped to a
    ''' DetalleEmitidaConSGCodificadoType. The element name is the same as in
    ''' FacturasEmitidasSinSGType, so the containing class decides which item shape is read.
    ''' </summary>
    Private facturaEmitidaField As System.Collections.Generic.List(Of DetalleEmitidaConSGCodificadoType)

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("FacturaEmitida", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property FacturaEmitida() As System.Collections.Generic.List(Of DetalleEmitidaConSGCodificadoType)
        Get
            ' Returns the same list instance that was stored or built during deserialization.
            Return Me.facturaEmitidaField
        End Get
        Set(value As System.Collections.Generic.List(Of DetalleEmitidaConSGCodificadoType))
            ' Assigning Nothing removes every FacturaEmitida element from the output.
            Me.facturaEmitidaField = value
        End Set
    End Property
End Class

''' <remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")>
Partial Public Class DetalleEmitidaConSGCodificadoType

    ''' <summary>
    ''' Raw bytes. DataType base64Binary on the property makes the serializer write them as Base64
    ''' text and decode that text back to bytes when reading. For example, 3 bytes become 4 Base64
    ''' characters and 4 bytes become 8, padding included.
    ''' </summary>
    Private ticketBaiField() As Byte

    ''' <summary>
    ''' Nested detail object, left out of the XML while Nothing.
    ''' </summary>
    Private otraInformacionTrascendenciaTributariaField As OtraInformacionTrascendenciaTributariaType

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="base64Binary")>
    Public Property TicketBai() As Byte()
        Get
            ' Returns the array itself, not a copy, so changes to its elements reach this
            ' instance.
            Return Me.ticketBaiField
        End Get
        Set(value() As Byte)
            ' Keeps the caller's array reference. A Nothing array omits the TicketBai element; an
            ' empty array writes an empty TicketBai element.
            Me.ticketBaiField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property OtraInformacionTrascendenciaTributaria() As OtraInformacionTrascendenciaTributariaType
        Get
            ' Returns the stored reference, which may be Nothing.
            Return Me.otraInformacionTrascendenciaTributariaField
        End Get
        Set(value As OtraInformacionTrascendenciaTributariaType)
            Me.otraInformacionTrascendenciaTributariaField = value
        End Set
    End Property
End Class

''' <remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd"), _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd", IsNullable:=True)>
Partial Public Class FacturasEmitidasSinSGType

    ''' <summary>
    ''' Flat list of FacturaEmitida elements, this time with DetalleEmitidaSinSGType items, so each
    ''' invoice is written field by field instead of as a single byte block.
    ''' </summary>
    Private facturaEmitidaField As System.Collections.Generic.List(Of DetalleEmitidaSinSGType)

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("FacturaEmitida", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property FacturaEmitida() As System.Collections.Generic.List(Of DetalleEmitidaSinSGType)
        Get
            ' Returns the live list, which may be Nothing on a new instance.
            Return Me.facturaEmitidaField
        End Get
        Set(value As System.Collections.Generic.List(Of DetalleEmitidaSinSGType))
            Me.facturaEmitidaField = value
        End Set
    End Property
End Class

''' <remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")>
Partial Public Class DetalleEmitidaSinSGType

    ''' <summary>
    ''' XmlArray with XmlArrayItem makes a Destinatarios wrapper element holding one IDDestinatario
    ''' per entry. A Nothing list writes no wrapper, and an empty list writes an empty Destinatarios
    ''' element. Because IsNullable is False, Nothing entries are not written as nil items.
    ''' </summary>
    Private destinatariosField As System.Collections.Generic.List(Of DocumentoPersonaCodigoPostalType)

    ''' <summary>
    ''' Value type, so it can never be Nothing. A new instance holds the enum's zero value until
    ''' set, and the serializer writes it using the enum's XML member names.
    ''' </summary>
    Private variosDestinatariosField As SiNoEnum

    ''' <summary>
    ''' Also a value type. Reading an element text that matches no member of EmitidaPorTercerosEnum
    ''' makes deserialization fail.
    ''' </summary>
    Private emitidaPorTercerosODestinatarioField As EmitidaPorTercerosEnum

    ''' <summary>
    ''' Nested header object whose own fields become children of CabeceraFactura. It is left out
    ''' while Nothing.
    ''' </summary>
    Private cabeceraFacturaField As CabeceraFacturaType

    ''' <summary>
    ''' Holds the DatosFacturaEmitidaType that carries the dates, amounts and Claves of this
    ''' invoice.
    ''' </summary>
    Private datosFacturaField As DatosFacturaEmitidaType

    ''' <summary>
    ''' Nested breakdown object, written as TipoDesglose when set.
    ''' </summary>
    Private tipoDesgloseField As TipoDesgloseType

    ''' <summary>
    ''' Same detail type as in DetalleEmitidaConSGCodificadoType, so both invoice shapes can carry
    ''' this extra information block.
    ''' </summary>
    Private otraInformacionTrascendenciaTributariaField As OtraInformacionTrascendenciaTributariaType

    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
     System.Xml.Serialization.XmlArrayItemAttribute("IDDestinatario", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)>
    Public Property Destinatarios() As System.Collections.Generic.List(Of DocumentoPersonaCodigoPostalType)
        Get
            ' Returns the live list. Entries added after assignment appear under Destinatarios on
            ' the next serialization.
            Return Me.destinatariosField
        End Get
        Set(value As System.Collections.Generic.List(Of DocumentoPersonaCodigoPostalType))
            ' Stores the caller's list by reference. Assigning an empty list still produces an
            ' empty wrapper element, whereas Nothing produces none.
            Me.destinatariosField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property VariosDestinatarios() As SiNoEnum
        Get
            ' Returns the current enum value, which is the zero member when it was never set.
            Return Me.variosDestinatariosField
        End Get
        Set(value As SiNoEnum)
            Me.variosDestinatariosField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property EmitidaPorTercerosODestinatario() As EmitidaPorTercerosEnum
        Get
            Return Me.emitidaPorTercerosODestinatarioField
        End Get
        Set(value As EmitidaPorTercerosEnum)
            Me.emitidaPorTercerosODestinatarioField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property CabeceraFactura() As CabeceraFacturaType
        Get
            ' Returns the nested header reference, which may be Nothing.
            Return Me.cabeceraFacturaField
        End Get
        Set(value As CabeceraFacturaType)
            Me.cabeceraFacturaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property DatosFactura() As DatosFacturaEmitidaType
        Get
            ' Returns the stored DatosFacturaEmitidaType, shared rather than copied.
            Return Me.datosFacturaField
        End Get
        Set(value As DatosFacturaEmitidaType)
            Me.datosFacturaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property TipoDesglose() As TipoDesgloseType
        Get
            ' Returns the stored breakdown object, which may be Nothing.
            Return Me.tipoDesgloseField
        End Get
        Set(value As TipoDesgloseType)
            Me.tipoDesgloseField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property OtraInformacionTrascendenciaTributaria() As OtraInformacionTrascendenciaTributariaType
        Get
            Return Me.otraInformacionTrascendenciaTributariaField
        End Get
        Set(value As OtraInformacionTrascendenciaTributariaType)
            Me.otraInformacionTrascendenciaTributariaField = value
        End Set
    End Property
End Class

''' <remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")>
Partial Public Class DatosFacturaEmitidaType

    ''' <summary>
    ''' Text rather than a date, written exactly as stored. Nothing leaves out FechaOperacion.
    ''' </summary>
    Private fechaOperacionField As String

    ''' <summary>
    ''' Free text. The serializer escapes characters such as "&lt;" and "&amp;" when writing and
    ''' unescapes them when reading.
    ''' </summary>
    Private descripcionFacturaField As String

    ''' <summary>
    ''' The amount is text, so the decimal separator and number of decimals are whatever the caller
    ''' puts in. Setting "121.00" writes
    ''' &lt;ImporteTotalFactura&gt;121.00&lt;/ImporteTotalFactura&gt; unchanged, and nothing here
    ''' checks that it matches any other amount.
    ''' </summary>
    Private importeTotalFacturaField As String

    ''' <summary>
    ''' Text amount, handled the same way: no parsing, rounding or sign check.
    ''' </summary>
    Private retencionSoportadaField As String

    ''' <summary>
    ''' Another text amount, left out of the XML while Nothing.
    ''' </summary>
    Private baseImponibleACosteField As String

    ''' <summary>
    ''' Written as a Claves wrapper containing one IDClave element per entry. Nothing omits the
    ''' wrapper, an empty list writes an empty Claves element, and Nothing entries are not written
    ''' as nil items.
    ''' </summary>
    Private clavesField As System.Collections.Generic.List(Of IDClaveFacturaEmitidaType)

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property FechaOperacion() As String
        Get
            Return Me.fechaOperacionField
        End Get
        Set(value As String)
            Me.fechaOperacionField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property DescripcionFactura() As String
        Get
            Return Me.descripcionFacturaField
        End Get
        Set(value As String)
            Me.descripcionFacturaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property ImporteTotalFactura() As String
        Get
            ' Returns the text exactly as stored. Callers that need a number must parse it
            ' themselves with the culture the schema uses.
            Return Me.importeTotalFacturaField
        End Get
        Set(value As String)
            Me.importeTotalFacturaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property RetencionSoportada() As String
        Get
            Return Me.retencionSoportadaField
        End Get
        Set(value As String)
            Me.retencionSoportadaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property BaseImponibleACoste() As String
        Get
            Return Me.baseImponibleACosteField
        End Get
        Set(value As String)
            Me.baseImponibleACosteField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
     System.Xml.Serialization.XmlArrayItemAttribute("IDClave", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)>
    Public Property Claves() As System.Collections.Generic.List(Of IDClaveFacturaEmitidaType)
        Get
            ' Returns the live list of IDClaveFacturaEmitidaType entries.
            Return Me.clavesField
        End Get
        Set(value As System.Collections.Generic.List(Of IDClaveFacturaEmitidaType))
            ' Keeps the caller's list reference without copying it.
            Me.clavesField = value
        End Set
    End Property
End Class

''' <remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd"), _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd", IsNullable:=True)>
Partial Public Class DestinatariosType

    ''' <summary>
    ''' Flat list of IDDestinatario elements. Used as the root, it produces the same child shape as
    ''' the Destinatarios property of DetalleEmitidaSinSGType: a parent holding repeated
    ''' IDDestinatario items.
    ''' </summary>
    Private iDDestinatarioField As System.Collections.Generic.List(Of DocumentoPersonaCodigoPostalType)

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("IDDestinatario", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property IDDestinatario() As System.Collections.Generic.List(Of DocumentoPersonaCodigoPostalType)
        Get
            ' Returns the list instance, which may be Nothing on a new object.
            Return Me.iDDestinatarioField
        End Get
        Set(value As System.Collections.Generic.List(Of DocumentoPersonaCodigoPostalType))
            Me.iDDestinatarioField = value
        End Set
    End Property
End Class

''' <remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd"), _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd", IsNullable:=True)>
Partial Public Class ImportesPercibidosMetalicoPFType

    ''' <summary>
    ''' Each entry becomes one ImportePercibidoMetalico element directly under the parent. Nothing
    ''' or an empty list writes none.
    ''' </summary>
    Private importePercibidoMetalicoField As System.Collections.Generic.List(Of ImportePercibidoMetalicoPFType)

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("ImportePercibidoMetalico", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property ImportePercibidoMetalico() As System.Collections.Generic.List(Of ImportePercibidoMetalicoPFType)
        Get
            Return Me.importePercibidoMetalicoField
        End Get
        Set(value As System.Collections.Generic.List(Of ImportePercibidoMetalicoPFType))
            Me.importePercibidoMetalicoField = value
        End Set
    End Property
End Class

''' <remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")>
Partial Public Class ImportePercibidoMetalicoPFType

    ''' <summary>
    ''' Nested DocumentoPersonaType written as Declarado. It is left out while Nothing.
    ''' </summary>
    Private declaradoField As DocumentoPersonaType

    ''' <summary>
    ''' Points to an ImportesTrimestresType, so its four amounts appear as children of Importes.
    ''' </summary>
    Private importesField As ImportesTrimestresType

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property Declarado() As DocumentoPersonaType
        Get
            ' Returns the stored reference without copying it.
            Return Me.declaradoField
        End Get
        Set(value As DocumentoPersonaType)
            Me.declaradoField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property Importes() As ImportesTrimestresType
        Get
            Return Me.importesField
        End Get
        Set(value As ImportesTrimestresType)
            Me.importesField = value
        End Set
    End Property
End Class

''' <remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")>
Partial Public Class ImportesTrimestresType

    ''' <summary>
    ''' The first of four independent text amounts. None is derived from another and no total is
    ''' computed here, so each is written only when it is not Nothing.
    ''' </summary>
    Private importeTrimestre1Field As String

    ''' <summary>
    ''' Second text amount, stored and written unchanged.
    ''' </summary>
    Private importeTrimestre2Field As String

    ''' <summary>
    ''' Third text amount. A Nothing value leaves out only this element, and the other three are
    ''' unaffected.
    ''' </summary>
    Private importeTrimestre3Field As String

    ''' <summary>
    ''' Fourth text amount, handled like the other three.
    ''' </summary>
    Private importeTrimestre4Field As String

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property ImporteTrimestre1() As String
        Get
            ' Returns the text as stored, with no numeric conversion.
            Return Me.importeTrimestre1Field
        End Get
        Set(value As String)
            Me.importeTrimestre1Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property ImporteTrimestre2() As String
        Get
            Return Me.importeTrimestre2Field
        End Get
        Set(value As String)
            Me.importeTrimestre2Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property ImporteTrimestre3() As String
        Get
            Return Me.importeTrimestre3Field
        End Get
        Set(value As String)
            Me.importeTrimestre3Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property ImporteTrimestre4() As String
        Get
            Return Me.importeTrimestre4Field
        End Get
        Set(value As String)
            Me.importeTrimestre4Field = value
        End Set
    End Property
End Class

''' <remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd"), _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd", IsNullable:=True)>
Partial Public Class SituacionRegistroType

    ''' <summary>
    ''' Value type, so a new instance reports the enum's zero member until set. When read, the value
    ''' comes from the EstadoRegistro element text.
    ''' </summary>
    Private estadoRegistroField As EstadoRegistroEnum

    ''' <summary>
    ''' Text code, which may be Nothing when no CodigoErrorRegistro element is present.
    ''' </summary>
    Private codigoErrorRegistroField As String

    ''' <summary>
    ''' This and the next field are separate text elements, so either one may be present or Nothing
    ''' independently.
    ''' </summary>
    Private descripcionErrorRegistroESField As String

    ''' <summary>
    ''' Second description text, written as DescripcionErrorRegistroEU when not Nothing.
    ''' </summary>
    Private descripcionErrorRegistroEUField As String

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property EstadoRegistro() As EstadoRegistroEnum
        Get
            ' Returns the current enum value; without a set or a read it is the zero member.
            Return Me.estadoRegistroField
        End Get
        Set(value As EstadoRegistroEnum)
            Me.estadoRegistroField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property CodigoErrorRegistro() As String
        Get
            ' Returns the code text exactly as read, with no lookup or mapping.
            Return Me.codigoErrorRegistroField
        End Get
        Set(value As String)
            Me.codigoErrorRegistroField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property DescripcionErrorRegistroES() As String
        Get
            Return Me.descripcionErrorRegistroESField
        End Get
        Set(value As String)
            Me.descripcionErrorRegistroESField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property DescripcionErrorRegistroEU() As String
        Get
            Return Me.descripcionErrorRegistroEUField
        End Get
        Set(value As String)
            Me.descripcionErrorRegistroEUField = value
        End Set
    End Property
End Class

''' <remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd"), _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd", IsNullable:=True)>
Partial Public Class DatosPresentacionType

    ''' <summary>
    ''' Text value written verbatim; this class performs no date parsing.
    ''' </summary>
    Private fechaPresentacionField As String

    ''' <summary>
    ''' Text value. Nothing here checks its format or length.
    ''' </summary>
    Private nIFPresentadorField As String

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property FechaPresentacion() As String
        Get
            ' Returns the stored text, or Nothing.
            Return Me.fechaPresentacionField
        End Get
        Set(value As String)
            Me.fechaPresentacionField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property NIFPresentador() As String
        Get
            Return Me.nIFPresentadorField
        End Get
        Set(value As String)
            Me.nIFPresentadorField = value
        End Set
    End Property
End Class

''' <remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd"), _
  System.Xml.Serialization.XmlRootAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd", IsNullable:=True)>
Partial Public Class RegistrosFacturaConSGType

    ''' <summary>
    ''' Flat list of Registro elements, each holding a RegistroFacturaConSGType with its
    ''' Identificador and SituacionRegistro.
    ''' </summary>
    Private registroField As System.Collections.Generic.List(Of RegistroFacturaConSGType)

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Registro", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property Registro() As System.Collections.Generic.List(Of RegistroFacturaConSGType)
        Get
            ' Returns the live list. Its order is the order of the Registro elements in the XML.
            Return Me.registroField
        End Get
        Set(value As System.Collections.Generic.List(Of RegistroFacturaConSGType))
            Me.registroField = value
        End Set
    End Property
End Class

''' <remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")>
Partial Public Class RegistroFacturaConSGType

    ''' <summary>
    ''' Holds the IdentificadorFacturaConSGType, whose Item decides whether the record is identified
    ''' by IDFactura or by TicketBai bytes.
    ''' </summary>
    Private identificadorField As IdentificadorFacturaConSGType

    ''' <summary>
    ''' Per-record status object shared in type with the other Registro classes in this namespace.
    ''' </summary>
    Private situacionRegistroField As SituacionRegistroType

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property Identificador() As IdentificadorFacturaConSGType
        Get
            Return Me.identificadorField
        End Get
        Set(value As IdentificadorFacturaConSGType)
            Me.identificadorField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property SituacionRegistro() As SituacionRegistroType
        Get
            Return Me.situacionRegistroField
        End Get
        Set(value As SituacionRegistroType)
            Me.situacionRegistroField = value
        End Set
    End Property
End Class

''' <remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")>
Partial Public Class IdentificadorFacturaConSGType

    ''' <summary>
    ''' Typed as Object because it holds either an IDFacturaType, written as IDFactura, or a Byte
    ''' array, written as Base64 TicketBai. The serializer chooses the element name from the runtime
    ''' type, and reading sets the value from whichever of the two elements appeared. Any other type
    ''' makes serialization throw an InvalidOperationException.
    ''' </summary>
    Private itemField As Object

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("IDFactura", GetType(IDFacturaType), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
     System.Xml.Serialization.XmlElementAttribute("TicketBai", GetType(Byte()), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="base64Binary")>
    Public Property Item() As Object
        Get
            ' Callers must check the runtime type, for example with TypeOf Item Is IDFacturaType,
            ' before casting. The value may also be Nothing.
            Return Me.itemField
        End Get
        Set(value As Object)
            ' Nothing stops a wrong type at assignment; the error only shows up when the object is
            ' serialized.
            Me.itemField = value
        End Set
    End Property
End Class

''' <remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd"), _
  System.Xml.Serialization.XmlRootAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd", IsNullable:=True)>
Partial Public Class RegistrosIngresoSinSGType

    ''' <summary>
    ''' Flat list of Registro elements whose items are RegistroIngresoSinSGType.
    ''' </summary>
    Private registroField As System.Collections.Generic.List(Of RegistroIngresoSinSGType)

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Registro", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property Registro() As System.Collections.Generic.List(Of RegistroIngresoSinSGType)
        Get
            Return Me.registroField
        End Get
        Set(value As System.Collections.Generic.List(Of RegistroIngresoSinSGType))
            Me.registroField = value
        End Set
    End Property
End Class

''' <remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")>
Partial Public Class RegistroIngresoSinSGType

    ''' <summary>
    ''' Reuses IDFacturaType as the identifier, written under the element name IDIngreso.
    ''' </summary>
    Private iDIngresoField As IDFacturaType

    ''' <summary>
    ''' Status object for this record, written as SituacionRegistro when set.
    ''' </summary>
    Private situacionRegistroField As SituacionRegistroType

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property IDIngreso() As IDFacturaType
        Get
            Return Me.iDIngresoField
        End Get
        Set(value As IDFacturaType)
            Me.iDIngresoField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property SituacionRegistro() As SituacionRegistroType
        Get
            Return Me.situacionRegistroField
        End Get
        Set(value As SituacionRegistroType)
            Me.situacionRegistroField = value
        End Set
    End Property
End Class

''' <remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd"), _
  System.Xml.Serialization.XmlRootAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd", IsNullable:=True)>
Partial Public Class RegistrosIngresoSinFacturaType

    ''' <summary>
    ''' Flat list of Registro elements holding RegistroIngresoSinFacturaType items.
    ''' </summary>
    Private registroField As System.Collections.Generic.List(Of RegistroIngresoSinFacturaType)

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Registro", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property Registro() As System.Collections.Generic.List(Of RegistroIngresoSinFacturaType)
        Get
            Return Me.registroField
        End Get
        Set(value As System.Collections.Generic.List(Of RegistroIngresoSinFacturaType))
            Me.registroField = value
        End Set
    End Property
End Class

''' <remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")>
Partial Public Class RegistroIngresoSinFacturaType

    ''' <summary>
    ''' Identified by an IDIngresoSinFacturaType rather than an IDFacturaType, although the element
    ''' name is still IDIngreso.
    ''' </summary>
    Private iDIngresoField As IDIngresoSinFacturaType

    ''' <summary>
    ''' Status object for this record, left out while Nothing.
    ''' </summary>
    Private situacionRegistroField As SituacionRegistroType

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property IDIngreso() As IDIngresoSinFacturaType
        Get
            Return Me.iDIngresoField
        End Get
        Set(value As IDIngresoSinFacturaType)
            Me.iDIngresoField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property SituacionRegistro() As SituacionRegistroType
        Get
            Return Me.situacionRegistroField
        End Get
        Set(value As SituacionRegistroType)
            Me.situacionRegistroField = value
        End Set
    End Property
End Class

''' <remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")>
Partial Public Class IDIngresoSinFacturaType

    ''' <summary>
    ''' Value type holding the enum's zero member until set. Its XML text must match a member name
    ''' when read.
    ''' </summary>
    Private tipoIngresoField As TipoIngresoEnum

    ''' <summary>
    ''' Date held as plain text and written verbatim.
    ''' </summary>
    Private fechaOperacionField As String

    ''' <summary>
    ''' Text written verbatim. No lookup or validation happens in this class.
    ''' </summary>
    Private epigrafeField As String

    ''' <summary>
    ''' Integer value type, so it cannot be Nothing and an unset Linea reads as 0. It is written as
    ''' a plain decimal integer, and non-numeric element text makes deserialization fail.
    ''' </summary>
    Private lineaField As Integer

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property TipoIngreso() As TipoIngresoEnum
        Get
            Return Me.tipoIngresoField
        End Get
        Set(value As TipoIngresoEnum)
            Me.tipoIngresoField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property FechaOperacion() As String
        Get
            Return Me.fechaOperacionField
        End Get
        Set(value As String)
            Me.fechaOperacionField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property Epigrafe() As String
        Get
            Return Me.epigrafeField
        End Get
        Set(value As String)
            Me.epigrafeField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property Linea() As Integer
        Get
            ' Returns the stored integer, which is 0 on a new instance.
            Return Me.lineaField
        End Get
        Set(value As Integer)
            Me.lineaField = value
        End Set
    End Property
End Class

''' <remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd"), _
  System.Xml.Serialization.XmlRootAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd", IsNullable:=True)>
Public Class RegistrosGastoConFacturaType

    ''' <summary>
    ''' Flat list of Registro elements with RegistroGastoType items. This class is not declared
    ''' Partial, so no other declaration can add members to it.
    ''' </summary>
    Private registroField As System.Collections.Generic.List(Of RegistroGastoType)

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Registro", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property Registro() As System.Collections.Generic.List(Of RegistroGastoType)
        Get
            ' Returns the live list, which may be Nothing until it is assigned or filled from XML.
            Return Me.registroField
        End Get
        Set(value As System.Collections.Generic.List(Of RegistroGastoType))
            ' Stores the caller's list reference, so later additions through that reference are
            ' included when serializing.
            Me.registroField = value
        End Set
    End Property
End Class

End Namespace
