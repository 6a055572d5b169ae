' Maps SII ledger query filters onto XML through XmlSerializer. RegistroSii holds the settlement
' period, and its XmlInclude list lets a member typed as the base hold any listed derived record
' and still serialize. The two LRFiltro classes add counterparty, submission-date range,
' modified-record and paging elements. Every property stores its value in a private field and then
' raises PropertyChanged with its own name; the derived filters reuse the base's protected
' RaisePropertyChanged and event. Element order follows the Order values, and ClaveOperacion,
' OperacionModificada and RegistroModificado are written only while their Specified flag is True.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace SuministroFactEmitidas
    
    ''' <summary>
    ''' Because this filter inherits RegistroSii, XmlSerializer writes the base's PeriodoLiquidacion
    ''' element before Contraparte and the rest. The Order values below only rank the members
    ''' declared in this class. Those elements take the ConsultaLR namespace given here, while
    ''' PeriodoLiquidacion keeps the SuministroInformacion namespace of the base type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/apl"& _ 
        "icaciones/es/aeat/ssii/fact/ws/ConsultaLR.xsd")>  _
    Public Class LRFiltroOperacionesSegurosType
        Inherits RegistroSii
        
        ''' <summary>
        ''' When left as Nothing, the serializer writes no Contraparte element at all.
        ''' </summary>
        Private contraparteField As ContraparteConsultaType
        
        Private claveOperacionField As ClaveOperacionType
        
        ''' <summary>
        ''' Starts False. Assigning ClaveOperacion does not change this flag, so a caller who wants
        ''' the element written must also set ClaveOperacionSpecified to True.
        ''' </summary>
        Private claveOperacionFieldSpecified As Boolean
        
        Private fechaPresentacionField As RangoFechaPresentacionType
        
        Private operacionModificadaField As FacturaModificadaType
        
        ''' <summary>
        ''' Works the same way as the ClaveOperacion flag: assigning OperacionModificada alone
        ''' leaves the element out of the XML.
        ''' </summary>
        Private operacionModificadaFieldSpecified As Boolean
        
        ''' <summary>
        ''' This is the paging key; its type is the anonymous nested class declared further down in
        ''' this namespace.
        ''' </summary>
        Private clavePaginacionField As LRFiltroOperacionesSegurosTypeClavePaginacion
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property Contraparte() As ContraparteConsultaType
            Get
                Return Me.contraparteField
            End Get
            Set
                Me.contraparteField = value
                ' Raised after the store on every assignment, even when the new value equals the
                ' old one, so listeners can see repeated notifications for the same value.
                Me.RaisePropertyChanged("Contraparte")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property ClaveOperacion() As ClaveOperacionType
            Get
                Return Me.claveOperacionField
            End Get
            Set
                Me.claveOperacionField = value
                Me.RaisePropertyChanged("ClaveOperacion")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. By the XSpecified naming convention,
        ''' XmlSerializer reads it to decide whether to emit ClaveOperacion. When deserializing, it
        ''' sets the flag to True if the element was present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ClaveOperacionSpecified() As Boolean
            Get
                Return Me.claveOperacionFieldSpecified
            End Get
            Set
                Me.claveOperacionFieldSpecified = value
                ' Flag changes are announced under the flag's own name, not as a change of
                ' ClaveOperacion.
                Me.RaisePropertyChanged("ClaveOperacionSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property FechaPresentacion() As RangoFechaPresentacionType
            Get
                Return Me.fechaPresentacionField
            End Get
            Set
                Me.fechaPresentacionField = value
                Me.RaisePropertyChanged("FechaPresentacion")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property OperacionModificada() As FacturaModificadaType
            Get
                Return Me.operacionModificadaField
            End Get
            Set
                Me.operacionModificadaField = value
                Me.RaisePropertyChanged("OperacionModificada")
            End Set
        End Property
        
        ''' <summary>
        ''' The serializer decides from this flag whether OperacionModificada is written. A document
        ''' that contains OperacionModificada turns the flag on when read back.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property OperacionModificadaSpecified() As Boolean
            Get
                Return Me.operacionModificadaFieldSpecified
            End Get
            Set
                Me.operacionModificadaFieldSpecified = value
                Me.RaisePropertyChanged("OperacionModificadaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 4 makes the paging key the last element this class contributes.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property ClavePaginacion() As LRFiltroOperacionesSegurosTypeClavePaginacion
            Get
                Return Me.clavePaginacionField
            End Get
            Set
                Me.clavePaginacionField = value
                Me.RaisePropertyChanged("ClavePaginacion")
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Counterparty description: a name followed by exactly one identifier element chosen through
    ''' Item. Its elements belong to the SuministroInformacion namespace, not ConsultaLR.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/apl"& _ 
        "icaciones/es/aeat/ssii/fact/ws/SuministroInformacion.xsd")>  _
    Public Class ContraparteConsultaType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private nombreRazonField As String
        
        ''' <summary>
        ''' Typed as Object so that it can hold either of the two mapped choices. The runtime type
        ''' of the stored value picks the element name.
        ''' </summary>
        Private itemField As Object
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property NombreRazon() As String
            Get
                Return Me.nombreRazonField
            End Get
            Set
                Me.nombreRazonField = value
                Me.RaisePropertyChanged("NombreRazon")
            End Set
        End Property
        
        ''' <summary>
        ''' Both choices share Order 1 because only one of them is written. For example, a String
        ''' "ABC123" comes out as &lt;NIF&gt;ABC123&lt;/NIF&gt; and an IDOtroType instance as
        ''' &lt;IDOtro&gt;. Nothing writes neither element, and any other runtime type makes
        ''' serialization throw InvalidOperationException. When reading, the element name decides
        ''' whether a String or an IDOtroType is stored.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("IDOtro", GetType(IDOtroType), Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute("NIF", GetType(String), Order:=1)>  _
        Public Property Item() As Object
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
                Me.RaisePropertyChanged("Item")
            End Set
        End Property
        
        ''' <summary>
        ''' VB generates a hidden PropertyChangedEvent field for this event, and
        ''' RaisePropertyChanged reads that field directly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(propertyName As String)
            ' Copying the delegate to a local means a handler removed on another thread between
            ' the test and the call cannot leave a null delegate to invoke.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers, nothing is invoked and no event-args object is allocated.
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' A submission-date range made of two ordered elements, Desde first and then Hasta.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/apl"& _ 
        "icaciones/es/aeat/ssii/fact/ws/SuministroInformacion.xsd")>  _
    Public Class RangoFechaPresentacionType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Stored and written verbatim with no parsing. The date format, and whether Desde comes on
        ''' or before Hasta, are left to the caller.
        ''' </summary>
        Private desdeField As String
        
        ''' <summary>
        ''' A value of Nothing omits the Hasta element rather than writing an empty one.
        ''' </summary>
        Private hastaField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property Desde() As String
            Get
                Return Me.desdeField
            End Get
            Set
                Me.desdeField = value
                Me.RaisePropertyChanged("Desde")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property Hasta() As String
            Get
                Return Me.hastaField
            End Get
            Set
                Me.hastaField = value
                Me.RaisePropertyChanged("Hasta")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' AnonymousType marks this as the nested type of the ClavePaginacion element, with no schema
    ''' type name of its own. Its Contraparte is a PersonaFisicaJuridicaType rather than the
    ''' ContraparteConsultaType used by the filter.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/apl"& _ 
        "icaciones/es/aeat/ssii/fact/ws/ConsultaLR.xsd")>  _
    Public Class LRFiltroOperacionesSegurosTypeClavePaginacion
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private contraparteField As PersonaFisicaJuridicaType
        
        ''' <summary>
        ''' Unlike the filter's ClaveOperacion, this member has no Specified companion, so no flag
        ''' controls whether it is emitted.
        ''' </summary>
        Private claveOperacionField As ClaveOperacionType
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property Contraparte() As PersonaFisicaJuridicaType
            Get
                Return Me.contraparteField
            End Get
            Set
                Me.contraparteField = value
                Me.RaisePropertyChanged("Contraparte")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property ClaveOperacion() As ClaveOperacionType
            Get
                Return Me.claveOperacionField
            End Get
            Set
                Me.claveOperacionField = value
                Me.RaisePropertyChanged("ClaveOperacion")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Base of every listed record and filter type. Each XmlInclude entry lets an XmlSerializer
    ''' built for RegistroSii, or for a member of that type, accept that derived instance and mark
    ''' it with xsi:type. A derived class missing from this list fails with
    ''' InvalidOperationException when serialized through the base type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/apl"& _ 
        "icaciones/es/aeat/ssii/fact/ws/SuministroInformacion.xsd"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(LRFiltroAgenciasViajesType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(LRFiltroCobrosMetalicoType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(LRFiltroOperacionesSegurosType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(LRFiltroDetOperIntracomunitariasType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(LRFiltroBienInversionType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(LRFiltroRecibidasType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(LRFiltroEmitidasType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(LRBajaOperacionIntracomunitariaType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(LROperacionIntracomunitariaType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(LRBajaRegistroLROperacionesSegurosType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(LROperacionesSegurosType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(LRBajaCobrosMetalicoType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(LRCobrosMetalicoType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(LRBajaAgenciasViajesType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(LRAgenciasViajesType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(LRBajaBienesInversionType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(LRBienesInversionType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(LRBajaRecibidasType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(LRFacturasRecibidasType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(LRBajaExpedidasType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(LRfacturasEmitidasType))>  _
    Public Class RegistroSii
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' When this is Nothing, the PeriodoLiquidacion element is omitted.
        ''' </summary>
        Private periodoLiquidacionField As RegistroSiiPeriodoLiquidacion
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property PeriodoLiquidacion() As RegistroSiiPeriodoLiquidacion
            Get
                Return Me.periodoLiquidacionField
            End Get
            Set
                Me.periodoLiquidacionField = value
                ' Every derived filter inherits this setter, so period changes notify subscribers
                ' of the one event declared on the base.
                Me.RaisePropertyChanged("PeriodoLiquidacion")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so that derived filters can raise this base event from their own setters. They
        ''' declare no event of their own, so subscribers attach here.
        ''' </summary>
        Protected Sub RaisePropertyChanged(propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' The settlement period is a pair of elements: the year (Ejercicio) and then the period code
    ''' (Periodo).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/apl"& _ 
        "icaciones/es/aeat/ssii/fact/ws/SuministroInformacion.xsd")>  _
    Public Class RegistroSiiPeriodoLiquidacion
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Kept as a string and written unchanged; nothing checks that it holds a year.
        ''' </summary>
        Private ejercicioField As String
        
        ''' <summary>
        ''' This member has no Specified flag, so its output is not gated the way the filter's
        ''' optional keys are.
        ''' </summary>
        Private periodoField As TipoPeriodoType
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property Ejercicio() As String
            Get
                Return Me.ejercicioField
            End Get
            Set
                Me.ejercicioField = value
                ' Raised on every set, with no comparison against the previous year.
                Me.RaisePropertyChanged("Ejercicio")
            End Set
        End Property
        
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
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Second filter with the same base and namespace as the first. It has no ClaveOperacion, and
    ''' RegistroModificado takes the place of OperacionModificada. Its Order values therefore shift:
    ''' FechaPresentacion is 1 here but 2 in the other filter.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/apl"& _ 
        "icaciones/es/aeat/ssii/fact/ws/ConsultaLR.xsd")>  _
    Public Class LRFiltroAgenciasViajesType
        Inherits RegistroSii
        
        ''' <summary>
        ''' Same counterparty type as the other filter, so Item follows the same NIF/IDOtro choice
        ''' rule.
        ''' </summary>
        Private contraparteField As ContraparteConsultaType
        
        Private fechaPresentacionField As RangoFechaPresentacionType
        
        Private registroModificadoField As FacturaModificadaType
        
        ''' <summary>
        ''' False by default, so RegistroModificado stays out of the XML until this flag is set,
        ''' whatever value the property holds.
        ''' </summary>
        Private registroModificadoFieldSpecified As Boolean
        
        Private clavePaginacionField As LRFiltroAgenciasViajesTypeClavePaginacion
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property Contraparte() As ContraparteConsultaType
            Get
                Return Me.contraparteField
            End Get
            Set
                Me.contraparteField = value
                Me.RaisePropertyChanged("Contraparte")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property FechaPresentacion() As RangoFechaPresentacionType
            Get
                Return Me.fechaPresentacionField
            End Get
            Set
                Me.fechaPresentacionField = value
                Me.RaisePropertyChanged("FechaPresentacion")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property RegistroModificado() As FacturaModificadaType
            Get
                Return Me.registroModificadoField
            End Get
            Set
                Me.registroModificadoField = value
                Me.RaisePropertyChanged("RegistroModificado")
            End Set
        End Property
        
        ''' <summary>
        ''' Hidden from the XML by XmlIgnore. XmlSerializer consults this flag to decide whether to
        ''' write RegistroModificado, and sets it to True when reading a document that contains the
        ''' element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RegistroModificadoSpecified() As Boolean
            Get
                Return Me.registroModificadoFieldSpecified
            End Get
            Set
                Me.registroModificadoFieldSpecified = value
                Me.RaisePropertyChanged("RegistroModificadoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Paging key for this filter, placed last with Order 3. Its type is declared outside this
        ''' file.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property ClavePaginacion() As LRFiltroAgenciasViajesTypeClavePaginacion
            Get
                Return Me.clavePaginacionField
            End Get
            Set
                Me.clavePaginacionField = value
                Me.RaisePropertyChanged("ClavePaginacion")
            End Set
        End Property
    End Class
    
End Namespace
