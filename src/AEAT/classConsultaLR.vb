' Defines the XML-serializable filter objects for a ledger query. One filter names an issued
' invoice by the issuer's NIF, series number and issue date. The other names a received invoice by
' the issuer's name plus either a NIF or an IDOtroType, and can add a paging key. A caller builds
' the innermost issuer object first, then assigns it to the identifier, and the identifier to the
' filter, before serializing. Every setter stores the new value and then raises PropertyChanged
' with the property's name, so listeners hear of each assignment, even one that repeats the
' current value.
Namespace SuministroFactEmitidas
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/e" & _
    "s/aeat/ssii/fact/ws/ConsultaLR.xsd")> _
Partial Public Class LRFiltroInmueblesAdicionalesType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Holds the identifier of the issued invoice and stays Nothing until assigned. XmlSerializer
    ''' leaves out an element whose reference value is Nothing, so an unset identifier produces a
    ''' filter with no IDFactura child.
    ''' </summary>
    Private iDFacturaField As IDFacturaExpedidaBCType

    ''' <summary>
    ''' Once any member uses Order, XmlSerializer requires it on every serialized element member of
    ''' the class. Changing these numbers changes the element sequence in the output, which the
    ''' receiving schema checks.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
    Public Property IDFactura() As IDFacturaExpedidaBCType
        Get
            Return Me.iDFacturaField
        End Get
        Set(ByVal value As IDFacturaExpedidaBCType)
            Me.iDFacturaField = value
            ' The event is raised after the field is stored, so a handler that reads IDFactura
            ' inside the event already sees the new value.
            Me.RaisePropertyChanged("IDFactura")
        End Set
    End Property

    ''' <summary>
    ''' Satisfies INotifyPropertyChanged so UI bindings can follow edits made to the filter.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' In VB, RaiseEvent does nothing when no handler is attached, so setters can run safely
        ' before any binding exists.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class


<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/e" & _
    "s/aeat/ssii/fact/ws/SuministroInformacion.xsd")> _
Partial Public Class IDFacturaExpedidaBCType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' A nested issuer object holding only the NIF; it must be created and assigned separately
    ''' because it starts as Nothing.
    ''' </summary>
    Private iDEmisorFacturaField As IDFacturaExpedidaBCTypeIDEmisorFactura

    Private numSerieFacturaEmisorField As String

    ''' <summary>
    ''' The issue date is kept as plain text, not a Date. The serializer writes it exactly as given
    ''' and nothing here checks it, so the caller must supply whatever format the schema expects.
    ''' </summary>
    Private fechaExpedicionFacturaEmisorField As String

    <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
    Public Property IDEmisorFactura() As IDFacturaExpedidaBCTypeIDEmisorFactura
        Get
            Return Me.iDEmisorFacturaField
        End Get
        Set(ByVal value As IDFacturaExpedidaBCTypeIDEmisorFactura)
            Me.iDEmisorFacturaField = value
            Me.RaisePropertyChanged("IDEmisorFactura")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
    Public Property NumSerieFacturaEmisor() As String
        Get
            Return Me.numSerieFacturaEmisorField
        End Get
        Set(ByVal value As String)
            Me.numSerieFacturaEmisorField = value
            Me.RaisePropertyChanged("NumSerieFacturaEmisor")
        End Set
    End Property

    ''' <summary>
    ''' Order 2 places the date after the series number, which has Order 1, inside the IDFactura
    ''' element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)> _
    Public Property FechaExpedicionFacturaEmisor() As String
        Get
            Return Me.fechaExpedicionFacturaEmisorField
        End Get
        Set(ByVal value As String)
            Me.fechaExpedicionFacturaEmisorField = value
            Me.RaisePropertyChanged("FechaExpedicionFacturaEmisor")
        End Set
    End Property

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class


<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/e" & _
    "s/aeat/ssii/fact/ws/SuministroInformacion.xsd")> _
Partial Public Class IDFacturaExpedidaBCTypeIDEmisorFactura
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' AnonymousType means this class maps to the unnamed type nested inside the IDEmisorFactura
    ''' element, not to a named schema type.
    ''' </summary>
    Private nIFField As String

    <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
    Public Property NIF() As String
        Get
            Return Me.nIFField
        End Get
        Set(ByVal value As String)
            Me.nIFField = value
            Me.RaisePropertyChanged("NIF")
        End Set
    End Property

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class


<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/e" & _
    "s/aeat/ssii/fact/ws/ConsultaLR.xsd")> _
