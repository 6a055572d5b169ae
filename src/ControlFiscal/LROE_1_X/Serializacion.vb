Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Schema
Imports System.Xml.Serialization

Namespace LROE_1_X
    ''' <summary>
    ''' XmlSerializer writes the elements in the order the properties are declared, so moving a
    ''' property here moves its element in the request. This is the same for every filter class in
    ''' this file.
    ''' </summary>
    <Serializable>
    <GeneratedCode("System.Xml", "4.8.4084.0")>
    <DebuggerStepThrough>
    <DesignerCategory("code")>
    <XmlType(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta.xsd")>
    <XmlRoot(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta.xsd", IsNullable:=True)>
    Public Class FiltroConsultaBienesBajaType

        ''' <summary>
        ''' A Nothing string leaves the element out of the XML. An empty string still writes an
        ''' empty element, which is a different filter value.
        ''' </summary>
        Private _referenciaBien As String

        ''' <summary>
        ''' FechaDesdeHastaType holds a date range, so one element filters a span of operation dates
        ''' and not a single day.
        ''' </summary>
        Private _fechaOperacion As FechaDesdeHastaType

        ''' <summary>
        ''' Motivo and Estado are enums with no matching Specified flag, so XmlSerializer always
        ''' writes them. A filter that never sets them sends the enum's zero value instead of
        ''' leaving the criterion out.
        ''' </summary>
        Private _motivo As MotivoBajaBienEnum

        ''' <summary>
        ''' Deserializing XML that has no Estado element also leaves this at zero, so once the XML
        ''' is read back, an absent element cannot be told apart from one that held the enum's zero
        ''' member.
        ''' </summary>
        Private _estado As EstadoRegistroConsultaEnum

        ''' <summary>
        ''' An Int32 is always written too. An unset page number goes out as 0.
        ''' </summary>
        Private _numPaginaConsulta As Int32

        ''' <summary>
        ''' Each element is named after its property. Because the Form is Unqualified, the element
        ''' is written without the schema namespace, while the root carries it. Renaming a property
        ''' or removing the Form setting changes what is sent and stops earlier XML from reading
        ''' back into it. This applies to every property in this file.
        ''' </summary>
        <XmlElement(Form:=XmlSchemaForm.Unqualified)>
        Public Property ReferenciaBien As String
            Get
                ' Accessors throughout only pass the backing field through, with no check or
                ' conversion, so whatever a caller assigns, including Nothing or a negative page,
                ' goes into the XML unchanged.
                Return Me._referenciaBien
            End Get
            Set(value As String)
                ' Setting Nothing drops ReferenciaBien from the next serialization. For example,
                ' with ReferenciaBien and FechaOperacion both Nothing, the body holds only Motivo,
                ' Estado and NumPaginaConsulta, because the two reference values are skipped and
                ' the two enums and the integer are not.
                Me._referenciaBien = value
            End Set
        End Property

        ''' <summary>
        ''' With FechaOperacion left as Nothing, the request carries no date criterion. When it is
        ''' set, its element lands between ReferenciaBien and Motivo, following the declaration
        ''' order.
        ''' </summary>
        <XmlElement(Form:=XmlSchemaForm.Unqualified)>
        Public Property FechaOperacion As FechaDesdeHastaType
            Get
                Return Me._fechaOperacion
            End Get
            Set(value As FechaDesdeHastaType)
                Me._fechaOperacion = value
            End Set
        End Property

        ''' <summary>
        ''' XmlSerializer writes an enum as its member name, or as the XmlEnum name if the member
        ''' has one. A value cast from an integer that matches no member makes Serialize throw an
        ''' InvalidOperationException instead of writing a number. If the enum has no member equal
        ''' to zero, an unset Motivo fails the same way.
        ''' </summary>
        <XmlElement(Form:=XmlSchemaForm.Unqualified)>
        Public Property Motivo As MotivoBajaBienEnum
            Get
                Return Me._motivo
            End Get
            Set(value As MotivoBajaBienEnum)
                Me._motivo = value
            End Set
        End Property

        ''' <summary>
        ''' Estado appears in every filter class here, always directly before NumPaginaConsulta, so
        ''' those two elements close every request whatever else is set.
        ''' </summary>
        <XmlElement(Form:=XmlSchemaForm.Unqualified)>
        Public Property Estado As EstadoRegistroConsultaEnum
            Get
                Return Me._estado
            End Get
            Set(value As EstadoRegistroConsultaEnum)
                Me._estado = value
            End Set
        End Property

        ''' <summary>
        ''' Written as plain integer text such as 0 or 3. Nothing here enforces a range, so a
        ''' negative or zero page number is sent as given.
        ''' </summary>
        <XmlElement(Form:=XmlSchemaForm.Unqualified)>
        Public Property NumPaginaConsulta As Int32
            Get
                Return Me._numPaginaConsulta
            End Get
            Set(value As Int32)
                ' To move through result pages, a caller can change only this property on the same
                ' instance and serialize again; the other criteria stay as they were set.
                Me._numPaginaConsulta = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Binary serialization under Serializable goes through the private fields, not the properties.
    ''' Renaming a field breaks data stored earlier under the old name. The same holds for each
    ''' class here.
    ''' </summary>
    <Serializable>
    <GeneratedCode("System.Xml", "4.8.4084.0")>
    <DebuggerStepThrough>
    <DesignerCategory("code")>
    <XmlType(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta.xsd")>
    <XmlRoot(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta.xsd", IsNullable:=True)>
    Public Class FiltroConsultaBienesRegularizacionAnualType

        ''' <summary>
        ''' Shares the ReferenciaBien element name with the write-off filter. Here it is the only
        ''' optional element, so a filter with it unset serializes to just Estado and
        ''' NumPaginaConsulta.
        ''' </summary>
        Private _referenciaBien As String

        ''' <summary>
        ''' After reading XML into this class, a zero Estado may mean either the zero member was
        ''' sent or the element was absent; the class keeps no flag to tell them apart.
        ''' </summary>
        Private _estado As EstadoRegistroConsultaEnum

        ''' <summary>
        ''' An Int32 field starts at 0 in each new instance. The class declares no constructor, so
        ''' nothing raises the page number before a caller does.
        ''' </summary>
        Private _numPaginaConsulta As Int32

        ''' <summary>
        ''' XmlElement names no ElementName, so the element takes the property name; the same holds
        ''' for every XmlElement in these classes.
        ''' </summary>
        <XmlElement(Form:=XmlSchemaForm.Unqualified)>
        Public Property ReferenciaBien As String
            Get
                Return Me._referenciaBien
            End Get
            Set(value As String)
                ' Assigning an empty string instead of Nothing keeps the element in the XML, so
                ' code that clears the filter must use Nothing to remove the criterion.
                Me._referenciaBien = value
            End Set
        End Property

        <XmlElement(Form:=XmlSchemaForm.Unqualified)>
        Public Property Estado As EstadoRegistroConsultaEnum
            Get
                Return Me._estado
            End Get
            Set(value As EstadoRegistroConsultaEnum)
                Me._estado = value
            End Set
        End Property

        <XmlElement(Form:=XmlSchemaForm.Unqualified)>
        Public Property NumPaginaConsulta As Int32
            Get
                Return Me._numPaginaConsulta
            End Get
            Set(value As Int32)
                Me._numPaginaConsulta = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Has the most criteria of these filters: issuer, series, number, two date ranges and an
    ''' operation type ahead of the closing pair. With only SerieFactura set to "A", the body reads
    ''' SerieFactura, TipoOperacion, Estado, NumPaginaConsulta, because each Nothing reference is
    ''' skipped while the enum and integer fields are always written.
    ''' </summary>
    <Serializable>
    <GeneratedCode("System.Xml", "4.8.4084.0")>
    <DebuggerStepThrough>
    <DesignerCategory("code")>
    <XmlType(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta.xsd")>
    <XmlRoot(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta.xsd", IsNullable:=True)>
    Public Class FiltroConsultaTransferenciasPericialesOtrosType

        ''' <summary>
        ''' The issuer here is a NIFNIFIVAType, while the invoice filters further down identify
        ''' their counterpart with a DocumentoType.
        ''' </summary>
        Private _emisorFactura As NIFNIFIVAType

        ''' <summary>
        ''' Series and number are separate strings, each left out when Nothing, so a filter can give
        ''' a number without a series or the reverse.
        ''' </summary>
        Private _serieFactura As String

        Private _numFactura As String

        ''' <summary>
        ''' Issue date and operation date are independent ranges. Both may be set at once, and each
        ''' then writes its own element, issue date first.
        ''' </summary>
        Private _fechaExpedicionFactura As FechaDesdeHastaType

        Private _fechaOperacion As FechaDesdeHastaType

        ''' <summary>
        ''' TipoOperacion has no Specified flag either, so it is always sent, even when left at its
        ''' zero value.
        ''' </summary>
        Private _tipoOperacion As TipoOperacionIntracomunitariaEnum

        Private _estado As EstadoRegistroConsultaEnum

        Private _numPaginaConsulta As Int32

        ''' <summary>
        ''' Form applies to the EmisorFactura element itself. How the children inside it are named
        ''' depends on attributes of NIFNIFIVAType, not on this property.
        ''' </summary>
        <XmlElement(Form:=XmlSchemaForm.Unqualified)>
        Public Property EmisorFactura As NIFNIFIVAType
            Get
                Return Me._emisorFactura
            End Get
            Set(value As NIFNIFIVAType)
                Me._emisorFactura = value
            End Set
        End Property

        <XmlElement(Form:=XmlSchemaForm.Unqualified)>
        Public Property SerieFactura As String
            Get
                Return Me._serieFactura
            End Get
            Set(value As String)
                Me._serieFactura = value
            End Set
        End Property

        <XmlElement(Form:=XmlSchemaForm.Unqualified)>
        Public Property NumFactura As String
            Get
                Return Me._numFactura
            End Get
            Set(value As String)
                Me._numFactura = value
            End Set
        End Property

        <XmlElement(Form:=XmlSchemaForm.Unqualified)>
        Public Property FechaExpedicionFactura As FechaDesdeHastaType
            Get
                Return Me._fechaExpedicionFactura
            End Get
            Set(value As FechaDesdeHastaType)
                Me._fechaExpedicionFactura = value
            End Set
        End Property

        <XmlElement(Form:=XmlSchemaForm.Unqualified)>
        Public Property FechaOperacion As FechaDesdeHastaType
            Get
                Return Me._fechaOperacion
            End Get
            Set(value As FechaDesdeHastaType)
                Me._fechaOperacion = value
            End Set
        End Property

        ''' <summary>
        ''' TipoOperacion follows both date ranges and precedes Estado. Because it is always
        ''' written, the smallest body this class can produce is TipoOperacion, Estado and
        ''' NumPaginaConsulta.
        ''' </summary>
        <XmlElement(Form:=XmlSchemaForm.Unqualified)>
        Public Property TipoOperacion As TipoOperacionIntracomunitariaEnum
            Get
                Return Me._tipoOperacion
            End Get
            Set(value As TipoOperacionIntracomunitariaEnum)
                Me._tipoOperacion = value
            End Set
        End Property

        <XmlElement(Form:=XmlSchemaForm.Unqualified)>
        Public Property Estado As EstadoRegistroConsultaEnum
            Get
                Return Me._estado
            End Get
            Set(value As EstadoRegistroConsultaEnum)
                Me._estado = value
            End Set
        End Property

        <XmlElement(Form:=XmlSchemaForm.Unqualified)>
        Public Property NumPaginaConsulta As Int32
            Get
                Return Me._numPaginaConsulta
            End Get
            Set(value As Int32)
                ' Like every setter here, this stores the value with no side effect, so
                ' serializing the same instance twice gives the same XML unless a property changed
                ' in between.
                Me._numPaginaConsulta = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Apart from the closing pair, the only criterion is a declared-record identifier. With
    ''' IdRegistroDeclarado left as Nothing, the body holds just Estado and NumPaginaConsulta.
    ''' </summary>
    <Serializable>
    <GeneratedCode("System.Xml", "4.8.4084.0")>
    <DebuggerStepThrough>
    <DesignerCategory("code")>
    <XmlType(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta.xsd")>
    <XmlRoot(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta.xsd", IsNullable:=True)>
    Public Class FiltroConsultaVentasBienesEnConsignaType

        ''' <summary>
        ''' The element is named IdRegistroDeclarado after the property, not after its type's
        ''' casing. XML names are case-sensitive, so that spelling must stay as it is.
        ''' </summary>
        Private _idRegistroDeclarado As IDRegistroDeclaradoType

        Private _estado As EstadoRegistroConsultaEnum

        Private _numPaginaConsulta As Int32

        <XmlElement(Form:=XmlSchemaForm.Unqualified)>
        Public Property IdRegistroDeclarado As IDRegistroDeclaradoType
            Get
                Return Me._idRegistroDeclarado
            End Get
            Set(value As IDRegistroDeclaradoType)
                ' The setter stores the reference it is given. The nested identifier is not
                ' validated or copied at this level, so its content is whatever the caller's
                ' object holds when Serialize runs.
                Me._idRegistroDeclarado = value
            End Set
        End Property

        <XmlElement(Form:=XmlSchemaForm.Unqualified)>
        Public Property Estado As EstadoRegistroConsultaEnum
            Get
                Return Me._estado
            End Get
            Set(value As EstadoRegistroConsultaEnum)
                Me._estado = value
            End Set
        End Property

        <XmlElement(Form:=XmlSchemaForm.Unqualified)>
        Public Property NumPaginaConsulta As Int32
            Get
                Return Me._numPaginaConsulta
            End Get
            Set(value As Int32)
                Me._numPaginaConsulta = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Criteria are ordered Epigrafe, OperacionOriginal, FechaCobro, then the closing pair. For
    ''' example, Epigrafe and FechaCobro set with OperacionOriginal left as Nothing yields Epigrafe,
    ''' FechaCobro, Estado, NumPaginaConsulta.
    ''' </summary>
    <Serializable>
    <GeneratedCode("System.Xml", "4.8.4084.0")>
    <DebuggerStepThrough>
    <DesignerCategory("code")>
    <XmlType(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta.xsd")>
    <XmlRoot(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta.xsd", IsNullable:=True)>
    Public Class FiltroConsultaCobrosPFType

        ''' <summary>
        ''' Epigrafe is a free string with no length or format check in this class. Any text set
        ''' here is written as the element content, with XML special characters escaped by the
        ''' serializer.
        ''' </summary>
        Private _epigrafe As String

        ''' <summary>
        ''' Here OperacionOriginal is an OperacionOriginalCobroType. FiltroConsultaCobrosPJType uses
        ''' the same element name with CabeceraFacturaConsultaType, so a change to one does not
        ''' carry over to the other.
        ''' </summary>
        Private _operacionOriginal As OperacionOriginalCobroType

        ''' <summary>
        ''' The payment filter names its range FechaPago, so code that builds either filter must use
        ''' the matching property; the element names differ even though the type is the same.
        ''' </summary>
        Private _fechaCobro As FechaDesdeHastaType

        Private _estado As EstadoRegistroConsultaEnum

        Private _numPaginaConsulta As Int32

        <XmlElement(Form:=XmlSchemaForm.Unqualified)>
        Public Property Epigrafe As String
            Get
                Return Me._epigrafe
            End Get
            Set(value As String)
                Me._epigrafe = value
            End Set
        End Property

        ''' <summary>
        ''' Changing the type of this property changes the shape of the nested element while its
        ''' name stays OperacionOriginal.
        ''' </summary>
        <XmlElement(Form:=XmlSchemaForm.Unqualified)>
        Public Property OperacionOriginal As OperacionOriginalCobroType
            Get
                Return Me._operacionOriginal
            End Get
            Set(value As OperacionOriginalCobroType)
                Me._operacionOriginal = value
            End Set
        End Property

        <XmlElement(Form:=XmlSchemaForm.Unqualified)>
        Public Property FechaCobro As FechaDesdeHastaType
            Get
                Return Me._fechaCobro
            End Get
            Set(value As FechaDesdeHastaType)
                Me._fechaCobro = value
            End Set
        End Property

        <XmlElement(Form:=XmlSchemaForm.Unqualified)>
        Public Property Estado As EstadoRegistroConsultaEnum
            Get
                Return Me._estado
            End Get
            Set(value As EstadoRegistroConsultaEnum)
                Me._estado = value
            End Set
        End Property

        <XmlElement(Form:=XmlSchemaForm.Unqualified)>
        Public Property NumPaginaConsulta As Int32
            Get
                Return Me._numPaginaConsulta
            End Get
            Set(value As Int32)
                Me._numPaginaConsulta = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Has the same layout as FiltroConsultaCobrosPFType, Epigrafe then OperacionOriginal then a
    ''' date range before the closing pair, but with its own types and a FechaPago element. XML
    ''' built for one does not fit the other.
    ''' </summary>
    <Serializable>
    <GeneratedCode("System.Xml", "4.8.4084.0")>
    <DebuggerStepThrough>
    <DesignerCategory("code")>
    <XmlType(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta.xsd")>
    <XmlRoot(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta.xsd", IsNullable:=True)>
    Public Class FiltroConsultaPagosPFType

        Private _epigrafe As String

        ''' <summary>
        ''' Typed as OperacionOriginalPagoType, not the collection type used by
        ''' FiltroConsultaCobrosPFType, though the element name is the same.
        ''' </summary>
        Private _operacionOriginal As OperacionOriginalPagoType

        ''' <summary>
        ''' Omitted when Nothing. When set, it comes after OperacionOriginal and before Estado, so
        ''' for example Epigrafe plus FechaPago yields Epigrafe, FechaPago, Estado,
        ''' NumPaginaConsulta.
        ''' </summary>
        Private _fechaPago As FechaDesdeHastaType

        Private _estado As EstadoRegistroConsultaEnum

        Private _numPaginaConsulta As Int32

        <XmlElement(Form:=XmlSchemaForm.Unqualified)>
        Public Property Epigrafe As String
            Get
                Return Me._epigrafe
            End Get
            Set(value As String)
                Me._epigrafe = value
            End Set
        End Property

        <XmlElement(Form:=XmlSchemaForm.Unqualified)>
        Public Property OperacionOriginal As OperacionOriginalPagoType
            Get
                Return Me._operacionOriginal
            End Get
            Set(value As OperacionOriginalPagoType)
                Me._operacionOriginal = value
            End Set
        End Property

        ''' <summary>
        ''' Renaming this property to FechaCobro to match the other filter would change the element
        ''' sent, since the name is taken from the property.
        ''' </summary>
        <XmlElement(Form:=XmlSchemaForm.Unqualified)>
        Public Property FechaPago As FechaDesdeHastaType
            Get
                Return Me._fechaPago
            End Get
            Set(value As FechaDesdeHastaType)
                Me._fechaPago = value
            End Set
        End Property

        <XmlElement(Form:=XmlSchemaForm.Unqualified)>
        Public Property Estado As EstadoRegistroConsultaEnum
            Get
                Return Me._estado
            End Get
            Set(value As EstadoRegistroConsultaEnum)
                Me._estado = value
            End Set
        End Property

        <XmlElement(Form:=XmlSchemaForm.Unqualified)>
        Public Property NumPaginaConsulta As Int32
            Get
                Return Me._numPaginaConsulta
            End Get
            Set(value As Int32)
                Me._numPaginaConsulta = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Has no string or party criterion. Each body opens with TipoOperacion, because that enum is
    ''' always written, then FechaOperacion if it is not Nothing, then the closing pair.
    ''' </summary>
    <Serializable>
    <GeneratedCode("System.Xml", "4.8.4084.0")>
    <DebuggerStepThrough>
    <DesignerCategory("code")>
    <XmlType(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta.xsd")>
    <XmlRoot(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta.xsd", IsNullable:=True)>
    Public Class FiltroConsultaFondosSuplidosType

        ''' <summary>
        ''' Always serialized, so an unset value sends the zero member of
        ''' TipoOperacionProvisionSuplidoEnum as a filter.
        ''' </summary>
        Private _tipoOperacion As TipoOperacionProvisionSuplidoEnum

        ''' <summary>
        ''' The only optional element in this class; leaving it as Nothing gives the three-element
        ''' body TipoOperacion, Estado, NumPaginaConsulta.
        ''' </summary>
        Private _fechaOperacion As FechaDesdeHastaType

        Private _estado As EstadoRegistroConsultaEnum

        Private _numPaginaConsulta As Int32

        ''' <summary>
        ''' Shares the TipoOperacion element name with the transfer filter but uses another enum, so
        ''' the same element carries values from a different set of members and the two cannot be
        ''' assigned to each other.
        ''' </summary>
        <XmlElement(Form:=XmlSchemaForm.Unqualified)>
        Public Property TipoOperacion As TipoOperacionProvisionSuplidoEnum
            Get
                Return Me._tipoOperacion
            End Get
            Set(value As TipoOperacionProvisionSuplidoEnum)
                Me._tipoOperacion = value
            End Set
        End Property

        <XmlElement(Form:=XmlSchemaForm.Unqualified)>
        Public Property FechaOperacion As FechaDesdeHastaType
            Get
                Return Me._fechaOperacion
            End Get
            Set(value As FechaDesdeHastaType)
                Me._fechaOperacion = value
            End Set
        End Property

        <XmlElement(Form:=XmlSchemaForm.Unqualified)>
        Public Property Estado As EstadoRegistroConsultaEnum
            Get
                Return Me._estado
            End Get
            Set(value As EstadoRegistroConsultaEnum)
                Me._estado = value
            End Set
        End Property

        <XmlElement(Form:=XmlSchemaForm.Unqualified)>
        Public Property NumPaginaConsulta As Int32
            Get
                Return Me._numPaginaConsulta
            End Get
            Set(value As Int32)
                Me._numPaginaConsulta = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' With Epigrafe left as Nothing, the body is just Estado and NumPaginaConsulta, the same shape
    ''' as an empty consignment or regularisation filter.
    ''' </summary>
    <Serializable>
    <GeneratedCode("System.Xml", "4.8.4084.0")>
    <DebuggerStepThrough>
    <DesignerCategory("code")>
    <XmlType(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta.xsd")>
    <XmlRoot(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta.xsd", IsNullable:=True)>
    Public Class FiltroConsultaVariacionesExistenciasType

        ''' <summary>
        ''' Same element name and string type as in the collection and payment filters, where it
        ''' also comes first.
        ''' </summary>
        Private _epigrafe As String

        Private _estado As EstadoRegistroConsultaEnum

        Private _numPaginaConsulta As Int32

        <XmlElement(Form:=XmlSchemaForm.Unqualified)>
        Public Property Epigrafe As String
            Get
                Return Me._epigrafe
            End Get
            Set(value As String)
                Me._epigrafe = value
            End Set
        End Property

        <XmlElement(Form:=XmlSchemaForm.Unqualified)>
        Public Property Estado As EstadoRegistroConsultaEnum
            Get
                Return Me._estado
            End Get
            Set(value As EstadoRegistroConsultaEnum)
                Me._estado = value
            End Set
        End Property

        <XmlElement(Form:=XmlSchemaForm.Unqualified)>
        Public Property NumPaginaConsulta As Int32
            Get
                Return Me._numPaginaConsulta
            End Get
            Set(value As Int32)
                Me._numPaginaConsulta = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Filters by one declared party of DocumentoType, the type the invoice filters use for their
    ''' counterpart, so a DocumentoType built for one can be assigned here as well.
    ''' </summary>
    <Serializable>
    <GeneratedCode("System.Xml", "4.8.4084.0")>
    <DebuggerStepThrough>
    <DesignerCategory("code")>
    <XmlType(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta.xsd")>
    <XmlRoot(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta.xsd", IsNullable:=True)>
    Public Class FiltroConsultaArrendamientosTransmisionesMetalicoType

        ''' <summary>
        ''' Left as Nothing, Declarado is omitted and only Estado and NumPaginaConsulta are sent.
        ''' </summary>
        Private _declarado As DocumentoType

        Private _estado As EstadoRegistroConsultaEnum

        Private _numPaginaConsulta As Int32

        <XmlElement(Form:=XmlSchemaForm.Unqualified)>
        Public Property Declarado As DocumentoType
            Get
                Return Me._declarado
            End Get
            Set(value As DocumentoType)
                Me._declarado = value
            End Set
        End Property

        <XmlElement(Form:=XmlSchemaForm.Unqualified)>
        Public Property Estado As EstadoRegistroConsultaEnum
            Get
                Return Me._estado
            End Get
            Set(value As EstadoRegistroConsultaEnum)
                Me._estado = value
            End Set
        End Property

        <XmlElement(Form:=XmlSchemaForm.Unqualified)>
        Public Property NumPaginaConsulta As Int32
            Get
                Return Me._numPaginaConsulta
            End Get
            Set(value As Int32)
                Me._numPaginaConsulta = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Differs from the grouping write-off filter only by TipoAgrupacion, which sits between
    ''' ReferenciaAgrupacion and FechaOperacion. Example: ReferenciaAgrupacion set to "G1" alone
    ''' produces ReferenciaAgrupacion, TipoAgrupacion, Estado, NumPaginaConsulta, since the date
    ''' range is skipped and the enum is not.
    ''' </summary>
    <Serializable>
    <GeneratedCode("System.Xml", "4.8.4084.0")>
    <DebuggerStepThrough>
    <DesignerCategory("code")>
    <XmlType(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta.xsd")>
    <XmlRoot(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta.xsd", IsNullable:=True)>
    Public Class FiltroConsultaAgrupacionesAltaType

        ''' <summary>
        ''' Omitted when Nothing, so a request can match by type and date alone without naming a
        ''' grouping.
        ''' </summary>
        Private _referenciaAgrupacion As String

        ''' <summary>
        ''' Always serialized; if left unset, the zero member of TipoAgrupacionEnum is sent as a
        ''' filter.
        ''' </summary>
        Private _tipoAgrupacion As TipoAgrupacionEnum

        Private _fechaOperacion As FechaDesdeHastaType

        Private _estado As EstadoRegistroConsultaEnum

        Private _numPaginaConsulta As Int32

        <XmlElement(Form:=XmlSchemaForm.Unqualified)>
        Public Property ReferenciaAgrupacion As String
            Get
                Return Me._referenciaAgrupacion
            End Get
            Set(value As String)
                Me._referenciaAgrupacion = value
            End Set
        End Property

        ''' <summary>
        ''' An enum value that matches no member of TipoAgrupacionEnum makes Serialize throw instead
        ''' of sending the filter.
        ''' </summary>
        <XmlElement(Form:=XmlSchemaForm.Unqualified)>
        Public Property TipoAgrupacion As TipoAgrupacionEnum
            Get
                Return Me._tipoAgrupacion
            End Get
            Set(value As TipoAgrupacionEnum)
                Me._tipoAgrupacion = value
            End Set
        End Property

        <XmlElement(Form:=XmlSchemaForm.Unqualified)>
        Public Property FechaOperacion As FechaDesdeHastaType
            Get
                Return Me._fechaOperacion
            End Get
            Set(value As FechaDesdeHastaType)
                Me._fechaOperacion = value
            End Set
        End Property

        <XmlElement(Form:=XmlSchemaForm.Unqualified)>
        Public Property Estado As EstadoRegistroConsultaEnum
            Get
                Return Me._estado
            End Get
            Set(value As EstadoRegistroConsultaEnum)
                Me._estado = value
            End Set
        End Property

        <XmlElement(Form:=XmlSchemaForm.Unqualified)>
        Public Property NumPaginaConsulta As Int32
            Get
                Return Me._numPaginaConsulta
            End Get
            Set(value As Int32)
                Me._numPaginaConsulta = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' This is the registration filter without TipoAgrupacion, so every element is optional apart
    ''' from the closing pair. When XML from the registration filter is read into this class,
    ''' XmlSerializer skips the unknown TipoAgrupacion element by default and raises its
    ''' UnknownElement event instead of failing.
    ''' </summary>
    <Serializable>
    <GeneratedCode("System.Xml", "4.8.4084.0")>
    <DebuggerStepThrough>
    <DesignerCategory("code")>
    <XmlType(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta.xsd")>
    <XmlRoot(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta.xsd", IsNullable:=True)>
    Public Class FiltroConsultaAgrupacionesBajaType

        Private _referenciaAgrupacion As String

        ''' <summary>
        ''' Same element name and position as in the registration filter, right before Estado, once
        ''' TipoAgrupacion is left out.
        ''' </summary>
        Private _fechaOperacion As FechaDesdeHastaType

        Private _estado As EstadoRegistroConsultaEnum

        Private _numPaginaConsulta As Int32

        <XmlElement(Form:=XmlSchemaForm.Unqualified)>
        Public Property ReferenciaAgrupacion As String
            Get
                Return Me._referenciaAgrupacion
            End Get
            Set(value As String)
                Me._referenciaAgrupacion = value
            End Set
        End Property

        <XmlElement(Form:=XmlSchemaForm.Unqualified)>
        Public Property FechaOperacion As FechaDesdeHastaType
            Get
                Return Me._fechaOperacion
            End Get
            Set(value As FechaDesdeHastaType)
                Me._fechaOperacion = value
            End Set
        End Property

        <XmlElement(Form:=XmlSchemaForm.Unqualified)>
        Public Property Estado As EstadoRegistroConsultaEnum
            Get
                Return Me._estado
            End Get
            Set(value As EstadoRegistroConsultaEnum)
                Me._estado = value
            End Set
        End Property

        <XmlElement(Form:=XmlSchemaForm.Unqualified)>
        Public Property NumPaginaConsulta As Int32
            Get
                Return Me._numPaginaConsulta
            End Get
            Set(value As Int32)
                Me._numPaginaConsulta = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Combines a counterpart document and an invoice header with the closing pair. With both left
    ''' as Nothing, only Estado and NumPaginaConsulta are sent.
    ''' </summary>
    <Serializable>
    <GeneratedCode("System.Xml", "4.8.4084.0")>
    <DebuggerStepThrough>
    <DesignerCategory("code")>
    <XmlType(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta.xsd")>
    <XmlRoot(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta.xsd", IsNullable:=True)>
    Public Class FiltroConsultaFacturasEmitidasType

        ''' <summary>
        ''' For issued invoices the counterpart is the recipient.
        ''' FiltroConsultaFacturasRecibidasType names its counterpart EmisorFacturaRecibida instead,
        ''' so the two element names differ.
        ''' </summary>
        Private _destinatario As DocumentoType

        ''' <summary>
        ''' The same header type serves four elements here: this one, the received-invoice
        ''' CabeceraFactura, the asset filter's FacturaEntrega and the PJ collection filter's
        ''' OperacionOriginal. A change to CabeceraFacturaConsultaType therefore reaches all four.
        ''' </summary>
        Private _cabeceraFactura As CabeceraFacturaConsultaType

        Private _estado As EstadoRegistroConsultaEnum

        Private _numPaginaConsulta As Int32

        ''' <summary>
        ''' Comes before CabeceraFactura, so a filter with both set writes Destinatario first.
        ''' </summary>
        <XmlElement(Form:=XmlSchemaForm.Unqualified)>
        Public Property Destinatario As DocumentoType
            Get
                Return Me._destinatario
            End Get
            Set(value As DocumentoType)
                Me._destinatario = value
            End Set
        End Property

        <XmlElement(Form:=XmlSchemaForm.Unqualified)>
        Public Property CabeceraFactura As CabeceraFacturaConsultaType
            Get
                Return Me._cabeceraFactura
            End Get
            Set(value As CabeceraFacturaConsultaType)
                Me._cabeceraFactura = value
            End Set
        End Property

        <XmlElement(Form:=XmlSchemaForm.Unqualified)>
        Public Property Estado As EstadoRegistroConsultaEnum
            Get
                Return Me._estado
            End Get
            Set(value As EstadoRegistroConsultaEnum)
                Me._estado = value
            End Set
        End Property

        <XmlElement(Form:=XmlSchemaForm.Unqualified)>
        Public Property NumPaginaConsulta As Int32
            Get
                Return Me._numPaginaConsulta
            End Get
            Set(value As Int32)
                Me._numPaginaConsulta = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Elements are ordered EmisorFacturaRecibida, CabeceraFactura, FechaRecepcion, Estado,
    ''' NumPaginaConsulta. FechaRecepcion follows the header, so with only a receipt range set the
    ''' body reads FechaRecepcion, Estado, NumPaginaConsulta.
    ''' </summary>
    <Serializable>
    <GeneratedCode("System.Xml", "4.8.4084.0")>
    <DebuggerStepThrough>
    <DesignerCategory("code")>
    <XmlType(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta.xsd")>
    <XmlRoot(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta.xsd", IsNullable:=True)>
    Public Class FiltroConsultaFacturasRecibidasType

        ''' <summary>
        ''' Same DocumentoType as the issued-invoice Destinatario under a different element name, so
        ''' one DocumentoType object can be assigned to either filter.
        ''' </summary>
        Private _emisorFacturaRecibida As DocumentoType

        Private _cabeceraFactura As CabeceraFacturaConsultaType

        ''' <summary>
        ''' Only the received-invoice filter carries a receipt date range. The issued-invoice filter
        ''' has no date element of its own outside the header.
        ''' </summary>
        Private _fechaRecepcion As FechaDesdeHastaType

        Private _estado As EstadoRegistroConsultaEnum

        Private _numPaginaConsulta As Int32

        <XmlElement(Form:=XmlSchemaForm.Unqualified)>
        Public Property EmisorFacturaRecibida As DocumentoType
            Get
                Return Me._emisorFacturaRecibida
            End Get
            Set(value As DocumentoType)
                Me._emisorFacturaRecibida = value
            End Set
        End Property

        <XmlElement(Form:=XmlSchemaForm.Unqualified)>
        Public Property CabeceraFactura As CabeceraFacturaConsultaType
            Get
                Return Me._cabeceraFactura
            End Get
            Set(value As CabeceraFacturaConsultaType)
                Me._cabeceraFactura = value
            End Set
        End Property

        ''' <summary>
        ''' Omitted when Nothing, leaving the header as the only date source for the request.
        ''' </summary>
        <XmlElement(Form:=XmlSchemaForm.Unqualified)>
        Public Property FechaRecepcion As FechaDesdeHastaType
            Get
                Return Me._fechaRecepcion
            End Get
            Set(value As FechaDesdeHastaType)
                Me._fechaRecepcion = value
            End Set
        End Property

        <XmlElement(Form:=XmlSchemaForm.Unqualified)>
        Public Property Estado As EstadoRegistroConsultaEnum
            Get
                Return Me._estado
            End Get
            Set(value As EstadoRegistroConsultaEnum)
                Me._estado = value
            End Set
        End Property

        <XmlElement(Form:=XmlSchemaForm.Unqualified)>
        Public Property NumPaginaConsulta As Int32
            Get
                Return Me._numPaginaConsulta
            End Get
            Set(value As Int32)
                Me._numPaginaConsulta = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Criteria are an asset identification string, a start-of-use range and a delivery invoice
    ''' header. Setting only FechaInicioUtilizacion yields FechaInicioUtilizacion, Estado,
    ''' NumPaginaConsulta.
    ''' </summary>
    <Serializable>
    <GeneratedCode("System.Xml", "4.8.4084.0")>
    <DebuggerStepThrough>
    <DesignerCategory("code")>
    <XmlType(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta.xsd")>
    <XmlRoot(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta.xsd", IsNullable:=True)>
    Public Class FiltroConsultaBienesType

        ''' <summary>
        ''' This filter uses an IdentificacionBien element, while the asset write-off and
        ''' regularisation filters use ReferenciaBien. The names are not interchangeable in the XML.
        ''' </summary>
        Private _identificacionBien As String

        ''' <summary>
        ''' The only date range in this class. It measures when use of the asset began, not an
        ''' operation date as in the write-off filter.
        ''' </summary>
        Private _fechaInicioUtilizacion As FechaDesdeHastaType

        ''' <summary>
        ''' The delivery invoice is matched through the same header type as the invoice filters,
        ''' under the FacturaEntrega element.
        ''' </summary>
        Private _facturaEntrega As CabeceraFacturaConsultaType

        Private _estado As EstadoRegistroConsultaEnum

        Private _numPaginaConsulta As Int32

        <XmlElement(Form:=XmlSchemaForm.Unqualified)>
        Public Property IdentificacionBien As String
            Get
                Return Me._identificacionBien
            End Get
            Set(value As String)
                Me._identificacionBien = value
            End Set
        End Property

        <XmlElement(Form:=XmlSchemaForm.Unqualified)>
        Public Property FechaInicioUtilizacion As FechaDesdeHastaType
            Get
                Return Me._fechaInicioUtilizacion
            End Get
            Set(value As FechaDesdeHastaType)
                Me._fechaInicioUtilizacion = value
            End Set
        End Property

        ''' <summary>
        ''' Placed after the start-of-use range and before Estado. Leaving it as Nothing drops the
        ''' whole invoice header from the request.
        ''' </summary>
        <XmlElement(Form:=XmlSchemaForm.Unqualified)>
        Public Property FacturaEntrega As CabeceraFacturaConsultaType
            Get
                Return Me._facturaEntrega
            End Get
            Set(value As CabeceraFacturaConsultaType)
                Me._facturaEntrega = value
            End Set
        End Property

        <XmlElement(Form:=XmlSchemaForm.Unqualified)>
        Public Property Estado As EstadoRegistroConsultaEnum
            Get
                Return Me._estado
            End Get
            Set(value As EstadoRegistroConsultaEnum)
                Me._estado = value
            End Set
        End Property

        <XmlElement(Form:=XmlSchemaForm.Unqualified)>
        Public Property NumPaginaConsulta As Int32
            Get
                Return Me._numPaginaConsulta
            End Get
            Set(value As Int32)
                Me._numPaginaConsulta = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Unlike the PF collection filter, there is no Epigrafe. The body is OperacionOriginal and
    ''' FechaCobro when set, then the closing pair, so an empty instance sends only Estado and
    ''' NumPaginaConsulta.
    ''' </summary>
    <Serializable>
    <GeneratedCode("System.Xml", "4.8.4084.0")>
    <DebuggerStepThrough>
    <DesignerCategory("code")>
    <XmlType(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta.xsd")>
    <XmlRoot(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta.xsd", IsNullable:=True)>
    Public Class FiltroConsultaCobrosPJType

        ''' <summary>
        ''' For PJ, the original operation is an invoice header (CabeceraFacturaConsultaType), not
        ''' the OperacionOriginalCobroType used by the PF filter.
        ''' </summary>
        Private _operacionOriginal As CabeceraFacturaConsultaType

        ''' <summary>
        ''' Same element name and type as FechaCobro in the PF filter, so a range built for one can
        ''' be assigned to the other; the element is written after OperacionOriginal.
        ''' </summary>
        Private _fechaCobro As FechaDesdeHastaType

        Private _estado As EstadoRegistroConsultaEnum

        Private _numPaginaConsulta As Int32

        ''' <summary>
        ''' The class declares no constructor, so VB supplies the public parameterless one
        ''' XmlSerializer needs. Adding a constructor with parameters without also keeping a
        ''' parameterless one would stop XmlSerializer from creating this class.
        ''' </summary>
        <XmlElement(Form:=XmlSchemaForm.Unqualified)>
        Public Property OperacionOriginal As CabeceraFacturaConsultaType
            Get
                Return Me._operacionOriginal
            End Get
            Set(value As CabeceraFacturaConsultaType)
                Me._operacionOriginal = value
            End Set
        End Property

        <XmlElement(Form:=XmlSchemaForm.Unqualified)>
        Public Property FechaCobro As FechaDesdeHastaType
            Get
                Return Me._fechaCobro
            End Get
            Set(value As FechaDesdeHastaType)
                Me._fechaCobro = value
            End Set
        End Property

        <XmlElement(Form:=XmlSchemaForm.Unqualified)>
        Public Property Estado As EstadoRegistroConsultaEnum
            Get
                Return Me._estado
            End Get
            Set(value As EstadoRegistroConsultaEnum)
                Me._estado = value
            End Set
        End Property

        ''' <summary>
        ''' XmlSerializer only handles properties of this kind that have both a public getter and a
        ''' public setter. Making the setter non-public would drop NumPaginaConsulta from the XML
        ''' without any error.
        ''' </summary>
        <XmlElement(Form:=XmlSchemaForm.Unqualified)>
        Public Property NumPaginaConsulta As Int32
            Get
                Return Me._numPaginaConsulta
            End Get
            Set(value As Int32)
                ' The value is stored as given. NumPaginaConsulta and Estado are the two elements
                ' every filter here writes even when nothing else is set.
                Me._numPaginaConsulta = value
            End Set
        End Property
    End Class
End Namespace
