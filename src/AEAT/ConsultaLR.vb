' Defines XmlSerializer data classes for a query service. They cover a filter that holds an
' invoice identifier and an optional pagination key, a query header, a shared query base class,
' and response classes for payment, collection and invoice queries. The response classes derive
' from ConsultaInformacion, so each serialized response starts with the inherited Cabecera element
' and then writes its own elements. Every property setter stores its value and then calls
' RaisePropertyChanged, which the non-derived classes declare and the subclasses inherit. Optional
' numeric elements follow the serializer's paired Specified-flag convention, and Option Strict Off
' permits implicit narrowing conversions and late binding throughout.
Option Strict Off
Option Explicit On


Namespace SuministroFactEmitidas
'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/a"& _ 
    "eat/ssii/fact/ws/ConsultaLR.xsd")>  _
Public Class LRFiltroCobrosType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Invoice identifier element, written first because of Order 0. If it is left as Nothing, it
    ''' is omitted from the XML output.
    ''' </summary>
    Private iDFacturaField As IDFacturaExpedidaBCType
    
    ''' <summary>
    ''' The pagination key is held as a Double whose default of 0 cannot be told apart from an
    ''' explicit 0. That is why the companion Specified flag decides whether the element appears at
    ''' all.
    ''' </summary>
    Private clavePaginacionField As Double
    
    ''' <summary>
    ''' This follows the serializer convention for optional values. While it is False,
    ''' ClavePaginacion is skipped on output even if it is nonzero, and on input the serializer sets
    ''' it True only when the element was present. For example, ClavePaginacion = 5 with this flag
    ''' still False produces no pagination element.
    ''' </summary>
    Private clavePaginacionFieldSpecified As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property IDFactura() As IDFacturaExpedidaBCType
        Get
            ' The stored reference is returned directly, so a caller that changes the returned
            ' object alters this filter without raising any PropertyChanged event.
            Return Me.iDFacturaField
        End Get
        Set
            Me.iDFacturaField = value
            ' The event fires on every assignment, even when the new value equals the old one, so
            ' listeners cannot treat it as proof of a real change.
            Me.RaisePropertyChanged("IDFactura")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property ClavePaginacion() As Double
        Get
            Return Me.clavePaginacionField
        End Get
        Set
            Me.clavePaginacionField = value
            Me.RaisePropertyChanged("ClavePaginacion")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ClavePaginacionSpecified() As Boolean
        Get
            ' XmlIgnore keeps the flag itself out of the XML. It only controls whether
            ' ClavePaginacion is written.
            Return Me.clavePaginacionFieldSpecified
        End Get
        Set
            Me.clavePaginacionFieldSpecified = value
            Me.RaisePropertyChanged("ClavePaginacionSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' VB backs this event with an implicit PropertyChangedEvent field, which RaisePropertyChanged
    ''' reads directly.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The delegate is copied to a local first, so a handler detached on another thread between
        ' the null test and the call cannot leave a null reference to invoke.
        Dim propertyChanged1 As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        ' With no subscribers the delegate is Nothing and nothing happens. Setters therefore work
        ' normally on freshly created objects, such as those the serializer builds while reading
        ' XML.
        If (Not (propertyChanged1) Is Nothing) Then
            ' Each handler receives this instance as sender and the exact string the setter
            ' passed. That string must match the property name for bindings to resolve it.
            propertyChanged1(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/a"& _ 
    "eat/ssii/fact/ws/SuministroInformacion.xsd")>  _
