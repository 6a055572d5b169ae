' Declares the plain data classes that XmlSerializer writes to and reads from XML for LROE record
' lookups and query filters; none of them holds logic beyond storing values. The first group, in
' the TiposComplejos namespace, pairs an identifier with a SituacionRegistro for insurance
' operations, travel agencies and public subsidies, and wraps each kind in a root class that holds
' a list. The second group, in the TiposConsulta namespace, holds the search filters for income
' and expense records with or without an invoice and for asset records, reusing
' FechaDesdeHastaType for date ranges and header classes for invoice fields. A caller fills one
' root object and hands it to the serializer. Only that root element carries the schema namespace,
' because every child element is declared unqualified.
Imports System.Xml.Serialization
Imports ControlFiscal.LROE_1_X

Namespace LROE_1_X

#Region "Consulta de entrada"

    ''' <summary>
    ''' When an instance is serialized as the document root, the element takes the class name, since
    ''' no ElementName is given, and sits in the TiposComplejos namespace. IsNullable True makes a
    ''' Nothing root come out as an element with xsi:nil="true" instead of being rejected.
    ''' </summary>
    <XmlRootAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd", IsNullable:=True)>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")>
    Public Class RegistrosOperacionSeguroType

        ''' <summary>
        ''' Holds the records to send or the ones read back. If it is Nothing or empty, no Registro
        ''' element is written, so the root element comes out with no children.
        ''' </summary>
        Private _registro As List(Of RegistroOperacionSeguroType)

        ''' <summary>
        ''' Because XmlElement is on a List, the serializer writes no wrapper element. Each item
        ''' becomes its own Registro element directly under the root. For example, a list of two
        ''' items gives two sibling Registro children. Unqualified form means those children have no
        ''' namespace, even though the root has one.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Registro", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property Registro() As List(Of RegistroOperacionSeguroType)
            Get
                ' Returns the stored list itself, not a copy, so items added through this getter
                ' are the ones that get serialized.
                Return Me._registro
            End Get
            Set(value As List(Of RegistroOperacionSeguroType))
                ' Replaces the reference without copying, so later changes to the caller's list
                ' also show up in this object.
                Me._registro = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Para consultar: envío el ID de la operación de seguro, y que me devuelva la situación del registro.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),
    System.SerializableAttribute(),
    System.Diagnostics.DebuggerStepThroughAttribute(),
    System.ComponentModel.DesignerCategoryAttribute("code"),
    System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")>
    Public Class RegistroOperacionSeguroType

        ''' <summary>
        ''' Identifies which insurance operation the record is about. IDOperacionSeguro is declared
        ''' before SituacionRegistro, and the serializer writes elements in declaration order, so
        ''' swapping these properties swaps the elements in the XML.
        ''' </summary>
        Private _iDOperacionSeguro As IDOperacionSeguroType

        ''' <summary>
        ''' Left as Nothing, this reference-typed member is left out of the output entirely. When a
        ''' response is deserialized, it receives whatever SituacionRegistro element the service
        ''' sent for the record.
        ''' </summary>
        Private _situacionRegistro As SituacionRegistroType

        ''' <summary>
        ''' Unqualified form writes the child element name with no namespace prefix or default
        ''' namespace. The same setting on every element in this namespace means only the root
        ''' element is namespace-qualified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property IDOperacionSeguro() As IDOperacionSeguroType
            Get
                Return Me._iDOperacionSeguro
            End Get
            Set(value As IDOperacionSeguroType)
                Me._iDOperacionSeguro = value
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
    ''' Serializable permits runtime serialization of the private fields. DebuggerStepThrough makes
    ''' step-into skip these accessors. DesignerCategory "code" keeps the class opening in the code
    ''' editor rather than a designer. These three attributes are repeated on every class below with
    ''' the same effect.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),
    System.SerializableAttribute(),
    System.Diagnostics.DebuggerStepThroughAttribute(),
    System.ComponentModel.DesignerCategoryAttribute("code"),
    System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")>
    Public Class IDOperacionSeguroType

        ''' <summary>
        ''' The declared party is carried as a DocumentoType. It is a reference, so if it is Nothing
        ''' the Declarado element is dropped from the XML instead of being written empty.
        ''' </summary>
        Private _declarado As DocumentoType

        ''' <summary>
        ''' An enum is a value type and has no matching Specified flag, so ClaveOperacion is always
        ''' serialized. If it is never set, it holds 0 and is written as whichever enum member has
        ''' value 0.
        ''' </summary>
        Private _claveOperacion As ClaveOperacionSeguroEnum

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
        Public Property ClaveOperacion() As ClaveOperacionSeguroEnum
            Get
                Return Me._claveOperacion
            End Get
            Set(value As ClaveOperacionSeguroEnum)
                Me._claveOperacion = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Root for travel-agency lookups, with the same namespace and nil handling as the insurance
    ''' root above. Only the item type in its list differs.
    ''' </summary>
    <XmlRootAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd", IsNullable:=True)>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")>
    Public Class RegistrosAgenciaViajeType
        ''' <summary>
        ''' Works like the insurance list: Nothing or empty produces no Registro children, and each
        ''' item becomes one Registro element.
        ''' </summary>
        Private _registro As List(Of RegistroAgenciaViajeType)

        ''' <summary>
        ''' Uses the same element name Registro as the insurance root, so the item type is decided
        ''' only by which root class the XML is read into.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Registro", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property Registro() As List(Of RegistroAgenciaViajeType)
            Get
                Return Me._registro
            End Get
            Set(value As List(Of RegistroAgenciaViajeType))
                Me._registro = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Para consultar: envío el ID de la agencia de viaje, y que me devuelva la situación del registro.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),
    System.SerializableAttribute(),
    System.Diagnostics.DebuggerStepThroughAttribute(),
    System.ComponentModel.DesignerCategoryAttribute("code"),
    System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")>
    Public Class RegistroAgenciaViajeType

        ''' <summary>
        ''' The travel-agency identifier. It is written before SituacionRegistro because of
        ''' declaration order.
        ''' </summary>
        Private _iDAgenciaViaje As IDAgenciaViajeType

        ''' <summary>
        ''' Same role as in the insurance record: it is omitted when Nothing and filled from the
        ''' matching element when a response is read.
        ''' </summary>
        Private _situacionRegistro As SituacionRegistroType

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property IDAgenciaViaje() As IDAgenciaViajeType
            Get
                Return Me._iDAgenciaViaje
            End Get
            Set(value As IDAgenciaViajeType)
                Me._iDAgenciaViaje = value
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

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")>
    Public Class IDAgenciaViajeType

        ''' <summary>
        ''' Unlike the insurance identifier, this one has only the declared party and no operation
        ''' key. A travel-agency record is therefore identified by the DocumentoType alone.
        ''' </summary>
        Private _declarado As DocumentoType

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property Declarado() As DocumentoType
            Get
                Return Me._declarado
            End Get
            Set(value As DocumentoType)
                Me._declarado = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' This root's list is named SubvencionEntidadPublica rather than Registro. Its items carry a
    ''' declared person and an amount instead of an identifier paired with a registry situation.
    ''' </summary>
    <XmlRootAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd", IsNullable:=True)>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")>
    Public Class SubvencionesEntidadesPublicasType

        ''' <summary>
        ''' Each item is written as one SubvencionEntidadPublica element directly under the root,
        ''' with no wrapper. A Nothing or empty list leaves the root with no children.
        ''' </summary>
        Private _subvencionEntidadPublica As List(Of SubvencionEntidadPublicaType)

        <System.Xml.Serialization.XmlElementAttribute("SubvencionEntidadPublica", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property SubvencionEntidadPublica() As List(Of SubvencionEntidadPublicaType)
            Get
                Return Me._subvencionEntidadPublica
            End Get
            Set(value As List(Of SubvencionEntidadPublicaType))
                Me._subvencionEntidadPublica = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")>
    Public Class SubvencionEntidadPublicaType

        ''' <summary>
        ''' Typed as DocumentoPersonaType, whereas every other Declarado in this namespace uses
        ''' DocumentoType. Values of one type cannot be assigned here in place of the other.
        ''' </summary>
        Private _declarado As DocumentoPersonaType

        ''' <summary>
        ''' Stored as text, so the serializer writes the amount exactly as given and does no numeric
        ''' formatting. For example, "1500.00" is emitted as 1500.00, and any other spelling is
        ''' emitted just as it stands.
        ''' </summary>
        Private _importeTotal As String

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property Declarado() As DocumentoPersonaType
            Get
                Return Me._declarado
            End Get
            Set(value As DocumentoPersonaType)
                Me._declarado = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property ImporteTotal() As String
            Get
                Return Me._importeTotal
            End Get
            Set(value As String)
                Me._importeTotal = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Root for looking up public subsidy records. It follows the same list-of-Registro pattern as
    ''' the insurance and travel-agency roots.
    ''' </summary>
    <XmlRootAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd", IsNullable:=True)>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")>
    Public Class RegistrosSubvencionEntidadPublicaType

        ''' <summary>
        ''' Nothing or empty yields no Registro elements. Each item is written as one Registro child
        ''' in list order.
        ''' </summary>
        Private _registro As List(Of RegistroSubvencionEntidadPublicaType)

        <System.Xml.Serialization.XmlElementAttribute("Registro", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property Registro() As List(Of RegistroSubvencionEntidadPublicaType)
            Get
                Return Me._registro
            End Get
            Set(value As List(Of RegistroSubvencionEntidadPublicaType))
                Me._registro = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")>
    Public Class RegistroSubvencionEntidadPublicaType

        ''' <summary>
        ''' The subsidy identifier comes first in the element order, followed by SituacionRegistro.
        ''' </summary>
        Private _iDSubvencionEntidadPublica As IDSubvencionEntidadPublicaType

        ''' <summary>
        ''' Omitted from the XML when Nothing. It is set from the response's SituacionRegistro
        ''' element when one is read.
        ''' </summary>
        Private _situacionRegistro As SituacionRegistroType

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property IDSubvencionEntidadPublica() As IDSubvencionEntidadPublicaType
            Get
                Return Me._iDSubvencionEntidadPublica
            End Get
            Set(value As IDSubvencionEntidadPublicaType)
                Me._iDSubvencionEntidadPublica = value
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

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")>
    Public Class IDSubvencionEntidadPublicaType

        ''' <summary>
        ''' Has the same shape as IDAgenciaViajeType: a single DocumentoType with no extra key. A
        ''' subsidy record is therefore identified by the declared party alone.
        ''' </summary>
        Private _declarado As DocumentoType

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property Declarado() As DocumentoType
            Get
                Return Me._declarado
            End Get
            Set(value As DocumentoType)
                Me._declarado = value
            End Set
        End Property
    End Class


#End Region

#Region "Consulta de salida"

    ''' <summary>
    ''' Filter roots from here on use the TiposConsulta namespace rather than TiposComplejos. The
    ''' root element therefore changes namespace, while the child elements stay unqualified.
    ''' IsNullable True again allows a nil root.
    ''' </summary>
    <XmlRootAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta.xsd", IsNullable:=True)>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),
      System.SerializableAttribute(),
      System.Diagnostics.DebuggerStepThroughAttribute(),
      System.ComponentModel.DesignerCategoryAttribute("code"),
      System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta.xsd")>
    Public Class FiltroConsultaIngresosConFacturaType
        ''' <summary>
        ''' Reference-typed filter values such as Destinatario, CabeceraFactura and Epigrafe produce
        ''' no element when left as Nothing. An empty string, by contrast, still produces an empty
        ''' element.
        ''' </summary>
        Private _destinatario As DocumentoType
        Private _cabeceraFactura As CabeceraFacturaConsultaType
        Private _epigrafe As String
        ''' <summary>
        ''' Always serialized, because an enum cannot be Nothing and no Specified flag exists. An
        ''' unset filter sends the enum member with value 0.
        ''' </summary>
        Private _estado As EstadoRegistroConsultaEnum
        ''' <summary>
        ''' Always written, even when never assigned. In that case it holds 0 and is emitted as a
        ''' NumPaginaConsulta element containing 0. To request the second page, set it to 2 before
        ''' serializing.
        ''' </summary>
        Private _numPaginaConsulta As Integer
        ''' <summary>
        ''' Properties below are written in the order declared: Destinatario, CabeceraFactura,
        ''' Epigrafe, Estado, NumPaginaConsulta. Moving one changes the element sequence in the
        ''' request.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property Destinatario() As DocumentoType
            Get
                Return Me._destinatario
            End Get
            Set(value As DocumentoType)
                Me._destinatario = value
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property CabeceraFactura() As CabeceraFacturaConsultaType
            Get
                Return Me._cabeceraFactura
            End Get
            Set(value As CabeceraFacturaConsultaType)
                Me._cabeceraFactura = value
            End Set
        End Property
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

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta.xsd")>
    Public Class FechaDesdeHastaType
        ''' <summary>
        ''' Both range ends are plain strings written verbatim. The serializer neither checks the
        ''' date format nor checks that Desde comes before Hasta.
        ''' </summary>
        Private _desde As String
        Private _hasta As String

        ''' <summary>
        ''' If Desde is Nothing, it is simply left out, so a range can be sent with only one bound
        ''' present.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property Desde() As String
            Get
                Return Me._desde
            End Get
            Set(value As String)
                Me._desde = value
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property Hasta() As String
            Get
                Return Me._hasta
            End Get
            Set(value As String)
                Me._hasta = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta.xsd")>
    Public Class CabeceraFacturaConsultaType
        ''' <summary>
        ''' Series and number are optional text. Each is left out of the XML when Nothing and
        ''' written as given otherwise.
        ''' </summary>
        Private _serieFactura As String
        Private _numFactura As String
        ''' <summary>
        ''' The issue-date range nests a FechaDesdeHastaType element. Left as Nothing, the whole
        ''' FechaExpedicionFactura element is dropped.
        ''' </summary>
        Private _fechaExpedicionFactura As FechaDesdeHastaType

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
        Public Property FechaExpedicionFactura() As FechaDesdeHastaType
            Get
                Return Me._fechaExpedicionFactura
            End Get
            Set(value As FechaDesdeHastaType)
                Me._fechaExpedicionFactura = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Filter root for income without an invoice. Compared with the invoice filter, it replaces the
    ''' invoice header with a payer and an operation-date range, and it adds an income type.
    ''' </summary>
    <XmlRootAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta.xsd", IsNullable:=True)>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),
      System.SerializableAttribute(),
      System.Diagnostics.DebuggerStepThroughAttribute(),
      System.ComponentModel.DesignerCategoryAttribute("code"),
      System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta.xsd")>
    Public Class FiltroConsultaIngresosSinFacturaType
        ''' <summary>
        ''' The payer is a DocumentoType and is dropped from the XML when Nothing.
        ''' </summary>
        Private _pagador As DocumentoType
        ''' <summary>
        ''' Operation-date range, written as a nested FechaOperacion element with Desde and Hasta
        ''' children when set.
        ''' </summary>
        Private _fechaOperacion As FechaDesdeHastaType
        Private _epigrafe As String
        ''' <summary>
        ''' Like Estado, TipoIngreso is a value-type enum with no Specified flag. It is always
        ''' emitted, and if unset it sends the member with value 0.
        ''' </summary>
        Private _tipoIngreso As TipoIngresoEnum
        Private _estado As EstadoRegistroConsultaEnum
        ''' <summary>
        ''' Always emitted as well, defaulting to 0 when not assigned.
        ''' </summary>
        Private _numPaginaConsulta As Integer
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property Pagador() As DocumentoType
            Get
                Return Me._pagador
            End Get
            Set(value As DocumentoType)
                Me._pagador = value
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property FechaOperacion() As FechaDesdeHastaType
            Get
                Return Me._fechaOperacion
            End Get
            Set(value As FechaDesdeHastaType)
                Me._fechaOperacion = value
            End Set
        End Property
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
        Public Property TipoIngreso() As TipoIngresoEnum
            Get
                Return Me._tipoIngreso
            End Get
            Set(value As TipoIngresoEnum)
                Me._tipoIngreso = value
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
    ''' Filter root for expenses with an invoice. It mirrors the income-with-invoice filter, but the
    ''' party is the issuer of the received invoice and the header type is
    ''' CabeceraGastosConsultaType.
    ''' </summary>
    <XmlRootAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta.xsd", IsNullable:=True)>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta.xsd")>
    Public Class FiltroConsultaGastosConFacturaType
        ''' <summary>
        ''' The issuer of the received invoice, written as EmisorFacturaRecibida, or not at all when
        ''' Nothing.
        ''' </summary>
        Private _emisorFacturaRecibida As DocumentoType
        ''' <summary>
        ''' Uses the expense header, which adds a reception-date range on top of the fields in the
        ''' income header.
        ''' </summary>
        Private _cabeceraFactura As CabeceraGastosConsultaType
        Private _epigrafe As String
        ''' <summary>
        ''' Estado and NumPaginaConsulta are always serialized here too, so both should be set
        ''' deliberately before sending.
        ''' </summary>
        Private _estado As EstadoRegistroConsultaEnum
        Private _numPaginaConsulta As Integer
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
        Public Property CabeceraFactura() As CabeceraGastosConsultaType
            Get
                Return Me._cabeceraFactura
            End Get
            Set(value As CabeceraGastosConsultaType)
                Me._cabeceraFactura = value
            End Set
        End Property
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

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta.xsd")>
    Public Class CabeceraGastosConsultaType
        ''' <summary>
        ''' Series, number and issue-date range match CabeceraFacturaConsultaType field for field.
        ''' They are still a separate type, so neither header can be assigned to the other's
        ''' property.
        ''' </summary>
        Private _serieFactura As String
        Private _numFactura As String
        Private _fechaExpedicionFactura As FechaDesdeHastaType
        ''' <summary>
        ''' The reception-date range is the only member the income header lacks. It is written after
        ''' FechaExpedicionFactura and dropped when Nothing.
        ''' </summary>
        Private _fechaRecepcion As FechaDesdeHastaType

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
        Public Property FechaExpedicionFactura() As FechaDesdeHastaType
            Get
                Return Me._fechaExpedicionFactura
            End Get
            Set(value As FechaDesdeHastaType)
                Me._fechaExpedicionFactura = value
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property FechaRecepcion() As FechaDesdeHastaType
            Get
                Return Me._fechaRecepcion
            End Get
            Set(value As FechaDesdeHastaType)
                Me._fechaRecepcion = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Filter root for expenses without an invoice. The counterparty replaces the invoice issuer,
    ''' and an operation-date range replaces the invoice header.
    ''' </summary>
    <XmlRootAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta.xsd", IsNullable:=True)>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),
      System.SerializableAttribute(),
      System.Diagnostics.DebuggerStepThroughAttribute(),
      System.ComponentModel.DesignerCategoryAttribute("code"),
      System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta.xsd")>
    Public Class FiltroConsultaGastosSinFacturaType
        ''' <summary>
        ''' The supplier counterparty as a DocumentoType. It is left out when Nothing.
        ''' </summary>
        Private _contraparteDeclaradaProveedora As DocumentoType
        ''' <summary>
        ''' Nested date range, omitted entirely when Nothing.
        ''' </summary>
        Private _fechaOperacion As FechaDesdeHastaType
        Private _epigrafe As String
        ''' <summary>
        ''' Always serialized, with 0 sent when unset. The same applies to NumPaginaConsulta below.
        ''' </summary>
        Private _estado As EstadoRegistroConsultaEnum
        Private _numPaginaConsulta As Integer
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property ContraparteDeclaradaProveedora() As DocumentoType
            Get
                Return Me._contraparteDeclaradaProveedora
            End Get
            Set(value As DocumentoType)
                Me._contraparteDeclaradaProveedora = value
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property FechaOperacion() As FechaDesdeHastaType
            Get
                Return Me._fechaOperacion
            End Get
            Set(value As FechaDesdeHastaType)
                Me._fechaOperacion = value
            End Set
        End Property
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
    ''' Filter root for asset records. It identifies the asset by a text reference and adds two enum
    ''' filters, Titulo and TipoBien.
    ''' </summary>
    <XmlRootAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta.xsd", IsNullable:=True)>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),
      System.SerializableAttribute(),
      System.Diagnostics.DebuggerStepThroughAttribute(),
      System.ComponentModel.DesignerCategoryAttribute("code"),
      System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta.xsd")>
    Public Class FiltroConsultaBienesAltaType
        ''' <summary>
        ''' Free-text asset reference, emitted as given, or omitted when Nothing.
        ''' </summary>
        Private _referenciaBien As String
        ''' <summary>
        ''' Titulo and TipoBien are value-type enums with no Specified flag, so both are always
        ''' written and default to their 0-valued member. They come before FechaOperacion in the
        ''' element order.
        ''' </summary>
        Private _titulo As TituloEnum
        Private _tipoBien As TipoBienEnum
        Private _fechaOperacion As FechaDesdeHastaType
        ''' <summary>
        ''' Epigrafe follows FechaOperacion here, so this filter's element sequence differs from the
        ''' invoice filters, where Epigrafe follows the header.
        ''' </summary>
        Private _epigrafe As String
        Private _estado As EstadoRegistroConsultaEnum
        ''' <summary>
        ''' Always written, and 0 when not assigned.
        ''' </summary>
        Private _numPaginaConsulta As Integer

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property ReferenciaBien() As String
            Get
                Return Me._referenciaBien
            End Get
            Set(value As String)
                Me._referenciaBien = value
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property Titulo() As TituloEnum
            Get
                Return Me._titulo
            End Get
            Set(value As TituloEnum)
                Me._titulo = value
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property TipoBien() As TipoBienEnum
            Get
                Return Me._tipoBien
            End Get
            Set(value As TipoBienEnum)
                Me._tipoBien = value
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property FechaOperacion() As FechaDesdeHastaType
            Get
                Return Me._fechaOperacion
            End Get
            Set(value As FechaDesdeHastaType)
                Me._fechaOperacion = value
            End Set
        End Property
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
    ''' Filter root for asset improvement records. Unlike the asset filter above, it has no Epigrafe
    ''' and no TipoBien, and it adds a reference to the original asset.
    ''' </summary>
    <XmlRootAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta.xsd", IsNullable:=True)>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),
      System.SerializableAttribute(),
      System.Diagnostics.DebuggerStepThroughAttribute(),
      System.ComponentModel.DesignerCategoryAttribute("code"),
      System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta.xsd")>
    Public Class FiltroConsultaBienesMejoraType
        Private _referenciaBien As String
        ''' <summary>
        ''' Second text reference, written straight after ReferenciaBien and omitted when Nothing.
        ''' </summary>
        Private _referenciaBienOriginal As String
        ''' <summary>
        ''' Here FechaOperacion is declared before Titulo, the reverse of
        ''' FiltroConsultaBienesAltaType. The serializer follows declaration order, so the two
        ''' filters emit these elements in different sequences.
        ''' </summary>
        Private _fechaOperacion As FechaDesdeHastaType
        ''' <summary>
        ''' Always serialized, because it is a value-type enum with no Specified flag. If unset, it
        ''' sends the member with value 0.
        ''' </summary>
        Private _titulo As TituloEnum
        Private _estado As EstadoRegistroConsultaEnum
        ''' <summary>
        ''' Like every filter root in this namespace, it always emits NumPaginaConsulta, defaulting
        ''' to 0.
        ''' </summary>
        Private _numPaginaConsulta As Integer

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property ReferenciaBien() As String
            Get
                Return Me._referenciaBien
            End Get
            Set(value As String)
                Me._referenciaBien = value
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property ReferenciaBienOriginal() As String
            Get
                Return Me._referenciaBienOriginal
            End Get
            Set(value As String)
                Me._referenciaBienOriginal = value
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property FechaOperacion() As FechaDesdeHastaType
            Get
                Return Me._fechaOperacion
            End Get
            Set(value As FechaDesdeHastaType)
                Me._fechaOperacion = value
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property Titulo() As TituloEnum
            Get
                Return Me._titulo
            End Get
            Set(value As TituloEnum)
                Me._titulo = value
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

#End Region

End Namespace
