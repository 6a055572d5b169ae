' Defines classes that XmlSerializer maps to and from XML in three schema namespaces, so an object
' graph can be written out as XML and parsed XML can be read back into objects.
' SuministroLRFacturasEmitidas holds an array of LRfacturasEmitidasType records, and each record
' pairs an IDFacturaExpedidaType with a FacturaExpedidaType.
' RegistroRespuestaConsultaFactInformadasClienteType nests IDFacturaImputacionType,
' PersonaFisicaJuridicaUnicaESType and EstadoFacturaImputacionType, and
' PersonaFisicaJuridicaUnicaESType is reused by the aggregated record. Every setter stores its
' value and then raises a change notification named after its own property. Element order on the
' wire comes from the Order values, not from the order in which properties are assigned. Option
' Strict Off lets the file rely on implicit narrowing conversions and late binding.
Option Strict Off
Option Explicit On

Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml
Imports System.Xml.Serialization

Namespace SuministroFactEmitidas

''' <summary>
''' AnonymousType:=true maps this class to a type the schema declares inline inside its element. The
''' class name therefore never appears in the XML. Elements are written in the SuministroLR schema
''' namespace. DebuggerStepThrough makes the debugger step over these members, and
''' DesignerCategory("code") opens the file in code view rather than a designer.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaci"& _ 
    "ones/es/aeat/ssii/fact/ws/SuministroLR.xsd")>  _
Public Class SuministroLRFacturasEmitidas
    Inherits SuministroInformacion
    
    ''' <summary>
    ''' Holds Nothing until it is assigned. A Nothing array and an empty array both serialize as
    ''' zero record elements.
    ''' </summary>
    Private registroLRFacturasEmitidasField() As LRfacturasEmitidasType
    
    ''' <summary>
    ''' XmlElementAttribute on an array writes each item as a repeated sibling element named
    ''' RegistroLRFacturasEmitidas, with no wrapping list element. For example, an array of three
    ''' records produces three consecutive elements, placed after any elements the base class
    ''' contributes.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("RegistroLRFacturasEmitidas", Order:=0)>  _
    Public Property RegistroLRFacturasEmitidas() As LRfacturasEmitidasType()
        Get
            ' Returns the stored array itself, not a copy. Replacing an item inside it changes
            ' what is serialized but raises no change notification. Only assigning a whole new
            ' array through the setter notifies.
            Return Me.registroLRFacturasEmitidasField
        End Get
        Set
            Me.registroLRFacturasEmitidasField = value
            ' Raised after the field is updated, so a handler that reads the property sees the new
            ' array. The literal must match the property name, so renaming the property means
            ' editing this string too.
            Me.RaisePropertyChanged("RegistroLRFacturasEmitidas")
        End Set
    End Property
End Class

''' <summary>
''' A named schema type in the SuministroLR namespace. XmlSerializer writes members inherited from
''' RegistroSii before the two elements declared here.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/"& _ 
    "es/aeat/ssii/fact/ws/SuministroLR.xsd")>  _
Public Class LRfacturasEmitidasType
    Inherits RegistroSii
    
    Private iDFacturaField As IDFacturaExpedidaType
    
    Private facturaExpedidaField As FacturaExpedidaType
    
    ''' <summary>
    ''' Once any member of a class carries an Order value, XmlSerializer requires every serialized
    ''' member of that class to carry one; otherwise building the serializer fails. Order 0 puts
    ''' IDFactura before FacturaExpedida (Order 1) no matter which is assigned first.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property IDFactura() As IDFacturaExpedidaType
        Get
            Return Me.iDFacturaField
        End Get
        Set
            ' When this is Nothing, the IDFactura element is left out of the output entirely
            ' rather than written as empty.
            Me.iDFacturaField = value
            Me.RaisePropertyChanged("IDFactura")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property FacturaExpedida() As FacturaExpedidaType
        Get
            Return Me.facturaExpedidaField
        End Get
        Set
            Me.facturaExpedidaField = value
            Me.RaisePropertyChanged("FacturaExpedida")
        End Set
    End Property
End Class

''' <summary>
''' The identifier block used inside each LRfacturasEmitidasType record. It is a named type in the
''' SuministroInformacion namespace. It implements INotifyPropertyChanged itself instead of
''' inheriting it, so its notifications are separate from those of the record that holds it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/"& _ 
    "es/aeat/ssii/fact/ws/SuministroInformacion.xsd")>  _
Public Class IDFacturaExpedidaType
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Its class declares only NIF. IDFacturaImputacionTypeIDEmisorFactura also has NombreRazon, so
    ''' the two emitter classes are not interchangeable even though the enclosing identifier types
    ''' have the same four properties.
    ''' </summary>
    Private iDEmisorFacturaField As IDFacturaExpedidaTypeIDEmisorFactura
    
    Private numSerieFacturaEmisorField As String
    
    ''' <summary>
    ''' Nothing, which is the default, omits this element. Only assigning a string makes it appear,
    ''' between NumSerieFacturaEmisor and FechaExpedicionFacturaEmisor.
    ''' </summary>
    Private numSerieFacturaEmisorResumenFinField As String
    
    ''' <summary>
    ''' The date is kept as text. It is written exactly as assigned and read back exactly as
    ''' received, with no parsing or format check, so the caller must supply and interpret the
    ''' format the schema expects.
    ''' </summary>
    Private fechaExpedicionFacturaEmisorField As String
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property IDEmisorFactura() As IDFacturaExpedidaTypeIDEmisorFactura
        Get
            Return Me.iDEmisorFacturaField
        End Get
        Set
            Me.iDEmisorFacturaField = value
            Me.RaisePropertyChanged("IDEmisorFactura")
        End Set
    End Property
    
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
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property NumSerieFacturaEmisorResumenFin() As String
        Get
            Return Me.numSerieFacturaEmisorResumenFinField
        End Get
        Set
            Me.numSerieFacturaEmisorResumenFinField = value
            Me.RaisePropertyChanged("NumSerieFacturaEmisorResumenFin")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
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
    ''' A handler receives the instance as sender and the changed property's name in the event
    ''' arguments.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected so that derived classes can raise notifications for their own properties through
    ''' the same event.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' In Visual Basic, RaiseEvent with no subscribers does nothing, so no null check is
        ' needed. It fires on every assignment, including one that stores the same value again.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' An inline type in the SuministroInformacion namespace whose only element is NIF. It is used