Partial Public Class LRFiltroPagosType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Unlike the issued-invoice filter, this identifier carries the issuer's name and a choice
    ''' between NIF and IDOtro.
    ''' </summary>
    Private iDFacturaField As IDFacturaRecibidaNombreBCType

    ''' <summary>
    ''' Being a Double, the paging key defaults to 0, so 0 cannot be told apart from "not set"
    ''' without the Specified flag below.
    ''' </summary>
    Private clavePaginacionField As Double

    ''' <summary>
    ''' Backs ClavePaginacionSpecified; XmlSerializer links it to ClavePaginacion through the
    ''' "Specified" naming convention.
    ''' </summary>
    Private clavePaginacionFieldSpecified As Boolean

    <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
    Public Property IDFactura() As IDFacturaRecibidaNombreBCType
        Get
            Return Me.iDFacturaField
        End Get
        Set(ByVal value As IDFacturaRecibidaNombreBCType)
            Me.iDFacturaField = value
            Me.RaisePropertyChanged("IDFactura")
        End Set
    End Property

    ''' <summary>
    ''' XmlSerializer writes this element only while ClavePaginacionSpecified is True. For example,
    ''' after ClavePaginacion = 25 with the flag still False, the output has no ClavePaginacion
    ''' element at all. When reading, the serializer sets the flag to True if the element is
    ''' present.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
    Public Property ClavePaginacion() As Double
        Get
            Return Me.clavePaginacionField
        End Get
        Set(ByVal value As Double)
            Me.clavePaginacionField = value
            Me.RaisePropertyChanged("ClavePaginacion")
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore keeps the flag out of the XML itself. Setting ClavePaginacion does not set the
    ''' flag, so a caller who wants paging must assign both properties.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property ClavePaginacionSpecified() As Boolean
        Get
            Return Me.clavePaginacionFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.clavePaginacionFieldSpecified = value
            ' The flag raises its own notification, separate from the value's, so a binding on the
            ' key alone does not hear when the key is switched on or off.
            Me.RaisePropertyChanged("ClavePaginacionSpecified")
        End Set
    End Property

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class


<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/e" & _
    "s/aeat/ssii/fact/ws/SuministroInformacion.xsd")> _
Partial Public Class IDFacturaRecibidaNombreBCType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    Private iDEmisorFacturaField As IDFacturaRecibidaNombreBCTypeIDEmisorFactura

    Private numSerieFacturaEmisorField As String

    Private fechaExpedicionFacturaEmisorField As String

    <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
    Public Property IDEmisorFactura() As IDFacturaRecibidaNombreBCTypeIDEmisorFactura
        Get
            Return Me.iDEmisorFacturaField
        End Get
        Set(ByVal value As IDFacturaRecibidaNombreBCTypeIDEmisorFactura)
            Me.iDEmisorFacturaField = value
            Me.RaisePropertyChanged("IDEmisorFactura")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
    Public Property NumSerieFacturaEmisor() As String
        Get
            Return Me.numSerieFacturaEmisorField
        End Get
        Set(ByVal value As String)
            Me.numSerieFacturaEmisorField = value
            Me.RaisePropertyChanged("NumSerieFacturaEmisor")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=2)> _
    Public Property FechaExpedicionFacturaEmisor() As String
        Get
            Return Me.fechaExpedicionFacturaEmisorField
        End Get
        Set(ByVal value As String)
            Me.fechaExpedicionFacturaEmisorField = value
            Me.RaisePropertyChanged("FechaExpedicionFacturaEmisor")
        End Set
    End Property

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class


<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/e" & _
    "s/aeat/ssii/fact/ws/SuministroInformacion.xsd")> _
Partial Public Class IDFacturaRecibidaNombreBCTypeIDEmisorFactura
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' NombreRazon has Order 0, so the name is written before the NIF or IDOtro choice element.
    ''' </summary>
    Private nombreRazonField As String

    ''' <summary>
    ''' Holds either a String or an IDOtroType, never both; the stored type decides which element is
    ''' written.
    ''' </summary>
    Private itemField As Object

    <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
    Public Property NombreRazon() As String
        Get
            Return Me.nombreRazonField
        End Get
        Set(ByVal value As String)
            Me.nombreRazonField = value
            Me.RaisePropertyChanged("NombreRazon")
        End Set
    End Property

    ''' <summary>
    ''' Both attributes share Order 1, which forms an XML choice. On writing, XmlSerializer chooses
    ''' the element name from the runtime type: a String becomes NIF, an IDOtroType becomes IDOtro,
    ''' and a value of any other type makes serialization fail. On reading, the element name decides
    ''' which type is stored, so consumers should check Item with TypeOf before casting.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("IDOtro", GetType(IDOtroType), Order:=1), _
     System.Xml.Serialization.XmlElementAttribute("NIF", GetType(String), Order:=1)> _
    Public Property Item() As Object
        Get
            Return Me.itemField
        End Get
        Set(ByVal value As Object)
            Me.itemField = value
            ' The notification carries the name "Item" whether the stored value is a NIF string or
            ' an IDOtroType.
            Me.RaisePropertyChanged("Item")
        End Set
    End Property

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class


End Namespace
