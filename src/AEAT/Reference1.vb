' Plain data classes that XmlSerializer maps to and from the elements of invoice-reporting
' schemas, so that a message can be built or read as an object graph instead of raw XML. The graph
' nests from the top down: TipoConDesgloseType.PrestacionServicios leads to
' TipoSinDesglosePrestacionType, whose Sujeta leads to SujetaPrestacionType. That type then splits
' into an Exenta array or a NoExenta object, and the NoExenta object holds a DesgloseIVA array of
' DetalleIVAEmitidaPrestacionType. Every property setter stores the value and then raises
' PropertyChanged, so bound views see each change, including those made while the serializer fills
' an object. Element order on the wire comes from the Order values, not from declaration position.
Option Strict Off
Option Explicit On


Namespace SuministroFactEmitidas
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/a"& _ 
        "eat/ssii/fact/ws/SuministroInformacion.xsd")>  _
    Partial Public Class SujetaTypeNoExenta
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing field for TipoNoExenta. It stays Nothing until it is set, and the serializer
        ''' omits a Nothing element on output.
        ''' </summary>
        Private tipoNoExentaField As TipoOperacionSujetaNoExentaType
        
        ''' <summary>
        ''' Backing array for DesgloseIVA. The property hands out this same array reference, so
        ''' editing its items in place changes this object without raising PropertyChanged.
        ''' </summary>
        Private desgloseIVAField() As DetalleIVAEmitidaType
        
        ''' <summary>
        ''' Order 0 puts TipoNoExenta before DesgloseIVA inside the parent element. XmlSerializer
        ''' expects either every element of a class to carry an Order or none to carry one.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property TipoNoExenta() As TipoOperacionSujetaNoExentaType
            Get
                Return Me.tipoNoExentaField
            End Get
            Set
                Me.tipoNoExentaField = value
                ' The event is raised after the assignment, so handlers that read the property see
                ' the new value. It fires even when the new value equals the old one.
                Me.RaisePropertyChanged("TipoNoExenta")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlArray together with XmlArrayItem writes a DesgloseIVA wrapper with one DetalleIVA
        ''' child per entry. For example, two entries give a DesgloseIVA element holding two
        ''' DetalleIVA elements, an empty array gives an empty wrapper, and Nothing omits the
        ''' wrapper. IsNullable false means no xsi:nil marker is written for a missing item.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=1),  _
         System.Xml.Serialization.XmlArrayItemAttribute("DetalleIVA", IsNullable:=false)>  _
        Public Property DesgloseIVA() As DetalleIVAEmitidaType()
            Get
                Return Me.desgloseIVAField
            End Get
            Set
                ' Replacing the whole array is the only change to DesgloseIVA that notifies
                ' listeners.
                Me.desgloseIVAField = value
                Me.RaisePropertyChanged("DesgloseIVA")
            End Set
        End Property
        
        ''' <summary>
        ''' VB generates a hidden PropertyChangedEvent delegate field behind this event, and
        ''' RaisePropertyChanged reads that field.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The handler list is copied to a local first, so a handler removed by another thread
            ' between the check and the call cannot turn the invocation into a null call.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the delegate is Nothing, and the setter then only stores the
            ' value.
            If (Not (propertyChanged) Is Nothing) Then
                ' Listeners get the property name as a string, so renaming a property without
                ' changing this literal leaves bindings waiting on the old name.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/a"& _ 
        "eat/ssii/fact/ws/SuministroInformacion.xsd")>  _
    Partial Public Class DetalleIVAEmitidaType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' TipoImpositivo and the other amounts below are Strings, so the serializer writes their
        ''' text exactly as assigned, with no numeric parsing, rounding or culture formatting. For
        ''' example, "21.00" and "21,00" would both go out verbatim.
        ''' </summary>
        Private tipoImpositivoField As String
        
        Private baseImponibleField As String
        
        Private cuotaRepercutidaField As String
        
        ''' <summary>
        ''' TipoRecargoEquivalencia and CuotaRecargoEquivalencia exist only in this type, not in
        ''' DetalleIVAEmitidaPrestacionType, which otherwise has the same first three fields.
        ''' </summary>
        Private tipoRecargoEquivalenciaField As String
        
        Private cuotaRecargoEquivalenciaField As String
        
        ''' <summary>
        ''' The sequence on the wire is TipoImpositivo, BaseImponible, CuotaRepercutida,
        ''' TipoRecargoEquivalencia, CuotaRecargoEquivalencia. If CuotaRepercutida is Nothing, that
        ''' element is skipped and the other four keep their relative order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property TipoImpositivo() As String
            Get
                Return Me.tipoImpositivoField
            End Get
            Set
                Me.tipoImpositivoField = value
                ' Notifies after storing the value. Because the value is a String, callers cannot
                ' mutate it without going through this setter.
                Me.RaisePropertyChanged("TipoImpositivo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property BaseImponible() As String
            Get
                Return Me.baseImponibleField
            End Get
            Set
                Me.baseImponibleField = value
                Me.RaisePropertyChanged("BaseImponible")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property CuotaRepercutida() As String
            Get
                Return Me.cuotaRepercutidaField
            End Get
            Set
                Me.cuotaRepercutidaField = value
                Me.RaisePropertyChanged("CuotaRepercutida")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 3 places this element after the three base amounts and before
        ''' CuotaRecargoEquivalencia. Leaving both equivalence fields Nothing drops them from the
        ''' output entirely.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property TipoRecargoEquivalencia() As String
            Get
                Return Me.tipoRecargoEquivalenciaField
            End Get
            Set
                Me.tipoRecargoEquivalenciaField = value
                Me.RaisePropertyChanged("TipoRecargoEquivalencia")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 4 is the last slot, so any new element added to this class needs an Order above 4
        ''' to be written after this one.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property CuotaRecargoEquivalencia() As String
            Get
                Return Me.cuotaRecargoEquivalenciaField
            End Get
            Set
                Me.cuotaRecargoEquivalenciaField = value
                Me.RaisePropertyChanged("CuotaRecargoEquivalencia")
            End Set
        End Property
        
        ''' <summary>
        ''' Each class declares its own event and raiser rather than sharing a base class, so a
        ''' change to the raising logic has to be repeated in every class.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so code in another Partial part of this class or in a subclass can raise
        ''' notifications for added members.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/a"& _ 
        "eat/ssii/fact/ws/SuministroInformacion.xsd")>  _
    Partial Public Class NoSujetaType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds an amount as text under a name kept exactly as the schema element name, digits and
        ''' underscores included. The serializer uses the property name as the element name.
        ''' </summary>
        Private importePorArticulos7_14_OtrosField As String
        
        ''' <summary>
        ''' Second amount of NoSujetaType, written after ImportePorArticulos7_14_Otros because of
        ''' its Order.
        ''' </summary>
        Private importeTAIReglasLocalizacionField As String
        
        ''' <summary>
        ''' Renaming this property would change the emitted element name unless an explicit
        ''' ElementName is added to the attribute.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property ImportePorArticulos7_14_Otros() As String
            Get
                Return Me.importePorArticulos7_14_OtrosField
            End Get
            Set
                Me.importePorArticulos7_14_OtrosField = value
                Me.RaisePropertyChanged("ImportePorArticulos7_14_Otros")
            End Set
        End Property
        
        ''' <summary>
        ''' When both amounts are Nothing, the NoSujeta element is still written, but it is empty,
        ''' as long as the NoSujetaType object itself is set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property ImporteTAIReglasLocalizacion() As String
            Get
                Return Me.importeTAIReglasLocalizacionField
            End Get
            Set
                Me.importeTAIReglasLocalizacionField = value
                Me.RaisePropertyChanged("ImporteTAIReglasLocalizacion")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/a"& _ 
        "eat/ssii/fact/ws/SuministroInformacion.xsd")>  _
    Partial Public Class TipoConDesgloseType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Services branch of the breakdown. It is serialized first because of Order 0.
        ''' </summary>
        Private prestacionServiciosField As TipoSinDesglosePrestacionType
        
        ''' <summary>
        ''' Goods branch of the breakdown, typed as TipoSinDesgloseType and written after
        ''' PrestacionServicios. The two branches are independent fields, and nothing here stops
        ''' both from being set at once.
        ''' </summary>
        Private entregaField As TipoSinDesgloseType
        
        ''' <summary>
        ''' A Nothing value omits the PrestacionServicios element, so a message carrying only
        ''' Entrega is produced by leaving this property unset.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property PrestacionServicios() As TipoSinDesglosePrestacionType
            Get
                Return Me.prestacionServiciosField
            End Get
            Set
                Me.prestacionServiciosField = value
                Me.RaisePropertyChanged("PrestacionServicios")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1 keeps Entrega after PrestacionServicios whatever the declaration order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property Entrega() As TipoSinDesgloseType
            Get
                Return Me.entregaField
            End Get
            Set
                Me.entregaField = value
                Me.RaisePropertyChanged("Entrega")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/a"& _ 
        "eat/ssii/fact/ws/SuministroInformacion.xsd")>  _
    Partial Public Class TipoSinDesglosePrestacionType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Subject part of the services breakdown, which leads on to the exempt and non-exempt
        ''' details.
        ''' </summary>
        Private sujetaField As SujetaPrestacionType
        
        ''' <summary>
        ''' Reuses the same NoSujetaType class that may appear elsewhere in the graph. Sharing one
        ''' instance between two parents would serialize it twice.
        ''' </summary>
        Private noSujetaField As NoSujetaType
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property Sujeta() As SujetaPrestacionType
            Get
                Return Me.sujetaField
            End Get
            Set
                Me.sujetaField = value
                Me.RaisePropertyChanged("Sujeta")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property NoSujeta() As NoSujetaType
            Get
                Return Me.noSujetaField
            End Get
            Set
                Me.noSujetaField = value
                Me.RaisePropertyChanged("NoSujeta")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/a"& _ 
        "eat/ssii/fact/ws/SuministroInformacion.xsd")>  _
    Partial Public Class SujetaPrestacionType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Exempt lines are kept as an array of DetalleExentaType under an Exenta wrapper, while
        ''' the non-exempt side is a single object.
        ''' </summary>
        Private exentaField() As DetalleExentaType
        
        ''' <summary>
        ''' The non-exempt side uses the anonymous SujetaPrestacionTypeNoExenta, whose IVA lines
        ''' lack the equivalence surcharge fields.
        ''' </summary>
        Private noExentaField As SujetaPrestacionTypeNoExenta
        
        ''' <summary>
        ''' Produces Exenta containing repeated DetalleExenta elements. For example, three array
        ''' entries give three DetalleExenta children in array order.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("DetalleExenta", IsNullable:=false)>  _
        Public Property Exenta() As DetalleExentaType()
            Get
                Return Me.exentaField
            End Get
            Set
                Me.exentaField = value
                Me.RaisePropertyChanged("Exenta")
            End Set
        End Property
        
        ''' <summary>
        ''' Written after Exenta. Setting both Exenta and NoExenta emits both elements in that
        ''' order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property NoExenta() As SujetaPrestacionTypeNoExenta
            Get
                Return Me.noExentaField
            End Get
            Set
                Me.noExentaField = value
                Me.RaisePropertyChanged("NoExenta")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/a"& _ 
        "eat/ssii/fact/ws/SuministroInformacion.xsd")>  _
    Partial Public Class SujetaPrestacionTypeNoExenta
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Same TipoOperacionSujetaNoExentaType as in SujetaTypeNoExenta, so one value can be
        ''' copied between the goods and services shapes.
        ''' </summary>
        Private tipoNoExentaField As TipoOperacionSujetaNoExentaType
        
        ''' <summary>
        ''' Unlike SujetaTypeNoExenta, the items here are DetalleIVAEmitidaPrestacionType, so
        ''' surcharge amounts cannot be expressed on the services side.
        ''' </summary>
        Private desgloseIVAField() As DetalleIVAEmitidaPrestacionType
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property TipoNoExenta() As TipoOperacionSujetaNoExentaType
            Get
                Return Me.tipoNoExentaField
            End Get
            Set
                Me.tipoNoExentaField = value
                Me.RaisePropertyChanged("TipoNoExenta")
            End Set
        End Property
        
        ''' <summary>
        ''' The element names match SujetaTypeNoExenta, DesgloseIVA wrapping DetalleIVA, so the two
        ''' shapes look the same in XML and differ only in which children each item can carry.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=1),  _
         System.Xml.Serialization.XmlArrayItemAttribute("DetalleIVA", IsNullable:=false)>  _
        Public Property DesgloseIVA() As DetalleIVAEmitidaPrestacionType()
            Get
                Return Me.desgloseIVAField
            End Get
            Set
                Me.desgloseIVAField = value
                Me.RaisePropertyChanged("DesgloseIVA")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/a"& _ 
        "eat/ssii/fact/ws/SuministroInformacion.xsd")>  _
    Partial Public Class DetalleIVAEmitidaPrestacionType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Same first three text fields as DetalleIVAEmitidaType, serialized in the same order 0 to
        ''' 2, so the XML of a line here equals the leading part of a line there.
        ''' </summary>
        Private tipoImpositivoField As String
        
        Private baseImponibleField As String
        
        Private cuotaRepercutidaField As String
        
        ''' <summary>
        ''' Text is written as given. An empty string produces an empty TipoImpositivo element,
        ''' while Nothing omits the element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property TipoImpositivo() As String
            Get
                Return Me.tipoImpositivoField
            End Get
            Set
                Me.tipoImpositivoField = value
                Me.RaisePropertyChanged("TipoImpositivo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property BaseImponible() As String
            Get
                Return Me.baseImponibleField
            End Get
            Set
                Me.baseImponibleField = value
                Me.RaisePropertyChanged("BaseImponible")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property CuotaRepercutida() As String
            Get
                Return Me.cuotaRepercutidaField
            End Get
            Set
                Me.cuotaRepercutidaField = value
                Me.RaisePropertyChanged("CuotaRepercutida")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/a"& _ 
        "eat/ssii/fact/ws/RespuestaConsultaLR.xsd")>  _
    Partial Public Class FacturaRespuestaRecibidaType
        Inherits FacturaRespuestaType
        
        ''' <summary>
        ''' This class belongs to the RespuestaConsultaLR schema namespace rather than
        ''' SuministroInformacion, so its elements are qualified differently from the classes above.
        ''' </summary>
        Private desgloseFacturaField As DesgloseFacturaRecibidasType
        
        ''' <summary>
        ''' Contraparte is a PersonaFisicaJuridicaType, serialized after DesgloseFactura.
        ''' </summary>
        Private contraparteField As PersonaFisicaJuridicaType
        
        ''' <summary>
        ''' FechaRegContable is held as plain text, so no date parsing or format check happens on
        ''' read or write.
        ''' </summary>
        Private fechaRegContableField As String
        
        ''' <summary>
        ''' CuotaDeducible is an amount kept as a String, like the other amounts in this file.
        ''' </summary>
        Private cuotaDeducibleField As String
        
        ''' <summary>
        ''' Pagos is typed as FacturaARType, a single object rather than an array.
        ''' </summary>
        Private pagosField As FacturaARType
        
        ''' <summary>
        ''' These Orders start again at 0 in this class. XmlSerializer writes the elements of
        ''' FacturaRespuestaType before these ones.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property DesgloseFactura() As DesgloseFacturaRecibidasType
            Get
                Return Me.desgloseFacturaField
            End Get
            Set
                Me.desgloseFacturaField = value
                ' Relies on the RaisePropertyChanged inherited from FacturaRespuestaType, because
                ' this class declares neither the event nor the raiser.
                Me.RaisePropertyChanged("DesgloseFactura")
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
        ''' Order 2 places FechaRegContable after Contraparte and before CuotaDeducible.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property FechaRegContable() As String
            Get
                Return Me.fechaRegContableField
            End Get
            Set
                Me.fechaRegContableField = value
                Me.RaisePropertyChanged("FechaRegContable")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property CuotaDeducible() As String
            Get
                Return Me.cuotaDeducibleField
            End Get
            Set
                Me.cuotaDeducibleField = value
                Me.RaisePropertyChanged("CuotaDeducible")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 4 makes Pagos the last element of this class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property Pagos() As FacturaARType
            Get
                Return Me.pagosField
            End Get
            Set
                Me.pagosField = value
                ' Raising through the base class means subscribers attached to the
                ' FacturaRespuestaType event are also notified of changes to these derived
                ' properties.
                Me.RaisePropertyChanged("Pagos")
            End Set
        End Property
    End Class
    
End Namespace