Public Class CabeceraConsultaSii
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Version element of the header, written before Titular according to the Order values.
    ''' </summary>
    Private iDVersionSiiField As VersionSiiType
    
    ''' <summary>
    ''' Titular element, written second. If it is left as Nothing, it is omitted from the output.
    ''' </summary>
    Private titularField As PersonaFisicaJuridicaUnicaESType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property IDVersionSii() As VersionSiiType
        Get
            Return Me.iDVersionSiiField
        End Get
        Set
            Me.iDVersionSiiField = value
            Me.RaisePropertyChanged("IDVersionSii")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property Titular() As PersonaFisicaJuridicaUnicaESType
        Get
            Return Me.titularField
        End Get
        Set
            Me.titularField = value
            Me.RaisePropertyChanged("Titular")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged1 As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged1) Is Nothing) Then
            propertyChanged1(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RespuestaConsultaFacturaPagosType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RespuestaConsultaPagosType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RespuestaConsultaInmueblesType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RespuestaConsultaInmueblesAdicionalesType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RespuestaConsultaFacturaCobrosType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RespuestaConsultaCobrosType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RespuestaConsultaLRFacturasType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RespuestaConsultaLROperacionesSegurosType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RespuestaConsultaLRAgenciasViajesType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RespuestaConsultaLRCobrosMetalicoType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RespuestaConsultaLRDetOperIntracomunitariasType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RespuestaConsultaLRBienesInversionType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RespuestaConsultaLRFacturasRecibidasType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RespuestaConsultaLRFacturasEmitidasType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ConsultaInmueblesAdicionalesType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ConsultaPagosType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ConsultaCobrosType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(LRConsultaLROperacionesSegurosType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(LRConsultaAgenciasViajesType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(LRConsultaCobrosMetalicoType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(LRConsultaDetOperIntracomunitariasType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(LRConsultaBienesInversionType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(LRConsultaEmitidasType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(LRConsultaRecibidasType)),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/a"& _ 
    "eat/ssii/fact/ws/SuministroInformacion.xsd")>  _
Public Class ConsultaInformacion
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The XmlInclude list on this class lets the serializer read and write each listed subtype
    ''' wherever a ConsultaInformacion is declared, marking the actual type with an xsi:type
    ''' attribute. A subtype missing from that list cannot be serialized through the base type.
    ''' Cabecera is the single element that all these subtypes share.
    ''' </summary>
    Private cabeceraField As CabeceraConsultaSii
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property Cabecera() As CabeceraConsultaSii
        Get
            Return Me.cabeceraField
        End Get
        Set
            Me.cabeceraField = value
            Me.RaisePropertyChanged("Cabecera")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' This is Protected so that derived response classes, which declare no event of their own,
    ''' raise PropertyChanged through this inherited method.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged1 As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged1) Is Nothing) Then
            propertyChanged1(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/a"& _ 
    "eat/ssii/fact/ws/RespuestaConsultaLR.xsd")>  _
Public Class RespuestaConsultaPagosType
    Inherits RespuestaConsultaFacturaPagosType
    
    ''' <summary>
    ''' Because the array carries a named XmlElementAttribute, each entry becomes a sibling
    ''' RegistroRespuestaConsultaPagos element with no wrapper element. An array that is Nothing or
    ''' empty writes none, and on read the serializer builds the array from however many such
    ''' elements appear.
    ''' </summary>
    Private registroRespuestaConsultaPagosField() As RegistroRespuestaConsultaPagosType
    
    ''' <summary>
    ''' Pagination key in the response. As in the filter, it only counts when
    ''' ClavePaginacionSpecified is True, so a reader should check that flag before trusting the
    ''' value, since 0 is also the default.
    ''' </summary>
    Private clavePaginacionField As Double
    
    Private clavePaginacionFieldSpecified As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("RegistroRespuestaConsultaPagos", Order:=0)>  _
    Public Property RegistroRespuestaConsultaPagos() As RegistroRespuestaConsultaPagosType()
        Get
            Return Me.registroRespuestaConsultaPagosField
        End Get
        Set
            ' Replacing the whole array raises the event, but changing an entry inside the
            ' existing array does not.
            Me.registroRespuestaConsultaPagosField = value
            Me.RaisePropertyChanged("RegistroRespuestaConsultaPagos")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property ClavePaginacion() As Double
        Get
            Return Me.clavePaginacionField
        End Get
        Set
            Me.clavePaginacionField = value
            Me.RaisePropertyChanged("ClavePaginacion")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ClavePaginacionSpecified() As Boolean
        Get
            Return Me.clavePaginacionFieldSpecified
        End Get
        Set
            Me.clavePaginacionFieldSpecified = value
            Me.RaisePropertyChanged("ClavePaginacionSpecified")
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RespuestaConsultaCobrosType)),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/a"& _ 
    "eat/ssii/fact/ws/RespuestaConsultaLR.xsd")>  _
Public Class RespuestaConsultaFacturaCobrosType
    Inherits ConsultaInformacion
    
    ''' <summary>
    ''' Invoice identifier element. It is the first of this class's own elements and comes after the
    ''' inherited Cabecera, because the serializer writes base-class members before derived ones.
    ''' </summary>
    Private iDFacturaField As IDFacturaExpedidaBCType
    
    ''' <summary>
    ''' Unlike ClavePaginacion, this indicator has no Specified companion, so whether it is written
    ''' depends only on its own value.
    ''' </summary>
    Private indicadorPaginacionField As IndicadorPaginacionType
    
    Private resultadoConsultaField As ResultadoConsultaType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property IDFactura() As IDFacturaExpedidaBCType
        Get
            Return Me.iDFacturaField
        End Get
        Set
            Me.iDFacturaField = value
            Me.RaisePropertyChanged("IDFactura")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property IndicadorPaginacion() As IndicadorPaginacionType
        Get
            Return Me.indicadorPaginacionField
        End Get
        Set
            Me.indicadorPaginacionField = value
            Me.RaisePropertyChanged("IndicadorPaginacion")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property ResultadoConsulta() As ResultadoConsultaType
        Get
            Return Me.resultadoConsultaField
        End Get
        Set
            Me.resultadoConsultaField = value
            Me.RaisePropertyChanged("ResultadoConsulta")
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/a"& _ 
    "eat/ssii/fact/ws/RespuestaConsultaLR.xsd")>  _
Public Class RespuestaConsultaCobrosType
    Inherits RespuestaConsultaFacturaCobrosType
    
    ''' <summary>
    ''' This class inherits Cabecera, IDFactura, IndicadorPaginacion and ResultadoConsulta. A
    ''' serialized instance therefore carries those four in that order, then the repeated
    ''' RegistroRespuestaConsultaCobros elements, then the optional ClavePaginacion.
    ''' </summary>
    Private registroRespuestaConsultaCobrosField() As RegistroRespuestaConsultaCobrosType
    
    ''' <summary>
    ''' The base class RespuestaConsultaFacturaCobrosType has no pagination key, so this class
    ''' carries its own field and flag pair. The pair behaves as in LRFiltroCobrosType, so assigning
    ''' the key without setting ClavePaginacionSpecified to True writes nothing.
    ''' </summary>
    Private clavePaginacionField As Double
    
    Private clavePaginacionFieldSpecified As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("RegistroRespuestaConsultaCobros", Order:=0)>  _
    Public Property RegistroRespuestaConsultaCobros() As RegistroRespuestaConsultaCobrosType()
        Get
            Return Me.registroRespuestaConsultaCobrosField
        End Get
        Set
            Me.registroRespuestaConsultaCobrosField = value
            Me.RaisePropertyChanged("RegistroRespuestaConsultaCobros")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property ClavePaginacion() As Double
        Get
            Return Me.clavePaginacionField
        End Get
        Set
            Me.clavePaginacionField = value
            Me.RaisePropertyChanged("ClavePaginacion")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ClavePaginacionSpecified() As Boolean
        Get
            Return Me.clavePaginacionFieldSpecified
        End Get
        Set
            Me.clavePaginacionFieldSpecified = value
            Me.RaisePropertyChanged("ClavePaginacionSpecified")
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RespuestaConsultaLROperacionesSegurosType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RespuestaConsultaLRAgenciasViajesType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RespuestaConsultaLRCobrosMetalicoType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RespuestaConsultaLRDetOperIntracomunitariasType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RespuestaConsultaLRBienesInversionType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RespuestaConsultaLRFacturasRecibidasType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RespuestaConsultaLRFacturasEmitidasType)),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/a"& _ 
    "eat/ssii/fact/ws/RespuestaConsultaLR.xsd")>  _
