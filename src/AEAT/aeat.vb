' Defines serializable data classes that XmlSerializer maps to and from XML elements in two schema
' namespaces, one for submission data and one for responses. Each class stores its values in
' private backing fields and exposes them through properties whose XmlElement Order fixes the
' element sequence. Each setter raises PropertyChanged with the property's name, so bound views
' can refresh. Response classes nest other classes (period, counterpart, duplicate record), so one
' response element is read as an object graph rather than as flat fields.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace SuministroFactEmitidas
    
    ''' <summary>
    ''' Holds a name and two identifier strings, written as elements of the submission schema
    ''' namespace; it adds no validation, so any string, including Nothing, is accepted and is
    ''' checked only by the receiving side.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/apl"& _ 
        "icaciones/es/aeat/ssii/fact/ws/SuministroInformacion.xsd")>  _
    Public Class PersonaFisicaJuridicaESType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing fields hold raw values only; formatting and length rules are not enforced here.
        ''' </summary>
        Private nombreRazonField As String
        
        Private nIFRepresentanteField As String
        
        Private nIFField As String
        
        ''' <summary>
        ''' The Order values here run 0, 1, 2, so XML output always lists NombreRazon, then
        ''' NIFRepresentante, then NIF; XmlSerializer requires Order on every element of a class
        ''' once any element uses it, so a property added later needs its own Order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property NombreRazon() As String
            Get
                Return Me.nombreRazonField
            End Get
            Set
                Me.nombreRazonField = value
                ' The event fires on every assignment, even when the new value equals the old one,
                ' and also while XmlSerializer fills the object during deserialization.
                Me.RaisePropertyChanged("NombreRazon")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property NIFRepresentante() As String
            Get
                Return Me.nIFRepresentanteField
            End Get
            Set
                Me.nIFRepresentanteField = value
                Me.RaisePropertyChanged("NIFRepresentante")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property NIF() As String
            Get
                Return Me.nIFField
            End Get
            Set
                Me.nIFField = value
                Me.RaisePropertyChanged("NIF")
            End Set
        End Property
        
        ''' <summary>
        ''' Listeners get only the property name; the new value must be read back from the property.
        ''' </summary>
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so code that extends these classes can raise change notices for its own
        ''' properties; the name passed must match the property name exactly, or bound listeners
        ''' will not match the notice to a property.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' VB RaiseEvent does nothing when no handler is attached, so setters need no null
            ' check.
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Wraps a single header of type CabeceraSiiBaja, serialized in the submission schema
    ''' namespace; a Nothing header is omitted from the XML output rather than written as an empty
    ''' element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/apl"& _ 
        "icaciones/es/aeat/ssii/fact/ws/SuministroInformacion.xsd")>  _
    Public Class SuministroInformacionBaja
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Sole state of the class; the header's own contents are defined by CabeceraSiiBaja.
        ''' </summary>
        Private cabeceraField As CabeceraSiiBaja
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property Cabecera() As CabeceraSiiBaja
            Get
                Return Me.cabeceraField
            End Get
            Set
                Me.cabeceraField = value
                Me.RaisePropertyChanged("Cabecera")
            End Set
        End Property
        
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Describes the reply for one submitted record in the response schema namespace: which period
    ''' and counterpart it concerned, its status, any error code and text, a CSV string, and a
    ''' nested duplicate-record block.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/apl"& _ 
        "icaciones/es/aeat/ssii/fact/ws/RespuestaSuministro.xsd")>  _
    Public Class RespuestaOperacionesSegurosType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Uses its own nested period class instead of a shared one, because each response type
        ''' declares its period inline.
        ''' </summary>
        Private periodoLiquidacionField As RespuestaOperacionesSegurosTypePeriodoLiquidacion
        
        Private contraparteField As PersonaFisicaJuridicaType
        
        Private claveOperacionField As ClaveOperacionType
        
        Private estadoRegistroField As EstadoRegistroType
        
        ''' <summary>
        ''' Stays empty or Nothing when the record has no error; callers should check EstadoRegistro
        ''' rather than assume a code is present.
        ''' </summary>
        Private codigoErrorRegistroField As String
        
        Private descripcionErrorRegistroField As String
        
        Private cSVField As String
        
        ''' <summary>
        ''' Filled only when the response carries a RegistroDuplicado element; otherwise it stays
        ''' Nothing, so callers must test it before reading its fields.
        ''' </summary>
        Private registroDuplicadoField As RegistroDuplicadoType
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property PeriodoLiquidacion() As RespuestaOperacionesSegurosTypePeriodoLiquidacion
            Get
                Return Me.periodoLiquidacionField
            End Get
            Set
                Me.periodoLiquidacionField = value
                Me.RaisePropertyChanged("PeriodoLiquidacion")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property Contraparte() As PersonaFisicaJuridicaType
            Get
                Return Me.contraparteField
            End Get
            Set
                Me.contraparteField = value
                Me.RaisePropertyChanged("Contraparte")
            End Set
        End Property
        
        ''' <summary>
        ''' ClaveOperacion sits at Order 2 here, between Contraparte and EstadoRegistro, which
        ''' pushes every later element one position beyond its slot in RespuestaAgenciasViajesType.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property ClaveOperacion() As ClaveOperacionType
            Get
                Return Me.claveOperacionField
            End Get
            Set
                Me.claveOperacionField = value
                Me.RaisePropertyChanged("ClaveOperacion")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property EstadoRegistro() As EstadoRegistroType
            Get
                Return Me.estadoRegistroField
            End Get
            Set
                Me.estadoRegistroField = value
                Me.RaisePropertyChanged("EstadoRegistro")
            End Set
        End Property
        
        ''' <summary>
        ''' The schema type is xs:integer, but the value is held as a String, so the digits are kept
        ''' as text and never parsed into a numeric type; callers who need arithmetic must convert
        ''' it themselves.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=4)>  _
        Public Property CodigoErrorRegistro() As String
            Get
                Return Me.codigoErrorRegistroField
            End Get
            Set
                Me.codigoErrorRegistroField = value
                Me.RaisePropertyChanged("CodigoErrorRegistro")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property DescripcionErrorRegistro() As String
            Get
                Return Me.descripcionErrorRegistroField
            End Get
            Set
                Me.descripcionErrorRegistroField = value
                Me.RaisePropertyChanged("DescripcionErrorRegistro")
            End Set
        End Property
        
        ''' <summary>
        ''' Plain text copied from the response; nothing in this class checks or interprets its
        ''' format.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property CSV() As String
            Get
                Return Me.cSVField
            End Get
            Set
                Me.cSVField = value
                Me.RaisePropertyChanged("CSV")
            End Set
        End Property
        
        ''' <summary>
        ''' The duplicate block is typed with a class from the submission schema namespace even
        ''' though this class belongs to the response namespace, so both namespaces can appear
        ''' inside one response element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property RegistroDuplicado() As RegistroDuplicadoType
            Get
                Return Me.registroDuplicadoField
            End Get
            Set
                Me.registroDuplicadoField = value
                Me.RaisePropertyChanged("RegistroDuplicado")
            End Set
        End Property
        
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' AnonymousType:=true marks this as an inline schema type, so XmlSerializer maps it without a
    ''' named schema type; it is used only as the PeriodoLiquidacion element of
    ''' RespuestaOperacionesSegurosType.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="https://www2.agenciatributaria.gob.es/static_files/common/inter"& _ 
        "net/dep/aplicaciones/es/aeat/ssii/fact/ws/RespuestaSuministro.xsd")>  _
    Public Class RespuestaOperacionesSegurosTypePeriodoLiquidacion
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The year is kept as a String, so leading zeros or nonnumeric text pass through unchanged
        ''' in both directions.
        ''' </summary>
        Private ejercicioField As String
        
        Private periodoField As TipoPeriodoType
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property Ejercicio() As String
            Get
                Return Me.ejercicioField
            End Get
            Set
                Me.ejercicioField = value
                Me.RaisePropertyChanged("Ejercicio")
            End Set
        End Property
        
        ''' <summary>
        ''' Periodo follows Ejercicio at Order 1, matching the sequence the period element must
        ''' keep.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property Periodo() As TipoPeriodoType
            Get
                Return Me.periodoField
            End Get
            Set
                Me.periodoField = value
                Me.RaisePropertyChanged("Periodo")
            End Set
        End Property
        
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Reports the state of a record that was already on file: a status value plus an optional
    ''' error code and description, in that element order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/apl"& _ 
        "icaciones/es/aeat/ssii/fact/ws/SuministroInformacion.xsd")>  _
    Public Class RegistroDuplicadoType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This status uses EstadoRegistroSIIType, a different type from the EstadoRegistroType
        ''' used at the top level of the response classes, so the two values cannot be assigned to
        ''' each other directly.
        ''' </summary>
        Private estadoRegistroField As EstadoRegistroSIIType
        
        Private codigoErrorRegistroField As String
        
        Private descripcionErrorRegistroField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property EstadoRegistro() As EstadoRegistroSIIType
            Get
                Return Me.estadoRegistroField
            End Get
            Set
                Me.estadoRegistroField = value
                Me.RaisePropertyChanged("EstadoRegistro")
            End Set
        End Property
        
        ''' <summary>
        ''' As in the response classes, the integer-typed code is stored as text; here it sits at
        ''' Order 1, directly after the status.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=1)>  _
        Public Property CodigoErrorRegistro() As String
            Get
                Return Me.codigoErrorRegistroField
            End Get
            Set
                Me.codigoErrorRegistroField = value
                Me.RaisePropertyChanged("CodigoErrorRegistro")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property DescripcionErrorRegistro() As String
            Get
                Return Me.descripcionErrorRegistroField
            End Get
            Set
                Me.descripcionErrorRegistroField = value
                Me.RaisePropertyChanged("DescripcionErrorRegistro")
            End Set
        End Property
        
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Same response shape as RespuestaOperacionesSegurosType but without ClaveOperacion, so it has
    ''' seven elements instead of eight and every element after Contraparte sits one Order lower.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/apl"& _ 
        "icaciones/es/aeat/ssii/fact/ws/RespuestaSuministro.xsd")>  _
    Public Class RespuestaAgenciasViajesType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A separate anonymous period class is declared for this response type; an instance of the
        ''' other period class cannot be assigned here even though both hold the same two fields.
        ''' </summary>
        Private periodoLiquidacionField As RespuestaAgenciasViajesTypePeriodoLiquidacion
        
        Private contraparteField As PersonaFisicaJuridicaType
        
        Private estadoRegistroField As EstadoRegistroType
        
        Private codigoErrorRegistroField As String
        
        Private descripcionErrorRegistroField As String
        
        Private cSVField As String
        
        ''' <summary>
        ''' Nothing unless the response includes a duplicate block; only then do its status and
        ''' error fields carry data.
        ''' </summary>
        Private registroDuplicadoField As RegistroDuplicadoType
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property PeriodoLiquidacion() As RespuestaAgenciasViajesTypePeriodoLiquidacion
            Get
                Return Me.periodoLiquidacionField
            End Get
            Set
                Me.periodoLiquidacionField = value
                Me.RaisePropertyChanged("PeriodoLiquidacion")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property Contraparte() As PersonaFisicaJuridicaType
            Get
                Return Me.contraparteField
            End Get
            Set
                Me.contraparteField = value
                Me.RaisePropertyChanged("Contraparte")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property EstadoRegistro() As EstadoRegistroType
            Get
                Return Me.estadoRegistroField
            End Get
            Set
                Me.estadoRegistroField = value
                Me.RaisePropertyChanged("EstadoRegistro")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 3 here corresponds to Order 4 in RespuestaOperacionesSegurosType; when copying
        ''' code between the two classes, the Order values must not be carried over unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=3)>  _
        Public Property CodigoErrorRegistro() As String
            Get
                Return Me.codigoErrorRegistroField
            End Get
            Set
                Me.codigoErrorRegistroField = value
                Me.RaisePropertyChanged("CodigoErrorRegistro")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property DescripcionErrorRegistro() As String
            Get
                Return Me.descripcionErrorRegistroField
            End Get
            Set
                Me.descripcionErrorRegistroField = value
                Me.RaisePropertyChanged("DescripcionErrorRegistro")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property CSV() As String
            Get
                Return Me.cSVField
            End Get
            Set
                Me.cSVField = value
                Me.RaisePropertyChanged("CSV")
            End Set
        End Property
        
        ''' <summary>
        ''' Last element at Order 6, so the duplicate block is always written after CSV.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property RegistroDuplicado() As RegistroDuplicadoType
            Get
                Return Me.registroDuplicadoField
            End Get
            Set
                Me.registroDuplicadoField = value
                Me.RaisePropertyChanged("RegistroDuplicado")
            End Set
        End Property
        
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Shares the same raise pattern as the other classes; each class declares its own event,
        ''' so no handler is shared across classes.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
