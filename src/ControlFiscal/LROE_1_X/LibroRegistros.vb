' Holds XML-serializable data classes that XmlSerializer maps to and from elements in the LROE
' complex-types schema namespace. Container classes marked with XmlRoot each hold one repeated
' list, and each list item nests further classes, so a caller builds the object tree from the top
' down and serializes it starting at one of those containers. Every property is a plain
' field-backed accessor with no validation. The XML that comes out depends only on the
' serialization attributes, the order in which the properties are declared, and which values are
' left as Nothing. Dates are stored as strings and written exactly as given.
Imports System.Xml
Imports System.Xml.Serialization
Imports FirmaXadesNet

Namespace LROE_1_X

    ''' <summary>
    ''' Container for a list of grouping registrations that can also be serialized as a document
    ''' root. With XmlRoot IsNullable True, serializing a Nothing instance as the root writes an
    ''' element marked xsi:nil instead of leaving it out. Declaring XmlType and XmlRoot with the
    ''' same namespace lets the class be serialized on its own or nested inside another class.
    ''' DebuggerStepThrough makes the debugger step over these accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0")>
    <System.SerializableAttribute()>
    <System.Diagnostics.DebuggerStepThroughAttribute()>
    <System.ComponentModel.DesignerCategoryAttribute("code")>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")>
    <System.Xml.Serialization.XmlRootAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd", IsNullable:=True)>
    Public Class AgrupacionesAltaType

        ''' <summary>
        ''' This list stays Nothing until it is assigned, so callers must create it before adding
        ''' groupings. While it is Nothing, no AgrupacionAlta elements are written.
        ''' </summary>
        Private _agrupacionAlta As List(Of AgrupacionAltaType)

        ''' <summary>
        ''' XmlElement on a List makes each item a sibling AgrupacionAlta element directly under the
        ''' container, with no extra wrapper element. For example, a list of three items gives three
        ''' consecutive AgrupacionAlta elements. Unqualified writes these children without the
        ''' schema namespace.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("AgrupacionAlta", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property AgrupacionAlta() As List(Of AgrupacionAltaType)
            Get
                Return Me._agrupacionAlta
            End Get
            Set(value As List(Of AgrupacionAltaType))
                Me._agrupacionAlta = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' One grouping registration: a reference, a grouping type, a description, an operation date
    ''' and the goods it contains. The properties are serialized in declaration order, so reordering
    ''' them changes the element order in the output, and a sequence-based schema check can then
    ''' reject it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0")>
    <System.SerializableAttribute()>
    <System.Diagnostics.DebuggerStepThroughAttribute()>
    <System.ComponentModel.DesignerCategoryAttribute("code")>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")>
    Public Class AgrupacionAltaType

        ''' <summary>
        ''' The reference is written as given. A Nothing value leaves the ReferenciaAgrupacion
        ''' element out entirely.
        ''' </summary>
        Private _referenciaAgrupacion As String

        ''' <summary>
        ''' An enum is a value type, and this one has no companion Specified flag, so XmlSerializer
        ''' always writes TipoAgrupacion. If it is never set, the enum's default value is emitted
        ''' instead of nothing.
        ''' </summary>
        Private _tipoAgrupacion As TipoAgrupacionEnum

        Private _descripcionAgrupacion As String

        ''' <summary>
        ''' The operation date is kept as text. No conversion or format check happens here, so the
        ''' caller must supply the string in exactly the form the receiving schema expects.
        ''' </summary>
        Private _fechaOperacion As String

        Private _bienes As List(Of BienAgrupacionType)

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property ReferenciaAgrupacion() As String
            Get
                Return Me._referenciaAgrupacion
            End Get
            Set(value As String)
                Me._referenciaAgrupacion = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property TipoAgrupacion() As TipoAgrupacionEnum
            Get
                Return Me._tipoAgrupacion
            End Get
            Set(value As TipoAgrupacionEnum)
                Me._tipoAgrupacion = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property DescripcionAgrupacion() As String
            Get
                Return Me._descripcionAgrupacion
            End Get
            Set(value As String)
                Me._descripcionAgrupacion = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property FechaOperacion() As String
            Get
                Return Me._fechaOperacion
            End Get
            Set(value As String)
                Me._fechaOperacion = value
            End Set
        End Property

        ''' <summary>
        ''' XmlArray together with XmlArrayItem produces a Bienes wrapper element with one Bien
        ''' child per list entry. For example, two entries give a Bienes element containing two Bien
        ''' elements. An empty list gives an empty Bienes element, while a Nothing list leaves the
        ''' wrapper out. Because IsNullable is False, Nothing entries are skipped rather than
        ''' written as nil elements.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        <System.Xml.Serialization.XmlArrayItemAttribute("Bien", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)>
        Public Property Bienes() As List(Of BienAgrupacionType)
            Get
                Return Me._bienes
            End Get
            Set(value As List(Of BienAgrupacionType))
                Me._bienes = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' A single good inside a grouping, identified only by its reference string.
    ''' AgrupacionAltaType.Bienes and BienesAgrupacionType.Bien both use it as their item type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0")>
    <System.SerializableAttribute()>
    <System.Diagnostics.DebuggerStepThroughAttribute()>
    <System.ComponentModel.DesignerCategoryAttribute("code")>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")>
    Public Class BienAgrupacionType

        ''' <summary>
        ''' If this is Nothing, the ReferenciaBien element is omitted and the Bien element is
        ''' written empty.
        ''' </summary>
        Private _referenciaBien As String

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property ReferenciaBien() As String
            Get
                Return Me._referenciaBien
            End Get
            Set(value As String)
                Me._referenciaBien = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Root-capable container for grouping removals. It follows the same list-of-siblings pattern
    ''' as AgrupacionesAltaType, but each item carries only what is needed to identify an existing
    ''' grouping.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0")>
    <System.SerializableAttribute()>
    <System.Diagnostics.DebuggerStepThroughAttribute()>
    <System.ComponentModel.DesignerCategoryAttribute("code")>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")>
    <System.Xml.Serialization.XmlRootAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd", IsNullable:=True)>
    Public Class AgrupacionesBajaType

        ''' <summary>
        ''' Stays Nothing until assigned. No AgrupacionBaja elements are written while it is
        ''' Nothing, and list order becomes element order.
        ''' </summary>
        Private _agrupacionBaja As List(Of AgrupacionBajaType)

        <System.Xml.Serialization.XmlElementAttribute("AgrupacionBaja", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property AgrupacionBaja() As List(Of AgrupacionBajaType)
            Get
                Return Me._agrupacionBaja
            End Get
            Set(value As List(Of AgrupacionBajaType))
                Me._agrupacionBaja = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' A removal entry. Unlike AgrupacionAltaType, it identifies a grouping only by
    ''' ReferenciaAgrupacion and FechaOperacion, with no type, description or goods.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0")>
    <System.SerializableAttribute()>
    <System.Diagnostics.DebuggerStepThroughAttribute()>
    <System.ComponentModel.DesignerCategoryAttribute("code")>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")>
    Public Class AgrupacionBajaType

        Private _referenciaAgrupacion As String

        ''' <summary>
        ''' The date string is written unchanged, as in AgrupacionAltaType.FechaOperacion, so the
        ''' caller supplies the exact format.
        ''' </summary>
        Private _fechaOperacion As String

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property ReferenciaAgrupacion() As String
            Get
                Return Me._referenciaAgrupacion
            End Get
            Set(value As String)
                Me._referenciaAgrupacion = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property FechaOperacion() As String
            Get
                Return Me._fechaOperacion
            End Get
            Set(value As String)
                Me._fechaOperacion = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Root-capable container whose Bien list serializes as repeated Bien elements directly beneath
    ''' it. The resulting shape, a parent holding Bien children, matches the Bienes wrapper that
    ''' AgrupacionAltaType produces through XmlArray, although that property holds a plain list
    ''' rather than this class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0")>
    <System.SerializableAttribute()>
    <System.Diagnostics.DebuggerStepThroughAttribute()>
    <System.ComponentModel.DesignerCategoryAttribute("code")>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")>
    <System.Xml.Serialization.XmlRootAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd", IsNullable:=True)>
    Public Class BienesAgrupacionType

        Private _bien As List(Of BienAgrupacionType)

        ''' <summary>
        ''' Plain XmlElement on a list, so each entry becomes a sibling Bien element in list order.
        ''' For example, entries A and B give two Bien elements, A first.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Bien", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property Bien() As List(Of BienAgrupacionType)
            Get
                Return Me._bien
            End Get
            Set(value As List(Of BienAgrupacionType))
                Me._bien = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Root-capable container of consignment sale entries, each written as a VentaEnConsigna
    ''' element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0")>
    <System.SerializableAttribute()>
    <System.Diagnostics.DebuggerStepThroughAttribute()>
    <System.ComponentModel.DesignerCategoryAttribute("code")>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")>
    <System.Xml.Serialization.XmlRootAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd", IsNullable:=True)>
    Public Class VentasBienesEnConsignaPJType

        ''' <summary>
        ''' Stays Nothing until assigned. List order becomes element order in the XML.
        ''' </summary>
        Private _ventaEnConsigna As List(Of VentaBienEnConsignaPJType)

        <System.Xml.Serialization.XmlElementAttribute("VentaEnConsigna", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property VentaEnConsigna() As List(Of VentaBienEnConsignaPJType)
            Get
                Return Me._ventaEnConsigna
            End Get
            Set(value As List(Of VentaBienEnConsignaPJType))
                Me._ventaEnConsigna = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' One consignment sale record. Declarado, SustitutoDestinatarioInicial and
    ''' Deposito.Depositario all use DeclaradoIntracomunitarioType, so the same child structure
    ''' appears under three different element names. Elements are written in the order the
    ''' properties are declared.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0")>
    <System.SerializableAttribute()>
    <System.Diagnostics.DebuggerStepThroughAttribute()>
    <System.ComponentModel.DesignerCategoryAttribute("code")>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")>
    Public Class VentaBienEnConsignaPJType

        ''' <summary>
        ''' A value-type enum without a Specified flag, so ClaveDeclarante is always emitted and
        ''' falls back to the enum's default value when unset.
        ''' </summary>
        Private _claveDeclarante As ClaveDeclaranteEnum

        ''' <summary>
        ''' The record identifier block. Nothing leaves the IdRegistroDeclarado element out.
        ''' </summary>
        Private _idRegistroDeclarado As IDRegistroDeclaradoType

        ''' <summary>
        ''' The same always-written rule as ClaveDeclarante applies to TipoOperacion.
        ''' </summary>
        Private _tipoOperacion As TipoOperacionVentasEnConsignaEnum

        Private _declarado As DeclaradoIntracomunitarioType

        ''' <summary>
        ''' Shares its type with Declarado. Nothing omits the element, so it appears only when
        ''' assigned.
        ''' </summary>
        Private _sustitutoDestinatarioInicial As DeclaradoIntracomunitarioType

        ''' <summary>
        ''' Nested deposit details; DepositoPJType describes their layout. Nothing omits the whole
        ''' Deposito element.
        ''' </summary>
        Private _deposito As DepositoPJType

        ''' <summary>
        ''' Nested operation block; OperacionIntracomunitariaPJType describes its layout. Nothing
        ''' omits the whole block.
        ''' </summary>
        Private _operacionIntracomunitaria As OperacionIntracomunitariaPJType

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property ClaveDeclarante() As ClaveDeclaranteEnum
            Get
                Return Me._claveDeclarante
            End Get
            Set(value As ClaveDeclaranteEnum)
                Me._claveDeclarante = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property IdRegistroDeclarado() As IDRegistroDeclaradoType
            Get
                Return Me._idRegistroDeclarado
            End Get
            Set(value As IDRegistroDeclaradoType)
                Me._idRegistroDeclarado = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property TipoOperacion() As TipoOperacionVentasEnConsignaEnum
            Get
                Return Me._tipoOperacion
            End Get
            Set(value As TipoOperacionVentasEnConsignaEnum)
                Me._tipoOperacion = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property Declarado() As DeclaradoIntracomunitarioType
            Get
                Return Me._declarado
            End Get
            Set(value As DeclaradoIntracomunitarioType)
                Me._declarado = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property SustitutoDestinatarioInicial() As DeclaradoIntracomunitarioType
            Get
                Return Me._sustitutoDestinatarioInicial
            End Get
            Set(value As DeclaradoIntracomunitarioType)
                Me._sustitutoDestinatarioInicial = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property Deposito() As DepositoPJType
            Get
                Return Me._deposito
            End Get
            Set(value As DepositoPJType)
                Me._deposito = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property OperacionIntracomunitaria() As OperacionIntracomunitariaPJType
            Get
                Return Me._operacionIntracomunitaria
            End Get
            Set(value As OperacionIntracomunitariaPJType)
                Me._operacionIntracomunitaria = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Deposit details: the depositary party, followed by the warehouse address as free text, in
    ''' that order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0")>
    <System.SerializableAttribute()>
    <System.Diagnostics.DebuggerStepThroughAttribute()>
    <System.ComponentModel.DesignerCategoryAttribute("code")>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")>
    Public Class DepositoPJType

        ''' <summary>
        ''' The depositary party, which has the same type as Declarado in VentaBienEnConsignaPJType
        ''' and so the same child elements.
        ''' </summary>
        Private _depositario As DeclaradoIntracomunitarioType

        ''' <summary>
        ''' The address is held as a single string, with no structure or length check here.
        ''' </summary>
        Private _direccionAlmacen As String

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property Depositario() As DeclaradoIntracomunitarioType
            Get
                Return Me._depositario
            End Get
            Set(value As DeclaradoIntracomunitarioType)
                Me._depositario = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property DireccionAlmacen() As String
            Get
                Return Me._direccionAlmacen
            End Get
            Set(value As String)
                Me._direccionAlmacen = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Groups four sub-blocks. Any property left Nothing simply gets no element, and the others
    ''' still serialize in declaration order. The class does not require any particular combination
    ''' of them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0")>
    <System.SerializableAttribute()>
    <System.Diagnostics.DebuggerStepThroughAttribute()>
    <System.ComponentModel.DesignerCategoryAttribute("code")>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")>
    Public Class OperacionIntracomunitariaPJType

        ''' <summary>
        ''' First block in the output order. Nothing omits InfoExpedicionRecepcion.
        ''' </summary>
        Private _infoExpedicionRecepcion As InfoExpedicionRecepcionType

        Private _idRegistroExpInicial As IDRegistroExpInicialType

        Private _destinoFinalExpedRecep As DestinoFinalExpedRecepType

        Private _otraInformacionTrascendenciaTributaria As OtraInfTrascendenciaTributariaType

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property InfoExpedicionRecepcion() As InfoExpedicionRecepcionType
            Get
                Return Me._infoExpedicionRecepcion
            End Get
            Set(value As InfoExpedicionRecepcionType)
                Me._infoExpedicionRecepcion = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property IdRegistroExpInicial() As IDRegistroExpInicialType
            Get
                Return Me._idRegistroExpInicial
            End Get
            Set(value As IDRegistroExpInicialType)
                Me._idRegistroExpInicial = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property DestinoFinalExpedRecep() As DestinoFinalExpedRecepType
            Get
                Return Me._destinoFinalExpedRecep
            End Get
            Set(value As DestinoFinalExpedRecepType)
                Me._destinoFinalExpedRecep = value
            End Set
        End Property

        ''' <summary>
        ''' Last block in the output order. Nothing omits OtraInformacionTrascendenciaTributaria.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property OtraInformacionTrascendenciaTributaria() As OtraInfTrascendenciaTributariaType
            Get
                Return Me._otraInformacionTrascendenciaTributaria
            End Get
            Set(value As OtraInfTrascendenciaTributariaType)
                Me._otraInformacionTrascendenciaTributaria = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Root-capable container whose items are written as repeated Registro elements. The other
    ''' Registros*Type containers here use the same shape and differ only in the item class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0")>
    <System.SerializableAttribute()>
    <System.Diagnostics.DebuggerStepThroughAttribute()>
    <System.ComponentModel.DesignerCategoryAttribute("code")>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")>
    <System.Xml.Serialization.XmlRootAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd", IsNullable:=True)>
    Public Class RegistrosTransferenciaPericialOtroPFType

        ''' <summary>
        ''' Stays Nothing until assigned. Each entry becomes one Registro element, in list order.
        ''' </summary>
        Private _registro As List(Of RegistroTransferenciaPericialOtroPFType)

        ''' <summary>
        ''' The XmlElement name fixes the child tag to Registro, whatever the item class is called.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Registro", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property Registro() As List(Of RegistroTransferenciaPericialOtroPFType)
            Get
                Return Me._registro
            End Get
            Set(value As List(Of RegistroTransferenciaPericialOtroPFType))
                Me._registro = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' A record that pairs an identifier block with a SituacionRegistro block. This
    ''' identifier-plus-situation pair recurs in the other Registro*Type classes in this file.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0")>
    <System.SerializableAttribute()>
    <System.Diagnostics.DebuggerStepThroughAttribute()>
    <System.ComponentModel.DesignerCategoryAttribute("code")>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")>
    Public Class RegistroTransferenciaPericialOtroPFType

        Private _iDTransferenciaPericialOtro As IDTransferenciaPericialOtroType

        ''' <summary>
        ''' Nothing omits SituacionRegistro. The class does not enforce that both blocks are
        ''' present.
        ''' </summary>
        Private _situacionRegistro As SituacionRegistroType

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property IDTransferenciaPericialOtro() As IDTransferenciaPericialOtroType
            Get
                Return Me._iDTransferenciaPericialOtro
            End Get
            Set(value As IDTransferenciaPericialOtroType)
                Me._iDTransferenciaPericialOtro = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property SituacionRegistro() As SituacionRegistroType
            Get
                Return Me._situacionRegistro
            End Get
            Set(value As SituacionRegistroType)
                Me._situacionRegistro = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Container of records written as repeated Registro elements. Its item type is
    ''' RegistroVentaBienEnConsignaType, which lacks the PF suffix that the container's own name
    ''' carries.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0")>
    <System.SerializableAttribute()>
    <System.Diagnostics.DebuggerStepThroughAttribute()>
    <System.ComponentModel.DesignerCategoryAttribute("code")>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")>
    <System.Xml.Serialization.XmlRootAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd", IsNullable:=True)>
    Public Class RegistrosVentaBienEnConsignaPFType

        ''' <summary>
        ''' Stays Nothing until assigned. List order is element order.
        ''' </summary>
        Private _registro As List(Of RegistroVentaBienEnConsignaType)

        <System.Xml.Serialization.XmlElementAttribute("Registro", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property Registro() As List(Of RegistroVentaBienEnConsignaType)
            Get
                Return Me._registro
            End Get
            Set(value As List(Of RegistroVentaBienEnConsignaType))
                Me._registro = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' A record with the identifier block IDVentaEnConsigna followed by SituacionRegistro, in that
    ''' order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0")>
    <System.SerializableAttribute()>
    <System.Diagnostics.DebuggerStepThroughAttribute()>
    <System.ComponentModel.DesignerCategoryAttribute("code")>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")>
    Public Class RegistroVentaBienEnConsignaType

        Private _iDVentaEnConsigna As IDVentaEnConsignaType

        Private _situacionRegistro As SituacionRegistroType

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property IDVentaEnConsigna() As IDVentaEnConsignaType
            Get
                Return Me._iDVentaEnConsigna
            End Get
            Set(value As IDVentaEnConsignaType)
                Me._iDVentaEnConsigna = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property SituacionRegistro() As SituacionRegistroType
            Get
                Return Me._situacionRegistro
            End Get
            Set(value As SituacionRegistroType)
                Me._situacionRegistro = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Root-capable container whose RegistroCriterioCajaCobroPFType items are written as repeated
    ''' Registro elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0")>
    <System.SerializableAttribute()>
    <System.Diagnostics.DebuggerStepThroughAttribute()>
    <System.ComponentModel.DesignerCategoryAttribute("code")>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")>
    <System.Xml.Serialization.XmlRootAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd", IsNullable:=True)>
    Public Class RegistrosCriterioCajaCobroPFType

        ''' <summary>
        ''' Stays Nothing until assigned. Each entry becomes one Registro element, in list order.
        ''' </summary>
        Private _registro As List(Of RegistroCriterioCajaCobroPFType)

        <System.Xml.Serialization.XmlElementAttribute("Registro", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property Registro() As List(Of RegistroCriterioCajaCobroPFType)
            Get
                Return Me._registro
            End Get
            Set(value As List(Of RegistroCriterioCajaCobroPFType))
                Me._registro = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' A record whose identifier is written as IDCobro. The element name comes from the property
    ''' name rather than from the class IDCriterioCajaCobroPFType.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0")>
    <System.SerializableAttribute()>
    <System.Diagnostics.DebuggerStepThroughAttribute()>
    <System.ComponentModel.DesignerCategoryAttribute("code")>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")>
    Public Class RegistroCriterioCajaCobroPFType

        Private _iDCobro As IDCriterioCajaCobroPFType

        Private _situacionRegistro As SituacionRegistroType

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property IDCobro() As IDCriterioCajaCobroPFType
            Get
                Return Me._iDCobro
            End Get
            Set(value As IDCriterioCajaCobroPFType)
                Me._iDCobro = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property SituacionRegistro() As SituacionRegistroType
            Get
                Return Me._situacionRegistro
            End Get
            Set(value As SituacionRegistroType)
                Me._situacionRegistro = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' A collection identifier made of the Epigrafe string, the original operation it refers to and
    ''' FechaCobro as text, serialized in that order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0")>
    <System.SerializableAttribute()>
    <System.Diagnostics.DebuggerStepThroughAttribute()>
    <System.ComponentModel.DesignerCategoryAttribute("code")>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")>
    Public Class IDCriterioCajaCobroPFType

        ''' <summary>
        ''' Written unchanged. Nothing omits the Epigrafe element.
        ''' </summary>
        Private _epigrafe As String

        ''' <summary>
        ''' Unlike the payment-side IDCriterioCajaPagoPFType, this property uses
        ''' OperacionOriginalCobroType rather than the choice wrapper IDOperacionOriginalPagoType.
        ''' </summary>
        Private _operacionOriginal As OperacionOriginalCobroType

        ''' <summary>
        ''' The date string is written as given, with no format conversion.
        ''' </summary>
        Private _fechaCobro As String

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property Epigrafe() As String
            Get
                Return Me._epigrafe
            End Get
            Set(value As String)
                Me._epigrafe = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property OperacionOriginal() As OperacionOriginalCobroType
            Get
                Return Me._operacionOriginal
            End Get
            Set(value As OperacionOriginalCobroType)
                Me._operacionOriginal = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property FechaCobro() As String
            Get
                Return Me._fechaCobro
            End Get
            Set(value As String)
                Me._fechaCobro = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Root-capable container whose RegistroCriterioCajaPagoPFType items are written as repeated
    ''' Registro elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0")>
    <System.SerializableAttribute()>
    <System.Diagnostics.DebuggerStepThroughAttribute()>
    <System.ComponentModel.DesignerCategoryAttribute("code")>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")>
    <System.Xml.Serialization.XmlRootAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd", IsNullable:=True)>
    Public Class RegistrosCriterioCajaPagoPFType

        ''' <summary>
        ''' Stays Nothing until assigned. Each entry becomes one Registro element, in list order.
        ''' </summary>
        Private _registro As List(Of RegistroCriterioCajaPagoPFType)

        <System.Xml.Serialization.XmlElementAttribute("Registro", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property Registro() As List(Of RegistroCriterioCajaPagoPFType)
            Get
                Return Me._registro
            End Get
            Set(value As List(Of RegistroCriterioCajaPagoPFType))
                Me._registro = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' A record whose identifier is written as IDPago, followed by SituacionRegistro.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0")>
    <System.SerializableAttribute()>
    <System.Diagnostics.DebuggerStepThroughAttribute()>
    <System.ComponentModel.DesignerCategoryAttribute("code")>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")>
    Public Class RegistroCriterioCajaPagoPFType

        Private _iDPago As IDCriterioCajaPagoPFType

        Private _situacionRegistro As SituacionRegistroType

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property IDPago() As IDCriterioCajaPagoPFType
            Get
                Return Me._iDPago
            End Get
            Set(value As IDCriterioCajaPagoPFType)
                Me._iDPago = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property SituacionRegistro() As SituacionRegistroType
            Get
                Return Me._situacionRegistro
            End Get
            Set(value As SituacionRegistroType)
                Me._situacionRegistro = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Payment-side counterpart of IDCriterioCajaCobroPFType. Here OperacionOriginal uses
    ''' IDOperacionOriginalPagoType, which chooses between a ConFactura and a SinFactura element,
    ''' and FechaPago replaces FechaCobro.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0")>
    <System.SerializableAttribute()>
    <System.Diagnostics.DebuggerStepThroughAttribute()>
    <System.ComponentModel.DesignerCategoryAttribute("code")>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")>
    Public Class IDCriterioCajaPagoPFType

        Private _epigrafe As String

        Private _operacionOriginal As IDOperacionOriginalPagoType

        ''' <summary>
        ''' The payment date is text, written unchanged.
        ''' </summary>
        Private _fechaPago As String

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property Epigrafe() As String
            Get
                Return Me._epigrafe
            End Get
            Set(value As String)
                Me._epigrafe = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property OperacionOriginal() As IDOperacionOriginalPagoType
            Get
                Return Me._operacionOriginal
            End Get
            Set(value As IDOperacionOriginalPagoType)
                Me._operacionOriginal = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property FechaPago() As String
            Get
                Return Me._fechaPago
            End Get
            Set(value As String)
                Me._fechaPago = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' A choice wrapper that writes exactly one child element, whose name depends on the runtime
    ''' type stored in Item.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0")>
    <System.SerializableAttribute()>
    <System.Diagnostics.DebuggerStepThroughAttribute()>
    <System.ComponentModel.DesignerCategoryAttribute("code")>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")>
    Public Class IDOperacionOriginalPagoType

        ''' <summary>
        ''' Typed as Object so it can hold either of the two types allowed on Item.
        ''' </summary>
        Private _item As Object

        ''' <summary>
        ''' The two XmlElement attributes map types to element names. An IDPagoConFacturaType
        ''' instance is written as ConFactura and a PagoSinFacturaType instance as SinFactura. When
        ''' reading, the element name decides which type is created. Assigning any other type makes
        ''' serialization fail with InvalidOperationException, and Nothing writes neither element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ConFactura", GetType(IDPagoConFacturaType), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        <System.Xml.Serialization.XmlElementAttribute("SinFactura", GetType(PagoSinFacturaType), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property Item() As Object
            Get
                Return Me._item
            End Get
            Set(value As Object)
                Me._item = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Invoice identification for a payment: series, number, issue date, issuing party and a
    ''' concept enum, serialized in that order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0")>
    <System.SerializableAttribute()>
    <System.Diagnostics.DebuggerStepThroughAttribute()>
    <System.ComponentModel.DesignerCategoryAttribute("code")>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")>
    Public Class IDPagoConFacturaType

        ''' <summary>
        ''' Nothing omits SerieFactura. Nothing here ties it to NumFactura.
        ''' </summary>
        Private _serieFactura As String

        Private _numFactura As String

        ''' <summary>
        ''' The issue date is text, written unchanged.
        ''' </summary>
        Private _fechaExpedicionFactura As String

        ''' <summary>
        ''' The issuing party. Nothing omits the element.
        ''' </summary>
        Private _emisorFacturaRecibida As DocumentoType

        ''' <summary>
        ''' Concepto is a value-type enum without a Specified flag, so it is always written, using
        ''' the enum's default value when unset.
        ''' </summary>
        Private _concepto As ConceptoEnum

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
        Public Property EmisorFacturaRecibida() As DocumentoType
            Get
                Return Me._emisorFacturaRecibida
            End Get
            Set(value As DocumentoType)
                Me._emisorFacturaRecibida = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property Concepto() As ConceptoEnum
            Get
                Return Me._concepto
            End Get
            Set(value As ConceptoEnum)
                Me._concepto = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Root-capable container whose items are written as repeated Registro elements, with the same
    ''' container shape as the other Registros*Type classes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0")>
    <System.SerializableAttribute()>
    <System.Diagnostics.DebuggerStepThroughAttribute()>
    <System.ComponentModel.DesignerCategoryAttribute("code")>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")>
    <System.Xml.Serialization.XmlRootAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd", IsNullable:=True)>
    Public Class RegistrosVariacionExistenciasType

        ''' <summary>
        ''' Stays Nothing until assigned. Each entry becomes one Registro element, in list order.
        ''' </summary>
        Private _registro As List(Of RegistroVariacionExistenciasType)

        ''' <summary>
        ''' The XmlElement name fixes the child tag to Registro, whatever the property or item class
        ''' is called.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Registro", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property Registro() As List(Of RegistroVariacionExistenciasType)
            Get
                Return Me._registro
            End Get
            Set(value As List(Of RegistroVariacionExistenciasType))
                Me._registro = value
            End Set
        End Property

    End Class
End Namespace