Public Class RespuestaConsultaLRFacturasType
    Inherits ConsultaInformacion
    
    ''' <summary>
    ''' Period element, written first among this class's own elements and after the inherited
    ''' Cabecera. Its type is the nested class declared below.
    ''' </summary>
    Private periodoLiquidacionField As RespuestaConsultaLRFacturasTypePeriodoLiquidacion
    
    ''' <summary>
    ''' This is the same IndicadorPaginacion and ResultadoConsulta pair as in
    ''' RespuestaConsultaFacturaCobrosType. The two classes share no base beyond
    ''' ConsultaInformacion, so changing one does not carry over to the other.
    ''' </summary>
    Private indicadorPaginacionField As IndicadorPaginacionType
    
    Private resultadoConsultaField As ResultadoConsultaType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property PeriodoLiquidacion() As RespuestaConsultaLRFacturasTypePeriodoLiquidacion
        Get
            Return Me.periodoLiquidacionField
        End Get
        Set
            Me.periodoLiquidacionField = value
            Me.RaisePropertyChanged("PeriodoLiquidacion")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property IndicadorPaginacion() As IndicadorPaginacionType
        Get
            Return Me.indicadorPaginacionField
        End Get
        Set
            Me.indicadorPaginacionField = value
            Me.RaisePropertyChanged("IndicadorPaginacion")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property ResultadoConsulta() As ResultadoConsultaType
        Get
            Return Me.resultadoConsultaField
        End Get
        Set
            Me.resultadoConsultaField = value
            Me.RaisePropertyChanged("ResultadoConsulta")
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/"& _ 
    "es/aeat/ssii/fact/ws/RespuestaConsultaLR.xsd")>  _
Public Class RespuestaConsultaLRFacturasTypePeriodoLiquidacion
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The year is stored as text. The setter accepts any string, including Nothing, without
    ''' checking its format.
    ''' </summary>
    Private ejercicioField As String
    
    ''' <summary>
    ''' Period element, written after Ejercicio according to the Order values.
    ''' </summary>
    Private periodoField As TipoPeriodoType
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    ''' <summary>
    ''' This class does not derive from ConsultaInformacion, so it declares its own event and
    ''' raiser. Its AnonymousType flag means the schema defines it inline inside its parent element
    ''' rather than as a named type.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged1 As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged1) Is Nothing) Then
            propertyChanged1(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class


End Namespace
