' Defines serializable data holders for a ledger consultation service: a query request that
' carries one filter object, and response records that each pair a business data block with a
' presentation block (DatosPresentacion2Type). The XmlType namespaces and the XmlElement Order
' values decide how XmlSerializer names these objects and in what sequence it writes and expects
' their child elements. Every property setter stores the value and then raises PropertyChanged, so
' a bound view sees changes made by code and by deserialization alike. DatosPagoCobroType holds
' both payment and collection data, and DatosPresentacion2Type is reused by all four response
' record classes.
Option Strict On
Option Explicit On


Namespace SuministroFactEmitidas
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/ap"& _ 
        "licaciones/es/aeat/ssii/fact/ws/ConsultaLR.xsd")>  _
    Partial Public Class ConsultaLRFactInformadasClienteType
        Inherits ConsultaInformacionCliente
        
        ''' <summary>
        ''' Backing field for the request filter; it stays Nothing until a caller or the
        ''' deserializer assigns it, and the class never creates a default instance.
        ''' </summary>
        Private filtroConsultaField As LRFiltroFactInformadasClienteType
        
        ''' <summary>
        ''' Order 0 makes the filter the first element this class itself writes; XmlSerializer
        ''' writes any elements from the ConsultaInformacionCliente base type ahead of it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property FiltroConsulta() As LRFiltroFactInformadasClienteType
            Get
                Return Me.filtroConsultaField
            End Get
            Set
                Me.filtroConsultaField = value
                ' This class declares no RaisePropertyChanged of its own, so the call resolves to
                ' the member inherited from ConsultaInformacionCliente. The field is assigned
                ' first so that handlers reading FiltroConsulta see the new value.
                Me.RaisePropertyChanged("FiltroConsulta")
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/ap"& _
        "licaciones/es/aeat/ssii/fact/ws/RespuestaConsultaLR.xsd")>  _
    Partial Public Class RegistroRespuestaConsultaPagosType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Payment block of the record; it is the same type that
        ''' RegistroRespuestaConsultaCobrosType uses for collections, so a change to
        ''' DatosPagoCobroType affects both record kinds.
        ''' </summary>
        Private datosPagoField As DatosPagoCobroType
        
        ''' <summary>
        ''' Presentation details for this payment record, held in the DatosPresentacion2Type block
        ''' shared by all four response records.
        ''' </summary>
        Private datosPresentacionField As DatosPresentacion2Type
        
        ''' <summary>
        ''' Order 0 and Order 1 fix DatosPago before DatosPresentacion in the XML; swapping the
        ''' values changes the element sequence the serializer writes and expects.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property DatosPago() As DatosPagoCobroType
            Get
                Return Me.datosPagoField
            End Get
            Set
                Me.datosPagoField = value
                ' The event is raised on every assignment, including one that stores the same
                ' value again, and also when XmlSerializer fills the property during reading.
                Me.RaisePropertyChanged("DatosPago")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property DatosPresentacion() As DatosPresentacion2Type
            Get
                Return Me.datosPresentacionField
            End Get
            Set
                Me.datosPresentacionField = value
                Me.RaisePropertyChanged("DatosPresentacion")
            End Set
        End Property
        
        ''' <summary>
        ''' VB backs this event with a hidden field named PropertyChangedEvent, which
        ''' RaisePropertyChanged reads directly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Shared notification helper: each setter passes the property name as a literal string, so
        ''' renaming a property also requires updating that string, or listeners will watch for the
        ''' old name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The delegate is copied into a local before the null test, so a handler removed on
            ' another thread between the test and the call cannot make the invocation run on
            ' Nothing.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' Handlers run synchronously on the setter's thread, and an exception thrown by
                ' one propagates out of the property assignment.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/ap"& _
        "licaciones/es/aeat/ssii/fact/ws/SuministroInformacion.xsd")>  _
    Partial Public Class DatosPagoCobroType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The date is kept as text, so the serializer writes it exactly as given and no date
        ''' format is enforced or converted here.
        ''' </summary>
        Private fechaField As String
        
        ''' <summary>
        ''' The amount is a string rather than a number, so its text is written unchanged: "1234.50"
        ''' keeps its trailing zero and its decimal separator, and formatting is the caller's job.
        ''' </summary>
        Private importeField As String
        
        Private medioField As MedioPagoType
        
        ''' <summary>
        ''' Free text naming the account or the means used, written as the fourth element after
        ''' Medio.
        ''' </summary>
        Private cuenta_O_MedioField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property Fecha() As String
            Get
                Return Me.fechaField
            End Get
            Set
                Me.fechaField = value
                Me.RaisePropertyChanged("Fecha")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property Importe() As String
            Get
                Return Me.importeField
            End Get
            Set
                Me.importeField = value
                Me.RaisePropertyChanged("Importe")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 2 places Medio between Importe and Cuenta_O_Medio. All four Order values in this
        ''' class must stay distinct, because XmlSerializer rejects duplicate orders.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property Medio() As MedioPagoType
            Get
                Return Me.medioField
            End Get
            Set
                Me.medioField = value
                Me.RaisePropertyChanged("Medio")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property Cuenta_O_Medio() As String
            Get
                Return Me.cuenta_O_MedioField
            End Get
            Set
                Me.cuenta_O_MedioField = value
                Me.RaisePropertyChanged("Cuenta_O_Medio")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Same local-copy pattern as the other classes; each class carries its own copy of
            ' this helper because they share no common base type.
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/ap"& _
        "licaciones/es/aeat/ssii/fact/ws/SuministroInformacion.xsd")>  _
    Partial Public Class DatosPresentacion2Type
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Identifier of the party that submitted the record, kept as plain text without
        ''' validation.
        ''' </summary>
        Private nIFPresentadorField As String
        
        ''' <summary>
        ''' Submission time as text; like the other timestamps here, it is neither parsed nor
        ''' normalised.
        ''' </summary>
        Private timestampPresentacionField As String
        
        ''' <summary>
        ''' Code returned for the submission, stored exactly as received.
        ''' </summary>
        Private cSVField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property NIFPresentador() As String
            Get
                Return Me.nIFPresentadorField
            End Get
            Set
                Me.nIFPresentadorField = value
                Me.RaisePropertyChanged("NIFPresentador")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1 places the timestamp between NIFPresentador and CSV in the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property TimestampPresentacion() As String
            Get
                Return Me.timestampPresentacionField
            End Get
            Set
                Me.timestampPresentacionField = value
                Me.RaisePropertyChanged("TimestampPresentacion")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property CSV() As String
            Get
                Return Me.cSVField
            End Get
            Set
                Me.cSVField = value
                Me.RaisePropertyChanged("CSV")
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/ap"& _
        "licaciones/es/aeat/ssii/fact/ws/RespuestaConsultaLR.xsd")>  _
    Partial Public Class RegistroRespuestaConsultaInmueblesAdicionalesType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Additional property data for this record. The field holds a single DatosInmuebleType
        ''' instance, so each record carries one property block, not a list.
        ''' </summary>
        Private datosInmueblesAdicionalesField As DatosInmuebleType
        
        ''' <summary>
        ''' Presentation block with the same type and role as in the payment and collection records.
        ''' </summary>
        Private datosPresentacionField As DatosPresentacion2Type
        
        ''' <summary>
        ''' Order 0 and Order 1 put the property data before the presentation data, matching the
        ''' layout of the other record classes.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property DatosInmueblesAdicionales() As DatosInmuebleType
            Get
                Return Me.datosInmueblesAdicionalesField
            End Get
            Set
                Me.datosInmueblesAdicionalesField = value
                Me.RaisePropertyChanged("DatosInmueblesAdicionales")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property DatosPresentacion() As DatosPresentacion2Type
            Get
                Return Me.datosPresentacionField
            End Get
            Set
                Me.datosPresentacionField = value
                Me.RaisePropertyChanged("DatosPresentacion")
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/ap"& _
        "licaciones/es/aeat/ssii/fact/ws/RespuestaConsultaLR.xsd")>  _
    Partial Public Class RegistroRespuestaConsultaCobrosType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Collection data uses DatosPagoCobroType, the same shape as the payment record's
        ''' DatosPago; only the element name DatosCobro tells them apart in the XML.
        ''' </summary>
        Private datosCobroField As DatosPagoCobroType
        
        Private datosPresentacionField As DatosPresentacion2Type
        
        ''' <summary>
        ''' The property name becomes the element name DatosCobro, because no ElementName is given
        ''' in the attribute.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property DatosCobro() As DatosPagoCobroType
            Get
                Return Me.datosCobroField
            End Get
            Set
                Me.datosCobroField = value
                Me.RaisePropertyChanged("DatosCobro")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property DatosPresentacion() As DatosPresentacion2Type
            Get
                Return Me.datosPresentacionField
            End Get
            Set
                Me.datosPresentacionField = value
                Me.RaisePropertyChanged("DatosPresentacion")
            End Set
        End Property
        
        ''' <summary>
        ''' Each response class declares its own event and helper, so subscribing to one object
        ''' never reports changes made to the nested objects it holds.
        ''' </summary>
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
     System.Xml.Serialization.XmlTypeAttribute(TypeName:="RespuestaOperacionesSegurosType", [Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicacione"& _
        "s/es/aeat/ssii/fact/ws/RespuestaConsultaLR.xsd")>  _
    Partial Public Class RespuestaOperacionesSegurosType1
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Counterparty of the operation; a Nothing value means the serializer omits the element
        ''' rather than writing an empty one.
        ''' </summary>
        Private contraparteField As PersonaFisicaJuridicaType
        
        Private claveOperacionField As ClaveOperacionType
        
        ''' <summary>
        ''' Total amount as text, written verbatim like the other amounts in this namespace.
        ''' </summary>
        Private importeTotalField As String
        
        ''' <summary>
        ''' Holds the EntidadSucedida element, written last at Order 3.
        ''' </summary>
        Private entidadSucedidaField As PersonaFisicaJuridicaUnicaESType
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property ImporteTotal() As String
            Get
                Return Me.importeTotalField
            End Get
            Set
                Me.importeTotalField = value
                Me.RaisePropertyChanged("ImporteTotal")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property EntidadSucedida() As PersonaFisicaJuridicaUnicaESType
            Get
                Return Me.entidadSucedidaField
            End Get
            Set
                Me.entidadSucedidaField = value
                Me.RaisePropertyChanged("EntidadSucedida")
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/ap"& _
        "licaciones/es/aeat/ssii/fact/ws/RespuestaConsultaLR.xsd")>  _
    Partial Public Class RegistroRespuestaConsultaOperacionesSegurosType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the insurance operation data through the renamed RespuestaOperacionesSegurosType1
        ''' class, so a reference to the schema type RespuestaOperacionesSegurosType must use that
        ''' .NET name.
        ''' </summary>
        Private datosOperacionesSegurosField As RespuestaOperacionesSegurosType1
        
        Private datosPresentacionField As DatosPresentacion2Type
        
        ''' <summary>
        ''' Status block for the insurance record; the payment, collection and property records have
        ''' no equivalent field.
        ''' </summary>
        Private estadoOperacionesSegurosField As EstadoFactura2Type
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property DatosOperacionesSeguros() As RespuestaOperacionesSegurosType1
            Get
                Return Me.datosOperacionesSegurosField
            End Get
            Set
                Me.datosOperacionesSegurosField = value
                Me.RaisePropertyChanged("DatosOperacionesSeguros")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property DatosPresentacion() As DatosPresentacion2Type
            Get
                Return Me.datosPresentacionField
            End Get
            Set
                Me.datosPresentacionField = value
                Me.RaisePropertyChanged("DatosPresentacion")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 2 makes the status the last element of the record, after the data and presentation
        ''' blocks.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property EstadoOperacionesSeguros() As EstadoFactura2Type
            Get
                Return Me.estadoOperacionesSegurosField
            End Get
            Set
                Me.estadoOperacionesSegurosField = value
                Me.RaisePropertyChanged("EstadoOperacionesSeguros")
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/ap"& _
        "licaciones/es/aeat/ssii/fact/ws/RespuestaConsultaLR.xsd")>  _
    Partial Public Class EstadoFactura2Type
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Time of the last change to the record, held as text without parsing.
        ''' </summary>
        Private timestampUltimaModificacionField As String
        
        ''' <summary>
        ''' Registration status, written at Order 1 between the timestamp and the error code.
        ''' </summary>
        Private estadoRegistroField As EstadoRegistroSIIType1
        
        ''' <summary>
        ''' Error code kept as a string, so it can carry any number of digits without an overflow
        ''' limit and is stored as received.
        ''' </summary>
        Private codigoErrorRegistroField As String
        
        Private descripcionErrorRegistroField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property TimestampUltimaModificacion() As String
            Get
                Return Me.timestampUltimaModificacionField
            End Get
            Set
                Me.timestampUltimaModificacionField = value
                Me.RaisePropertyChanged("TimestampUltimaModificacion")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property EstadoRegistro() As EstadoRegistroSIIType1
            Get
                Return Me.estadoRegistroField
            End Get
            Set
                Me.estadoRegistroField = value
                Me.RaisePropertyChanged("EstadoRegistro")
            End Set
        End Property
        
        ''' <summary>
        ''' DataType "integer" maps this string to the schema's integer type while the .NET property
        ''' stays a String, so no numeric conversion happens on either read or write.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2, DataType:="integer")>  _
        Public Property CodigoErrorRegistro() As String
            Get
                Return Me.codigoErrorRegistroField
            End Get
            Set
                Me.codigoErrorRegistroField = value
                Me.RaisePropertyChanged("CodigoErrorRegistro")
            End Set
        End Property
        
        ''' <summary>
        ''' Error text that accompanies CodigoErrorRegistro; the code does not tie the two together,
        ''' so either can be set without the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property DescripcionErrorRegistro() As String
            Get
                Return Me.descripcionErrorRegistroField
            End Get
            Set
                Me.descripcionErrorRegistroField = value
                Me.RaisePropertyChanged("DescripcionErrorRegistro")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same helper as in the other classes; listeners receive only the property name and must
        ''' read the new value back from the object.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
