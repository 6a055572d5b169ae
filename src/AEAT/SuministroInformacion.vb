' Defines data classes that XmlSerializer reads and writes in the SuministroInformacion schema
' namespace. IDOtroType carries an optional country code, an identifier type and the identifier
' text. The two ClavePaginacion classes each combine an issuer, a series number and an issue date,
' and the client variant adds a Cliente element. Each issuer is its own nested class with
' NombreRazon and NIF, bound to its parent as an anonymous schema type. Elements are written in
' the Order given on each property. Every setter stores its value and then raises PropertyChanged
' through the class's own RaisePropertyChanged.
Option Strict Off
Option Explicit On

Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace SuministroFactEmitidas
   
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es" & _ 
        "/aeat/ssii/fact/ws/SuministroInformacion.xsd")>  _
    Partial Public Class IDOtroType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Written only while CodigoPaisSpecified is True. Reading sets that flag when a CodigoPais
        ''' element is present, so the flag, not the field, tells whether a country was given.
        ''' </summary>
        Private codigoPaisField As CountryType2
        
        Private codigoPaisFieldSpecified As Boolean
        
        ''' <summary>
        ''' Unlike CodigoPais, this has no Specified partner, so its presence in the output depends
        ''' on its own value alone.
        ''' </summary>
        Private iDTypeField As PersonaFisicaJuridicaIDTypeType
        
        ''' <summary>
        ''' Plain text in the third position, after IDType. No format or length is checked when it
        ''' is set.
        ''' </summary>
        Private idField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property CodigoPais() As CountryType2
            Get
                Return Me.codigoPaisField
            End Get
            Set
                Me.codigoPaisField = value
                ' Notification follows the store, so a handler sees the new code. Setting the code
                ' does not change CodigoPaisSpecified, and callers must set that flag as well.
                Me.RaisePropertyChanged("CodigoPais")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CodigoPaisSpecified() As Boolean
            Get
                Return Me.codigoPaisFieldSpecified
            End Get
            Set
                Me.codigoPaisFieldSpecified = value
                Me.RaisePropertyChanged("CodigoPaisSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property IDType() As PersonaFisicaJuridicaIDTypeType
            Get
                Return Me.iDTypeField
            End Get
            Set
                Me.iDTypeField = value
                Me.RaisePropertyChanged("IDType")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property ID() As String
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
                Me.RaisePropertyChanged("ID")
            End Set
        End Property
        
        ''' <summary>
        ''' Each class here declares its own event and raiser, so the classes in this file share no
        ''' state or base class.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Passes Me as the sender, so one handler attached to several instances can tell which
        ''' object changed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es" & _ 
        "/aeat/ssii/fact/ws/SuministroInformacion.xsd")>  _
    Partial Public Class ClavePaginacionProveedorType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Typed to a nested class that belongs only to this key.
        ''' ClavePaginacionClienteTypeIDEmisorFactura has the same members but is a different type,
        ''' so moving an issuer between the two keys means copying NombreRazon and NIF one by one.
        ''' </summary>
        Private iDEmisorFacturaField As ClavePaginacionProveedorTypeIDEmisorFactura
        
        ''' <summary>
        ''' Kept as text, so any leading zeros or separators in the number pass through unchanged.
        ''' </summary>
        Private numSerieFacturaEmisorField As String
        
        ''' <summary>
        ''' The date stays a string. Nothing here parses or checks its format, so whatever text is
        ''' assigned is written as is.
        ''' </summary>
        Private fechaExpedicionFacturaEmisorField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property IDEmisorFactura() As ClavePaginacionProveedorTypeIDEmisorFactura
            Get
                Return Me.iDEmisorFacturaField
            End Get
            Set
                Me.iDEmisorFacturaField = value
                ' Replacing the issuer object raises a notification here. Edits to the issuer's
                ' own properties raise only on the issuer's event.
                Me.RaisePropertyChanged("IDEmisorFactura")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property NumSerieFacturaEmisor() As String
            Get
                Return Me.numSerieFacturaEmisorField
            End Get
            Set
                Me.numSerieFacturaEmisorField = value
                Me.RaisePropertyChanged("NumSerieFacturaEmisor")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property FechaExpedicionFacturaEmisor() As String
            Get
                Return Me.fechaExpedicionFacturaEmisorField
            End Get
            Set
                Me.fechaExpedicionFacturaEmisorField = value
                Me.RaisePropertyChanged("FechaExpedicionFacturaEmisor")
            End Set
        End Property
        
        ''' <summary>
        ''' Subscribers to this event learn only of top-level changes to the key, not of changes
        ''' inside its issuer.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' A new PropertyChangedEventArgs is created on every call, even when no handler is
            ' attached.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es" & _ 
        "/aeat/ssii/fact/ws/SuministroInformacion.xsd")>  _
    Partial Public Class ClavePaginacionProveedorTypeIDEmisorFactura
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Written first, before NIF, as Order 0 and 1 require. Both are plain strings with no
        ''' validation, and Nothing leaves an element out.
        ''' </summary>
        Private nombreRazonField As String
        
        ''' <summary>
        ''' The NIF text is stored as given, so any trimming or case normalization must happen
        ''' before it is assigned.
        ''' </summary>
        Private nIFField As String
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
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
        ''' Handlers attach per instance, and a key holding this issuer does not forward these
        ''' events.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es" & _ 
        "/aeat/ssii/fact/ws/SuministroInformacion.xsd")>  _
    Partial Public Class ClavePaginacionClienteType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Same three leading elements as the supplier key, in the same Order, but typed to this
        ''' class's own nested issuer.
        ''' </summary>
        Private iDEmisorFacturaField As ClavePaginacionClienteTypeIDEmisorFactura
        
        Private numSerieFacturaEmisorField As String
        
        Private fechaExpedicionFacturaEmisorField As String
        
        ''' <summary>
        ''' The only member the supplier key lacks. At Order 3 it is written last, and it is left
        ''' out when Nothing because it has no Specified flag.
        ''' </summary>
        Private clienteField As PersonaFisicaJuridicaUnicaESType
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property IDEmisorFactura() As ClavePaginacionClienteTypeIDEmisorFactura
            Get
                Return Me.iDEmisorFacturaField
            End Get
            Set
                Me.iDEmisorFacturaField = value
                ' The notification names the property, not the field, so bindings keyed on
                ' IDEmisorFactura refresh.
                Me.RaisePropertyChanged("IDEmisorFactura")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property NumSerieFacturaEmisor() As String
            Get
                Return Me.numSerieFacturaEmisorField
            End Get
            Set
                Me.numSerieFacturaEmisorField = value
                Me.RaisePropertyChanged("NumSerieFacturaEmisor")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property FechaExpedicionFacturaEmisor() As String
            Get
                Return Me.fechaExpedicionFacturaEmisorField
            End Get
            Set
                Me.fechaExpedicionFacturaEmisorField = value
                Me.RaisePropertyChanged("FechaExpedicionFacturaEmisor")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property Cliente() As PersonaFisicaJuridicaUnicaESType
            Get
                Return Me.clienteField
            End Get
            Set
                Me.clienteField = value
                ' Raised after Cliente is replaced. Changes made inside the assigned Cliente
                ' object are not reported through this class.
                Me.RaisePropertyChanged("Cliente")
            End Set
        End Property
        
        ''' <summary>
        ''' Declared separately from the supplier key's event, so handlers must be attached to each
        ''' key class on its own.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Fires synchronously on the setter's thread, so handlers run before the setter
            ' returns.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es" & _ 
        "/aeat/ssii/fact/ws/SuministroInformacion.xsd")>  _
    Partial Public Class ClavePaginacionClienteTypeIDEmisorFactura
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Mirrors the supplier issuer's NombreRazon and NIF with the same Order. Each stays a
        ''' separate type because each is anonymous inside a different parent schema type.
        ''' </summary>
        Private nombreRazonField As String
        
        Private nIFField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property NombreRazon() As String
            Get
                Return Me.nombreRazonField
            End Get
            Set
                Me.nombreRazonField = value
                ' Fires even when the same name is assigned again, because the setter does not
                ' compare old and new values.
                Me.RaisePropertyChanged("NombreRazon")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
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
        ''' Covers only the two issuer properties, and the owning key raises nothing when they
        ''' change.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Notifications carry only the property name. Handlers read the new value back from
            ' the sender if they need it.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
