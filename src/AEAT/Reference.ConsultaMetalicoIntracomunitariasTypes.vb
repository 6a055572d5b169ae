' Defines XML-serializable data classes for records returned when querying the tax agency's
' ledgers for travel-agency entries, cash collections and intra-community operation details, along
' with the invoice identifier and operation detail those records carry. XmlSerializer fills these
' objects from response XML and walks them again when writing, using each property's element Order
' to fix the sequence of child elements. RespuestaCobrosMetalicoType is the data part of both the
' travel-agency record and the cash-collection record. All three record types share the same
' presentation-data and status types. Every property setter stores its value and then raises
' PropertyChanged, so bound views see each change.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace SuministroFactEmitidas
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/w"& _ 
        "s/RespuestaConsultaLR.xsd")>  _
    Partial Public Class RegistroRespuestaConsultaAgenciasViajesType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Counterparty, total and successor-entity data for a travel-agency record. It uses the
        ''' same type as DatosCobroMetalico, so a change to RespuestaCobrosMetalicoType changes both
        ''' records.
        ''' </summary>
        Private datosAgenciasViajesField As RespuestaCobrosMetalicoType
        
        ''' <summary>
        ''' Presentation data, typed the same as in the cash-collection and intra-community records.
        ''' It stays Nothing until it is assigned or read from XML, and XmlSerializer leaves out a
        ''' Nothing reference when writing.
        ''' </summary>
        Private datosPresentacionField As DatosPresentacion2Type
        
        ''' <summary>
        ''' Status of the travel-agency record. The XmlElement Order places it third, after
        ''' DatosAgenciasViajes (0) and DatosPresentacion (1), so serialized output always follows
        ''' that sequence whatever order the setters were called in.
        ''' </summary>
        Private estadoAgenciasViajesField As EstadoFactura2Type
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property DatosAgenciasViajes() As RespuestaCobrosMetalicoType
            Get
                Return Me.datosAgenciasViajesField
            End Get
            Set
                Me.datosAgenciasViajesField = value
                ' The string must match the property name exactly, because listeners such as data
                ' bindings compare it to find which property changed. Renaming the property
                ' without renaming this text leaves those listeners silently out of date.
                Me.RaisePropertyChanged("DatosAgenciasViajes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property DatosPresentacion() As DatosPresentacion2Type
            Get
                Return Me.datosPresentacionField
            End Get
            Set
                Me.datosPresentacionField = value
                ' Raised after the field is written, so a handler that reads DatosPresentacion
                ' inside the event already sees the new value.
                Me.RaisePropertyChanged("DatosPresentacion")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property EstadoAgenciasViajes() As EstadoFactura2Type
            Get
                Return Me.estadoAgenciasViajesField
            End Get
            Set
                Me.estadoAgenciasViajesField = value
                Me.RaisePropertyChanged("EstadoAgenciasViajes")
            End Set
        End Property
        
        ''' <summary>
        ''' Declared with Implements so code holding only an INotifyPropertyChanged reference can
        ''' subscribe. Every setter in this class routes through RaisePropertyChanged to fire it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The setters never compare old and new values, so this fires on every assignment,
        ''' including one that stores the same object again. XmlSerializer also goes through these
        ''' setters while reading, so listeners attached before deserialization hear each element as
        ''' it is filled.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Passes Me as the sender. A Visual Basic RaiseEvent does nothing when no handler is
            ' attached, so no null check on the event is needed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/w"& _ 
        "s/RespuestaConsultaLR.xsd")>  _
    Partial Public Class RespuestaCobrosMetalicoType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Counterparty of the cash or travel-agency operation. It is written first (Order 0) and
        ''' left out of the XML when Nothing.
        ''' </summary>
        Private contraparteField As PersonaFisicaJuridicaType
        
        ''' <summary>
        ''' The total amount is kept as text, so XmlSerializer copies the element content without
        ''' numeric parsing or rounding. For example, "1234.50" comes back exactly as written, and
        ''' any conversion to a number, with its culture and decimal separator, is left to the
        ''' caller.
        ''' </summary>
        Private importeTotalField As String
        
        ''' <summary>
        ''' Optional successor entity, written last (Order 2). When it is Nothing no element
        ''' appears, and reading a response that lacks the element leaves it Nothing.
        ''' </summary>
        Private entidadSucedidaField As PersonaFisicaJuridicaUnicaESType
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property ImporteTotal() As String
            Get
                Return Me.importeTotalField
            End Get
            Set
                Me.importeTotalField = value
                Me.RaisePropertyChanged("ImporteTotal")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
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
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/w"& _ 
        "s/RespuestaConsultaLR.xsd")>  _
    Partial Public Class RegistroRespuestaConsultaCobrosMetalicoType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Data of a cash-collection record, using the same RespuestaCobrosMetalicoType as
        ''' DatosAgenciasViajes. Code that handles both record kinds can therefore read Contraparte
        ''' and ImporteTotal the same way.
        ''' </summary>
        Private datosCobroMetalicoField As RespuestaCobrosMetalicoType
        
        Private datosPresentacionField As DatosPresentacion2Type
        
        ''' <summary>
        ''' Status of the cash-collection record, the same status type the travel-agency and
        ''' intra-community records use.
        ''' </summary>
        Private estadoCobroMetalicoField As EstadoFactura2Type
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property DatosCobroMetalico() As RespuestaCobrosMetalicoType
            Get
                Return Me.datosCobroMetalicoField
            End Get
            Set
                Me.datosCobroMetalicoField = value
                ' Raised only after the new object is stored. Replacing the whole
                ' RespuestaCobrosMetalicoType fires this event once, while later edits inside that
                ' object fire that object's own PropertyChanged, not this one.
                Me.RaisePropertyChanged("DatosCobroMetalico")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property EstadoCobroMetalico() As EstadoFactura2Type
            Get
                Return Me.estadoCobroMetalicoField
            End Get
            Set
                Me.estadoCobroMetalicoField = value
                Me.RaisePropertyChanged("EstadoCobroMetalico")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Same notification pattern as the other classes. Each class declares its own event,
            ' so subscribing to a record does not report changes made inside its nested objects.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/w"& _ 
        "s/RespuestaConsultaLR.xsd")>  _
    Partial Public Class RespuestaDetOperIntracomunitariaType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Counterparty of the intra-community operation, the same type used in
        ''' RespuestaCobrosMetalicoType.
        ''' </summary>
        Private contraparteField As PersonaFisicaJuridicaType
        
        ''' <summary>
        ''' Nested operation detail. Its type is declared with the supply-information schema
        ''' namespace rather than the response namespace used here, so the child elements inside
        ''' this object are qualified with that other namespace when written and must carry it to be
        ''' read back.
        ''' </summary>
        Private detOperIntracomunitariasField As OperacionIntracomunitariaType
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property DetOperIntracomunitarias() As OperacionIntracomunitariaType
            Get
                Return Me.detOperIntracomunitariasField
            End Get
            Set
                Me.detOperIntracomunitariasField = value
                Me.RaisePropertyChanged("DetOperIntracomunitarias")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Each instance raises only its own property names. A parent record holding this
            ' object gets no event when Contraparte or DetOperIntracomunitarias changes.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/w"& _ 
        "s/SuministroInformacion.xsd")>  _
    Partial Public Class OperacionIntracomunitariaType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Operation type, written as the first child element (Order 0) of the detail.
        ''' </summary>
        Private tipoOperacionField As OperacionIntracomunitariaTypeTipoOperacion
        
        Private claveDeclaradoField As OperacionIntracomunitariaTypeClaveDeclarado
        
        Private estadoMiembroField As CountryMiembroType
        
        ''' <summary>
        ''' PlazoOperacion, DescripcionBienes, DireccionOperador, FacturasODocumentacion, RefExterna
        ''' and NumRegistroAcuerdoFacturacion are plain strings. Nothing here checks their length or
        ''' format: any assigned text is written as is, and a Nothing string is left out.
        ''' </summary>
        Private plazoOperacionField As String
        
        Private descripcionBienesField As String
        
        Private direccionOperadorField As String
        
        Private facturasODocumentacionField As String
        
        Private refExternaField As String
        
        Private numRegistroAcuerdoFacturacionField As String
        
        Private entidadSucedidaField As PersonaFisicaJuridicaUnicaESType
        
        ''' <summary>
        ''' Optional element paired with the Specified flag below. The serializer does not decide
        ''' from this field's own value whether to write it.
        ''' </summary>
        Private regPrevioGGEEoREDEMEoCompetenciaField As RegPrevioGGEEoREDEMEoCompetenciaType
        
        ''' <summary>
        ''' Companion flag read by XmlSerializer under the Specified naming rule. When it is False,
        ''' the RegPrevioGGEEoREDEMEoCompetencia element is not written even if the field holds a
        ''' value. When an incoming document contains that element, the serializer sets this flag to
        ''' True.
        ''' </summary>
        Private regPrevioGGEEoREDEMEoCompetenciaFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property TipoOperacion() As OperacionIntracomunitariaTypeTipoOperacion
            Get
                Return Me.tipoOperacionField
            End Get
            Set
                Me.tipoOperacionField = value
                Me.RaisePropertyChanged("TipoOperacion")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property ClaveDeclarado() As OperacionIntracomunitariaTypeClaveDeclarado
            Get
                Return Me.claveDeclaradoField
            End Get
            Set
                Me.claveDeclaradoField = value
                Me.RaisePropertyChanged("ClaveDeclarado")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property EstadoMiembro() As CountryMiembroType
            Get
                Return Me.estadoMiembroField
            End Get
            Set
                Me.estadoMiembroField = value
                Me.RaisePropertyChanged("EstadoMiembro")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property PlazoOperacion() As String
            Get
                Return Me.plazoOperacionField
            End Get
            Set
                Me.plazoOperacionField = value
                Me.RaisePropertyChanged("PlazoOperacion")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property DescripcionBienes() As String
            Get
                Return Me.descripcionBienesField
            End Get
            Set
                Me.descripcionBienesField = value
                Me.RaisePropertyChanged("DescripcionBienes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property DireccionOperador() As String
            Get
                Return Me.direccionOperadorField
            End Get
            Set
                Me.direccionOperadorField = value
                Me.RaisePropertyChanged("DireccionOperador")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property FacturasODocumentacion() As String
            Get
                Return Me.facturasODocumentacionField
            End Get
            Set
                Me.facturasODocumentacionField = value
                Me.RaisePropertyChanged("FacturasODocumentacion")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property RefExterna() As String
            Get
                Return Me.refExternaField
            End Get
            Set
                Me.refExternaField = value
                Me.RaisePropertyChanged("RefExterna")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
        Public Property NumRegistroAcuerdoFacturacion() As String
            Get
                Return Me.numRegistroAcuerdoFacturacionField
            End Get
            Set
                Me.numRegistroAcuerdoFacturacionField = value
                Me.RaisePropertyChanged("NumRegistroAcuerdoFacturacion")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
        Public Property EntidadSucedida() As PersonaFisicaJuridicaUnicaESType
            Get
                Return Me.entidadSucedidaField
            End Get
            Set
                Me.entidadSucedidaField = value
                Me.RaisePropertyChanged("EntidadSucedida")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
        Public Property RegPrevioGGEEoREDEMEoCompetencia() As RegPrevioGGEEoREDEMEoCompetenciaType
            Get
                Return Me.regPrevioGGEEoREDEMEoCompetenciaField
            End Get
            Set
                ' Assigning the value does not touch the Specified flag. A caller who sets only
                ' this property gets XML with no RegPrevioGGEEoREDEMEoCompetencia element, so both
                ' properties must be set, in either order.
                Me.regPrevioGGEEoREDEMEoCompetenciaField = value
                Me.RaisePropertyChanged("RegPrevioGGEEoREDEMEoCompetencia")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RegPrevioGGEEoREDEMEoCompetenciaSpecified() As Boolean
            Get
                Return Me.regPrevioGGEEoREDEMEoCompetenciaFieldSpecified
            End Get
            Set
                ' XmlIgnore keeps the flag itself out of the XML. It notifies under its own name,
                ' separate from the value property, so a listener watching both hears two events
                ' when a caller sets the value and the flag.
                Me.regPrevioGGEEoREDEMEoCompetenciaFieldSpecified = value
                Me.RaisePropertyChanged("RegPrevioGGEEoREDEMEoCompetenciaSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Same notification helper as in the other classes, used by all twelve setters of this
            ' operation detail, including the Specified flag.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/w"& _ 
        "s/RespuestaConsultaLR.xsd")>  _
    Partial Public Class RegistroRespuestaConsultaDetOperIntracomunitariasType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Invoice identifier, written first (Order 0). It uses the intra-community identifier
        ''' type, whose elements are qualified with the supply-information namespace.
        ''' </summary>
        Private iDFacturaField As IDFacturaComunitariaType
        
        ''' <summary>
        ''' Counterparty and operation detail of the record, in the response namespace.
        ''' </summary>
        Private datosDetOperIntracomunitariasField As RespuestaDetOperIntracomunitariaType
        
        ''' <summary>
        ''' Presentation data, the same type the travel-agency and cash-collection records use.
        ''' </summary>
        Private datosPresentacionField As DatosPresentacion2Type
        
        ''' <summary>
        ''' Status of the invoice, written last (Order 3). The full element sequence is IDFactura,
        ''' DatosDetOperIntracomunitarias, DatosPresentacion, EstadoFactura, and any of them that is
        ''' Nothing is skipped without changing the order of the rest.
        ''' </summary>
        Private estadoFacturaField As EstadoFactura2Type
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property IDFactura() As IDFacturaComunitariaType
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
        Public Property DatosDetOperIntracomunitarias() As RespuestaDetOperIntracomunitariaType
            Get
                Return Me.datosDetOperIntracomunitariasField
            End Get
            Set
                Me.datosDetOperIntracomunitariasField = value
                Me.RaisePropertyChanged("DatosDetOperIntracomunitarias")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property DatosPresentacion() As DatosPresentacion2Type
            Get
                Return Me.datosPresentacionField
            End Get
            Set
                Me.datosPresentacionField = value
                Me.RaisePropertyChanged("DatosPresentacion")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property EstadoFactura() As EstadoFactura2Type
            Get
                Return Me.estadoFacturaField
            End Get
            Set
                Me.estadoFacturaField = value
                Me.RaisePropertyChanged("EstadoFactura")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/w"& _ 
        "s/SuministroInformacion.xsd")>  _
    Partial Public Class IDFacturaComunitariaType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Issuer identifier, using a type specific to this invoice ID, written first (Order 0).
        ''' </summary>
        Private iDEmisorFacturaField As IDFacturaComunitariaTypeIDEmisorFactura
        
        ''' <summary>
        ''' Invoice series and number, kept as text so leading zeros and letters survive a round
        ''' trip unchanged.
        ''' </summary>
        Private numSerieFacturaEmisorField As String
        
        ''' <summary>
        ''' The issue date is a string, so the serializer neither parses nor reformats it. Any date
        ''' format must be produced by whoever sets this property, and reading a response returns
        ''' the text exactly as sent.
        ''' </summary>
        Private fechaExpedicionFacturaEmisorField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property IDEmisorFactura() As IDFacturaComunitariaTypeIDEmisorFactura
            Get
                Return Me.iDEmisorFacturaField
            End Get
            Set
                Me.iDEmisorFacturaField = value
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
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' As in every class here, the event fires on each assignment, whether or not the value
            ' changed, and does nothing when no handler is attached.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