''' solely as the type of IDFacturaExpedidaType.IDEmisorFactura.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaci"& _ 
    "ones/es/aeat/ssii/fact/ws/SuministroInformacion.xsd")>  _
Public Class IDFacturaExpedidaTypeIDEmisorFactura
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private nIFField As String
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property NIF() As String
        Get
            Return Me.nIFField
        End Get
        Set
            ' An assignment of Nothing still raises NIF, but the element is then omitted from the
            ' output.
            Me.nIFField = value
            Me.RaisePropertyChanged("NIF")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' A response-side record in the RespuestaConsultaLR namespace. It pairs one
''' PersonaFisicaJuridicaUnicaESType with a count kept as text.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/"& _ 
    "es/aeat/ssii/fact/ws/RespuestaConsultaLR.xsd")>  _
Public Class RegistroRespuestaConsultaFactInformadasAgrupadasClienteType
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private clienteField As PersonaFisicaJuridicaUnicaESType
    
    ''' <summary>
    ''' Kept as a string, so a value such as "12" arrives as text. The caller must convert it to a
    ''' number, and a non-numeric value passes through unchecked.
    ''' </summary>
    Private numeroFacturasField As String
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property Cliente() As PersonaFisicaJuridicaUnicaESType
        Get
            Return Me.clienteField
        End Get
        Set
            Me.clienteField = value
            Me.RaisePropertyChanged("Cliente")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property NumeroFacturas() As String
        Get
            Return Me.numeroFacturasField
        End Get
        Set
            Me.numeroFacturasField = value
            Me.RaisePropertyChanged("NumeroFacturas")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' A named type shared by the aggregated record and by
''' RegistroRespuestaConsultaFactInformadasClienteType. A change to this class affects both records.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/"& _ 
    "es/aeat/ssii/fact/ws/SuministroInformacion.xsd")>  _
Public Class PersonaFisicaJuridicaUnicaESType
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private nombreRazonField As String
    
    Private nIFField As String
    
    ''' <summary>
    ''' Order 0 and Order 1 put NombreRazon before NIF in both directions. On reading, elements that
    ''' arrive out of this order may fail to bind.
    ''' </summary>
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
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Pairs an optional EstadoCuadre value with a timestamp string. The EstadoCuadreSpecified flag
''' alone decides whether EstadoCuadre is written.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/"& _ 
    "es/aeat/ssii/fact/ws/RespuestaConsultaLR.xsd")>  _
Public Class EstadoFacturaImputacionType
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private estadoCuadreField As EstadoCuadreType
    
    ''' <summary>
    ''' False by default, so EstadoCuadre stays out of the output until this is set to True.
    ''' </summary>
    Private estadoCuadreFieldSpecified As Boolean
    
    Private timestampEstadoCuadreField As String
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property EstadoCuadre() As EstadoCuadreType
        Get
            Return Me.estadoCuadreField
        End Get
        Set
            Me.estadoCuadreField = value
            Me.RaisePropertyChanged("EstadoCuadre")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer recognizes the "Specified"
    ''' suffix and pairs it with EstadoCuadre. For example, if EstadoCuadre is assigned while the
    ''' flag stays False, only TimestampEstadoCuadre is written. When reading, the flag becomes True
    ''' only if the EstadoCuadre element was present.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property EstadoCuadreSpecified() As Boolean
        Get
            Return Me.estadoCuadreFieldSpecified
        End Get
        Set
            ' Setting EstadoCuadre does not set this flag, so callers that want the value sent
            ' must set both properties.
            Me.estadoCuadreFieldSpecified = value
            Me.RaisePropertyChanged("EstadoCuadreSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property TimestampEstadoCuadre() As String
        Get
            Return Me.timestampEstadoCuadreField
        End Get
        Set
            ' Kept as text, like the other dates in this file, and passed through without parsing.
            Me.timestampEstadoCuadreField = value
            Me.RaisePropertyChanged("TimestampEstadoCuadre")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Has the same four ordered elements as IDFacturaExpedidaType but its own emitter class, and it is
''' used by the response record. An instance of one type cannot be assigned where the other is
''' expected.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/"& _ 
    "es/aeat/ssii/fact/ws/SuministroInformacion.xsd")>  _
Public Class IDFacturaImputacionType
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Its class carries NombreRazon and then NIF. An assignment replaces the whole nested object
    ''' and notifies only IDEmisorFactura, not the nested properties.
    ''' </summary>
    Private iDEmisorFacturaField As IDFacturaImputacionTypeIDEmisorFactura
    
    Private numSerieFacturaEmisorField As String
    
    Private numSerieFacturaEmisorResumenFinField As String
    
    Private fechaExpedicionFacturaEmisorField As String
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property IDEmisorFactura() As IDFacturaImputacionTypeIDEmisorFactura
        Get
            Return Me.iDEmisorFacturaField
        End Get
        Set
            Me.iDEmisorFacturaField = value
            Me.RaisePropertyChanged("IDEmisorFactura")
        End Set
    End Property
    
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
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property NumSerieFacturaEmisorResumenFin() As String
        Get
            Return Me.numSerieFacturaEmisorResumenFinField
        End Get
        Set
            Me.numSerieFacturaEmisorResumenFinField = value
            Me.RaisePropertyChanged("NumSerieFacturaEmisorResumenFin")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property FechaExpedicionFacturaEmisor() As String
        Get
            Return Me.fechaExpedicionFacturaEmisorField
        End Get
        Set
            Me.fechaExpedicionFacturaEmisorField = value
            Me.RaisePropertyChanged("FechaExpedicionFacturaEmisor")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' An inline type in the SuministroInformacion namespace whose elements are NombreRazon (Order 0)
''' and NIF (Order 1).
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaci"& _ 
    "ones/es/aeat/ssii/fact/ws/SuministroInformacion.xsd")>  _
Public Class IDFacturaImputacionTypeIDEmisorFactura
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private nombreRazonField As String
    
    Private nIFField As String
    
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
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' One response record whose five elements are written and read in Order 0 to 4: IDFactura,
''' PeriodoLiquidacion, DatosFacturaInformadaCliente, Cliente and EstadoFactura. Any of them left as
''' Nothing is simply omitted.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/"& _ 
    "es/aeat/ssii/fact/ws/RespuestaConsultaLR.xsd")>  _
Public Class RegistroRespuestaConsultaFactInformadasClienteType
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private iDFacturaField As IDFacturaImputacionType
    
    Private periodoLiquidacionField As RegistroRespuestaConsultaFactInformadasClienteTypePeriodoLiquidacion
    
    Private datosFacturaInformadaClienteField As FacturaRespuestaInformadaClienteType
    
    ''' <summary>
    ''' Uses the same PersonaFisicaJuridicaUnicaESType as the aggregated record, so both records
    ''' carry a NombreRazon and NIF pair in the same shape.
    ''' </summary>
    Private clienteField As PersonaFisicaJuridicaUnicaESType
    
    ''' <summary>
    ''' Nesting EstadoFacturaImputacionType means the EstadoCuadreSpecified rule applies inside this
    ''' record. A record read back with no EstadoCuadre element leaves that flag False.
    ''' </summary>
    Private estadoFacturaField As EstadoFacturaImputacionType
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property IDFactura() As IDFacturaImputacionType
        Get
            Return Me.iDFacturaField
        End Get
        Set
            Me.iDFacturaField = value
            Me.RaisePropertyChanged("IDFactura")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property PeriodoLiquidacion() As RegistroRespuestaConsultaFactInformadasClienteTypePeriodoLiquidacion
        Get
            Return Me.periodoLiquidacionField
        End Get
        Set
            Me.periodoLiquidacionField = value
            Me.RaisePropertyChanged("PeriodoLiquidacion")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property DatosFacturaInformadaCliente() As FacturaRespuestaInformadaClienteType
        Get
            Return Me.datosFacturaInformadaClienteField
        End Get
        Set
            Me.datosFacturaInformadaClienteField = value
            Me.RaisePropertyChanged("DatosFacturaInformadaCliente")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property Cliente() As PersonaFisicaJuridicaUnicaESType
        Get
            Return Me.clienteField
        End Get
        Set
            Me.clienteField = value
            Me.RaisePropertyChanged("Cliente")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property EstadoFactura() As EstadoFacturaImputacionType
        Get
            Return Me.estadoFacturaField
        End Get
        Set
            Me.estadoFacturaField = value
            Me.RaisePropertyChanged("EstadoFactura")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Each record raises its own event. Handlers attached here hear only top-level reassignments,
    ''' not changes inside the nested objects, which raise their own events.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

End Namespace
