' Issued-invoice SII proxy types the Reference pieces use but do not hold: the schema types
' (SuministroInformacion.xsd, SuministroLR.xsd, RespuestaSuministro.xsd, ConsultaLR.xsd,
' RespuestaConsultaLR.xsd) and the message contracts of the siiSOAP operations, written in the
' style of the generated pieces with the members the files use.
Option Strict Off
Option Explicit On

Namespace SuministroFactEmitidas
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/SuministroInformacion.xsd")>  _
    Public Enum VersionSiiType
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("1.1")>  _
        Item11
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/SuministroInformacion.xsd")>  _
    Public Enum ClaveTipoComunicacionType
        '''<remarks/>
        A0
        
        '''<remarks/>
        A1
        
        '''<remarks/>
        A4
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/SuministroInformacion.xsd")>  _
    Public Enum TipoOperacionSujetaNoExentaType
        '''<remarks/>
        S1
        
        '''<remarks/>
        S2
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/SuministroInformacion.xsd")>  _
    Public Enum CausaExencionType
        '''<remarks/>
        E1
        
        '''<remarks/>
        E2
        
        '''<remarks/>
        E3
        
        '''<remarks/>
        E4
        
        '''<remarks/>
        E5
        
        '''<remarks/>
        E6
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/SuministroInformacion.xsd")>  _
    Public Enum ClaveTipoRectificativaType
        '''<remarks/>
        S
        
        '''<remarks/>
        I
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/SuministroInformacion.xsd")>  _
    Public Enum ClaveOperacionType
        '''<remarks/>
        A
        
        '''<remarks/>
        B
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/SuministroInformacion.xsd")>  _
    Public Enum EmitidaPorTercerosType
        '''<remarks/>
        S
        
        '''<remarks/>
        N
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/SuministroInformacion.xsd")>  _
    Public Enum CompletaSinDestinatarioType
        '''<remarks/>
        S
        
        '''<remarks/>
        N
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/SuministroInformacion.xsd")>  _
    Public Enum VariosDestinatariosType
        '''<remarks/>
        S
        
        '''<remarks/>
        N
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/SuministroInformacion.xsd")>  _
    Public Enum CuponType
        '''<remarks/>
        S
        
        '''<remarks/>
        N
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/SuministroInformacion.xsd")>  _
    Public Enum MacrodatoType
        '''<remarks/>
        S
        
        '''<remarks/>
        N
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/SuministroInformacion.xsd")>  _
    Public Enum SimplificadaCualificadaType
        '''<remarks/>
        S
        
        '''<remarks/>
        N
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/SuministroInformacion.xsd")>  _
    Public Enum RegPrevioGGEEoREDEMEoCompetenciaType
        '''<remarks/>
        S
        
        '''<remarks/>
        N
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/SuministroInformacion.xsd")>  _
    Public Enum FacturaModificadaType
        '''<remarks/>
        S
        
        '''<remarks/>
        N
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/RespuestaConsultaLR.xsd")>  _
    Public Enum FacturaARType
        '''<remarks/>
        S
        
        '''<remarks/>
        N
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/SuministroInformacion.xsd")>  _
    Public Enum OperacionIntracomunitariaTypeTipoOperacion
        '''<remarks/>
        A
        
        '''<remarks/>
        B
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/SuministroInformacion.xsd")>  _
    Public Enum OperacionIntracomunitariaTypeClaveDeclarado
        '''<remarks/>
        D
        
        '''<remarks/>
        R
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/RespuestaSuministro.xsd")>  _
    Public Enum EstadoEnvioType
        '''<remarks/>
        Correcto
        
        '''<remarks/>
        ParcialmenteCorrecto
        
        '''<remarks/>
        Incorrecto
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/RespuestaSuministro.xsd")>  _
    Public Enum EstadoRegistroType
        '''<remarks/>
        Correcto
        
        '''<remarks/>
        AceptadoConErrores
        
        '''<remarks/>
        Incorrecto
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/RespuestaSuministro.xsd")>  _
    Public Enum EstadoRegistroSIIType
        '''<remarks/>
        Correcta
        
        '''<remarks/>
        AceptadaConErrores
        
        '''<remarks/>
        Anulada
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(TypeName:="EstadoRegistroSIIType", [Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/RespuestaConsultaLR.xsd")>  _
    Public Enum EstadoRegistroSIIType1
        '''<remarks/>
        Correcta
        
        '''<remarks/>
        AceptadaConErrores
        
        '''<remarks/>
        Anulada
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/RespuestaConsultaLR.xsd")>  _
    Public Enum IndicadorPaginacionType
        '''<remarks/>
        S
        
        '''<remarks/>
        N
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/RespuestaConsultaLR.xsd")>  _
    Public Enum ResultadoConsultaType
        '''<remarks/>
        ConDatos
        
        '''<remarks/>
        SinDatos
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/SuministroInformacion.xsd")>  _
    Partial Public Class PersonaFisicaJuridicaType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the name written as the first child element (Order 0) of this type. With Order
        ''' set, the element sequence in the XML follows these numbers, not the order in which
        ''' members are declared.
        ''' </summary>
        Private nombreRazonField As String
        
        ''' <summary>
        ''' Backing store for NIFRepresentante, written second (Order 1). A Nothing value makes the
        ''' serializer leave the element out rather than write an empty one, so an unset
        ''' representative simply does not appear.
        ''' </summary>
        Private nIFRepresentanteField As String
        
        ''' <summary>
        ''' Holds either an IDOtroType or a String. The runtime type stored here picks which element
        ''' name the serializer writes at position 2: IDOtro for an IDOtroType, NIF for a String.
        ''' </summary>
        Private itemField As Object
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property NombreRazon() As String
            Get
                ' Returns the stored reference with no defaulting, so a name that was never
                ' assigned reads back as Nothing rather than as an empty string.
                Return Me.nombreRazonField
            End Get
            Set
                ' The field is assigned before the notification, so a handler that reads
                ' NombreRazon while handling the event already sees the new value.
                Me.nombreRazonField = value
                ' The event fires on every assignment, including one that stores the value already
                ' held, so listeners should expect repeated notifications for the same value.
                Me.RaisePropertyChanged("NombreRazon")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property NIFRepresentante() As String
            Get
                ' A new object has no representative, so this returns Nothing until a value is
                ' assigned or read in from XML.
                Return Me.nIFRepresentanteField
            End Get
            Set
                ' Stores first and notifies second, the same order as every setter in this file,
                ' so handlers always observe the updated NIFRepresentante.
                Me.nIFRepresentanteField = value
                ' The literal must match the property name exactly. If the property is renamed
                ' without changing this string, listeners that filter by name will stop seeing its
                ' changes.
                Me.RaisePropertyChanged("NIFRepresentante")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("IDOtro", GetType(IDOtroType), Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute("NIF", GetType(String), Order:=2)>  _
        Public Property Item() As Object
            Get
                ' The property is typed Object, so callers must test the runtime type (TypeOf ...
                ' Is IDOtroType, or a String check) to learn which of the two alternatives was
                ' stored or read.
                Return Me.itemField
            End Get
            Set
                ' The setter checks nothing. Any object is accepted here, but only IDOtroType and
                ' String have an element name mapped to them, so only those two can be written
                ' out.
                Me.itemField = value
                ' Notifies under the single name Item, whichever alternative was stored. Listeners
                ' cannot tell from the event alone whether a NIF or an IDOtro was set.
                Me.RaisePropertyChanged("Item")
            End Set
        End Property
        
        ''' <summary>
        ''' Consumers attach handlers to this event; the type itself does nothing with it except
        ''' raise it through RaisePropertyChanged after each property assignment.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Declared Protected so that derived types can send notifications. VB only allows
        ''' RaiseEvent inside the class that declares the event, so subclasses go through this
        ''' helper.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' VB's RaiseEvent first checks whether any handler is attached, so calling this with
            ' no subscribers does nothing. Handlers run synchronously on the setter's thread, in
            ' the order they were attached.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/SuministroLR.xsd")>  _
    Partial Public Class BajaLRFacturasEmitidas
        Inherits SuministroInformacionBaja
        
        ''' <summary>
        ''' Holds the batch of cancellation records. Because the array property carries a plain
        ''' XmlElement attribute, each entry is written as a sibling RegistroLRBajaExpedidas element
        ''' directly under the parent, with no wrapping list element.
        ''' </summary>
        Private registroLRBajaExpedidasField As LRBajaExpedidasType()
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("RegistroLRBajaExpedidas", Order:=0)>  _
        Public Property RegistroLRBajaExpedidas() As LRBajaExpedidasType()
            Get
                ' Returns the live array rather than a copy. Writing into one of its slots changes
                ' what will be serialized, but no PropertyChanged is raised for that change.
                Return Me.registroLRBajaExpedidasField
            End Get
            Set
                ' Replaces the whole array reference. To add or remove cancellation records,
                ' callers build a new array and assign it here, because a .NET array cannot change
                ' its length in place.
                Me.registroLRBajaExpedidasField = value
                ' Only a reassignment of the whole array is reported. Edits made to individual
                ' LRBajaExpedidasType entries reach no listener on this object.
                Me.RaisePropertyChanged("RegistroLRBajaExpedidas")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/SuministroLR.xsd")>  _
    Partial Public Class LRBajaExpedidasType
        Inherits RegistroSii
        
        ''' <summary>
        ''' Identifies the issued invoice that this cancellation record refers to. It is the only
        ''' element this class adds, and it is written after the elements of the RegistroSii base.
        ''' </summary>
        Private iDFacturaField As IDFacturaExpedidaType
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property IDFactura() As IDFacturaExpedidaType
            Get
                ' Stays Nothing until assigned. A record serialized without an IDFactura omits the
                ' element entirely, so the invoice it refers to is not identified in the XML.
                Return Me.iDFacturaField
            End Get
            Set
                ' Stores the caller's reference as is. Later edits to the same
                ' IDFacturaExpedidaType instance therefore also show up in this record, and no
                ' event is raised for them.
                Me.iDFacturaField = value
                ' Passes the literal IDFactura. It has to be kept in step with the property name
                ' for name-based listeners to match it.
                Me.RaisePropertyChanged("IDFactura")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/SuministroLR.xsd")>  _
    Partial Public Class LRBajaOperacionIntracomunitariaType
        Inherits RegistroSii
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/SuministroLR.xsd")>  _
    Partial Public Class LRBajaRegistroLROperacionesSegurosType
        Inherits RegistroSii
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/SuministroLR.xsd")>  _
    Partial Public Class LRBajaCobrosMetalicoType
        Inherits RegistroSii
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/SuministroLR.xsd")>  _
    Partial Public Class LRBajaAgenciasViajesType
        Inherits RegistroSii
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/SuministroLR.xsd")>  _
    Partial Public Class LRBienesInversionType
        Inherits RegistroSii
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/SuministroLR.xsd")>  _
    Partial Public Class LRBajaRecibidasType
        Inherits RegistroSii
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/SuministroLR.xsd")>  _
    Partial Public Class LRFacturasRecibidasType
        Inherits RegistroSii
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/RespuestaSuministro.xsd")>  _
    Partial Public Class RespuestaLRFEmitidasType
        Inherits RespuestaComunAltaType
        
        ''' <summary>
        ''' Holds the per-invoice results of a submission reply. Each RespuestaLinea element in the
        ''' reply becomes one array entry, kept in the order the elements appear.
        ''' </summary>
        Private respuestaLineaField As RespuestaExpedidaType()
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("RespuestaLinea", Order:=0)>  _
        Public Property RespuestaLinea() As RespuestaExpedidaType()
            Get
                ' On a newly constructed object this is Nothing. Code that walks the result lines
                ' should check for Nothing before reading Length or indexing into the array.
                Return Me.respuestaLineaField
            End Get
            Set
                ' Replaces the whole array reference; assigning Nothing clears the results and
                ' raises the same notification as any other value.
                Me.respuestaLineaField = value
                ' Reports the change under the name RespuestaLinea, which this class shares with
                ' the cancellation reply class, so a listener's name check alone does not tell the
                ' two reply types apart.
                Me.RaisePropertyChanged("RespuestaLinea")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/RespuestaSuministro.xsd")>  _
    Partial Public Class RespuestaLROperacionesSegurosType
        Inherits RespuestaComunAltaType
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/RespuestaSuministro.xsd")>  _
    Partial Public Class RespuestaLRAgenciasViajesType
        Inherits RespuestaComunAltaType
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/RespuestaSuministro.xsd")>  _
    Partial Public Class RespuestaLRIMetalicoType
        Inherits RespuestaComunAltaType
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/RespuestaSuministro.xsd")>  _
    Partial Public Class RespuestaLROComunitariasType
        Inherits RespuestaComunAltaType
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/RespuestaSuministro.xsd")>  _
    Partial Public Class RespuestaLRBienesInversionType
        Inherits RespuestaComunAltaType
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/RespuestaSuministro.xsd")>  _
    Partial Public Class RespuestaLRFRecibidasType
        Inherits RespuestaComunAltaType
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/RespuestaSuministro.xsd")>  _
    Partial Public Class RespuestaLRBajaFEmitidasType
        Inherits RespuestaComunBajaType
        
        ''' <summary>
        ''' Holds the per-invoice results of a cancellation reply. The element name is
        ''' RespuestaLinea, as in the submission reply, but each entry is a
        ''' RespuestaExpedidaBajaType and not a RespuestaExpedidaType.
        ''' </summary>
        Private respuestaLineaField As RespuestaExpedidaBajaType()
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("RespuestaLinea", Order:=0)>  _
        Public Property RespuestaLinea() As RespuestaExpedidaBajaType()
            Get
                ' Hands back the stored array itself, so callers reading the cancellation results
                ' see exactly what was deserialized; it is Nothing until the field has been set.
                Return Me.respuestaLineaField
            End Get
            Set
                ' Whole-array replacement only; changing an individual RespuestaExpedidaBajaType
                ' entry does not go through this setter and raises no event.
                Me.respuestaLineaField = value
                ' Fires after the field is updated, so a handler that reads RespuestaLinea gets
                ' the new array.
                Me.RaisePropertyChanged("RespuestaLinea")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/RespuestaSuministro.xsd")>  _
    Partial Public Class RespuestaLRBajaOperacionesSegurosType
        Inherits RespuestaComunBajaType
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/RespuestaSuministro.xsd")>  _
    Partial Public Class RespuestaLRBajaAgenciasViajesType
        Inherits RespuestaComunBajaType
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/RespuestaSuministro.xsd")>  _
    Partial Public Class RespuestaLRBajaIMetalicoType
        Inherits RespuestaComunBajaType
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/RespuestaSuministro.xsd")>  _
    Partial Public Class RespuestaLRBajaOComunitariasType
        Inherits RespuestaComunBajaType
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/RespuestaSuministro.xsd")>  _
    Partial Public Class RespuestaLRBajaBienesInversionType
        Inherits RespuestaComunBajaType
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/RespuestaSuministro.xsd")>  _
    Partial Public Class RespuestaLRBajaFRecibidasType
        Inherits RespuestaComunBajaType
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/RespuestaSuministro.xsd")>  _
    Partial Public Class RespuestaLRBajaFRecibidasPagosType
        Inherits RespuestaComunBajaType
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/ConsultaLR.xsd")>  _
    Partial Public Class LRConsultaEmitidasType
        Inherits ConsultaInformacion
        
        ''' <summary>
        ''' The filter that decides which issued invoices a query returns. It is the only element
        ''' this query type adds to the elements of its ConsultaInformacion base, and it is written
        ''' after them.
        ''' </summary>
        Private filtroConsultaField As LRFiltroEmitidasType
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property FiltroConsulta() As LRFiltroEmitidasType
            Get
                ' Returns Nothing until a filter is assigned. A query sent without one carries no
                ' FiltroConsulta element at all.
                Return Me.filtroConsultaField
            End Get
            Set
                ' Keeps a reference to the caller's filter object, so the filter must not be
                ' changed between assigning it and sending the request unless the changes are
                ' meant to go along.
                Me.filtroConsultaField = value
                ' Notifies under FiltroConsulta. The grouped customer query uses the same name for
                ' a filter of a different type.
                Me.RaisePropertyChanged("FiltroConsulta")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/ConsultaLR.xsd")>  _
    Partial Public Class LRConsultaLROperacionesSegurosType
        Inherits ConsultaInformacion
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/ConsultaLR.xsd")>  _
    Partial Public Class LRConsultaAgenciasViajesType
        Inherits ConsultaInformacion
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/ConsultaLR.xsd")>  _
    Partial Public Class LRConsultaCobrosMetalicoType
        Inherits ConsultaInformacion
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/ConsultaLR.xsd")>  _
    Partial Public Class LRConsultaDetOperIntracomunitariasType
        Inherits ConsultaInformacion
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/ConsultaLR.xsd")>  _
    Partial Public Class LRConsultaBienesInversionType
        Inherits ConsultaInformacion
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/ConsultaLR.xsd")>  _
    Partial Public Class LRConsultaRecibidasType
        Inherits ConsultaInformacion
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/ConsultaLR.xsd")>  _
    Partial Public Class ConsultaInmueblesAdicionalesType
        Inherits ConsultaInformacion
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/ConsultaLR.xsd")>  _
    Partial Public Class ConsultaPagosType
        Inherits ConsultaInformacion
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/ConsultaLR.xsd")>  _
    Partial Public Class ConsultaCobrosType
        Inherits ConsultaInformacion
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/RespuestaConsultaLR.xsd")>  _
    Partial Public Class RespuestaConsultaLRFacturasEmitidasType
        Inherits RespuestaConsultaLRFacturasType
        
        ''' <summary>
        ''' Receives one entry for each invoice record returned by a query of issued invoices. Each
        ''' entry is read from a RegistroRespuestaConsultaLRFacturasEmitidas element, and entries
        ''' keep their order in the reply.
        ''' </summary>
        Private registroRespuestaConsultaLRFacturasEmitidasField As RegistroRespuestaConsultaEmitidasType()
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("RegistroRespuestaConsultaLRFacturasEmitidas", Order:=0)>  _
        Public Property RegistroRespuestaConsultaLRFacturasEmitidas() As RegistroRespuestaConsultaEmitidasType()
            Get
                ' Nothing on a new object. Code reading query results should guard against Nothing
                ' before iterating.
                Return Me.registroRespuestaConsultaLRFacturasEmitidasField
            End Get
            Set
                ' Replaces the result array in one step. A caller that wants to merge results from
                ' several replies must build the combined array itself and assign it here.
                Me.registroRespuestaConsultaLRFacturasEmitidasField = value
                ' The long literal must match the property name character for character, because
                ' listeners usually compare it as a plain string.
                Me.RaisePropertyChanged("RegistroRespuestaConsultaLRFacturasEmitidas")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/RespuestaConsultaLR.xsd")>  _
    Partial Public Class RespuestaConsultaLROperacionesSegurosType
        Inherits RespuestaConsultaLRFacturasType
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/RespuestaConsultaLR.xsd")>  _
    Partial Public Class RespuestaConsultaLRAgenciasViajesType
        Inherits RespuestaConsultaLRFacturasType
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/RespuestaConsultaLR.xsd")>  _
    Partial Public Class RespuestaConsultaLRCobrosMetalicoType
        Inherits RespuestaConsultaLRFacturasType
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/RespuestaConsultaLR.xsd")>  _
    Partial Public Class RespuestaConsultaLRDetOperIntracomunitariasType
        Inherits RespuestaConsultaLRFacturasType
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/RespuestaConsultaLR.xsd")>  _
    Partial Public Class RespuestaConsultaLRBienesInversionType
        Inherits RespuestaConsultaLRFacturasType
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/RespuestaConsultaLR.xsd")>  _
    Partial Public Class RespuestaConsultaLRFacturasRecibidasType
        Inherits RespuestaConsultaLRFacturasType
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/RespuestaConsultaLR.xsd")>  _
    Partial Public Class RespuestaConsultaFacturaPagosType
        Inherits ConsultaInformacion
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/RespuestaConsultaLR.xsd")>  _
    Partial Public Class RespuestaConsultaInmueblesType
        Inherits ConsultaInformacion
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/RespuestaConsultaLR.xsd")>  _
    Partial Public Class RespuestaConsultaInmueblesAdicionalesType
        Inherits ConsultaInformacion
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/ConsultaLR.xsd")>  _
    Partial Public Class ConsultaLRFactInformadasAgrupadasClienteType
        Inherits ConsultaInformacionCliente
        
        ''' <summary>
        ''' The filter for the grouped customer query. Its type is
        ''' LRFiltroFactInformadasAgrupadasClienteType, not the LRFiltroEmitidasType used by the
        ''' issued-invoice query, so a filter object cannot be passed from one query to the other.
        ''' </summary>
        Private filtroConsultaField As LRFiltroFactInformadasAgrupadasClienteType
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property FiltroConsulta() As LRFiltroFactInformadasAgrupadasClienteType
            Get
                ' Stays Nothing until assigned, in which case the grouped query is written without
                ' a FiltroConsulta element.
                Return Me.filtroConsultaField
            End Get
            Set
                ' Stores the reference without copying it, so the request and the caller share one
                ' filter instance.
                Me.filtroConsultaField = value
                ' Raised after the assignment with the exact property name, which the
                ' issued-invoice query class also uses for its own filter.
                Me.RaisePropertyChanged("FiltroConsulta")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(RespuestaConsultaLRFactInformadasClienteType)),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/RespuestaConsultaLR.xsd")>  _
    Partial Public Class RespuestaConsultaLRFacturasClienteType
        Inherits ConsultaInformacionCliente
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/RespuestaConsultaLR.xsd")>  _
    Partial Public Class RespuestaConsultaLRFactInformadasClienteType
        Inherits RespuestaConsultaLRFacturasClienteType
        
        ''' <summary>
        ''' The base class of this type carries an XmlInclude for it. A serializer built for the
        ''' base type therefore still recognises this subtype and can read or write this array along
        ''' with it.
        ''' </summary>
        Private registroRespuestaConsultaLRFactInformadasClienteField As RegistroRespuestaConsultaFactInformadasClienteType()
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("RegistroRespuestaConsultaLRFactInformadasCliente", Order:=0)>  _
        Public Property RegistroRespuestaConsultaLRFactInformadasCliente() As RegistroRespuestaConsultaFactInformadasClienteType()
            Get
                ' Nothing until the field is set, on a freshly built object as well as in code
                ' that has not received a reply; callers should test for it before indexing.
                Return Me.registroRespuestaConsultaLRFactInformadasClienteField
            End Get
            Set
                ' Whole-array replacement. Entries of
                ' RegistroRespuestaConsultaFactInformadasClienteType edited in place bypass this
                ' setter and raise no event.
                Me.registroRespuestaConsultaLRFactInformadasClienteField = value
                ' Reports the change under the full property name, the same literal pattern used
                ' by every setter in this file.
                Me.RaisePropertyChanged("RegistroRespuestaConsultaLRFactInformadasCliente")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(RespuestaConsultaLRFactInformadasAgrupadasClienteType)),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/RespuestaConsultaLR.xsd")>  _
    Partial Public Class RespuestaConsultaLRFacturasAgrupadasClienteType
        Inherits ConsultaInformacionCliente
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/RespuestaConsultaLR.xsd")>  _
    Partial Public Class RespuestaConsultaLRFactInformadasAgrupadasClienteType
        Inherits RespuestaConsultaLRFacturasAgrupadasClienteType
        
        ''' <summary>
        ''' Holds the grouped customer results, one entry per
        ''' RegistroRespuestaConsultaLRFactInformadasAgrupadasCliente element. Its base class lists
        ''' this type in an XmlInclude, so a serializer working from the base type can still map it.
        ''' </summary>
        Private registroRespuestaConsultaLRFactInformadasAgrupadasClienteField As RegistroRespuestaConsultaFactInformadasAgrupadasClienteType()
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("RegistroRespuestaConsultaLRFactInformadasAgrupadasCliente", Order:=0)>  _
        Public Property RegistroRespuestaConsultaLRFactInformadasAgrupadasCliente() As RegistroRespuestaConsultaFactInformadasAgrupadasClienteType()
            Get
                ' Returns the live array. Callers that need to keep results independent of later
                ' changes should copy it themselves.
                Return Me.registroRespuestaConsultaLRFactInformadasAgrupadasClienteField
            End Get
            Set
                ' Assigning a new array, or Nothing, is the only change that this object reports
                ' to its listeners.
                Me.registroRespuestaConsultaLRFactInformadasAgrupadasClienteField = value
                ' The literal must stay identical to the property name for listeners that filter
                ' events by name.
                Me.RaisePropertyChanged("RegistroRespuestaConsultaLRFactInformadasAgrupadasCliente")
            End Set
        End Property
    End Class
End Namespace

Namespace SuministroFactEmitidas
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class SuministroLRFacturasEmitidasRequest
        
        ''' <summary>
        ''' With IsWrapped set to false, this member is placed directly in the SOAP body with no
        ''' operation wrapper around it. Its element name defaults to the field name and its
        ''' namespace comes from this attribute, so renaming the field changes the element that is
        ''' sent. Order 0 is the position of this sole body member.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/SuministroLR.xsd", Order:=0)>  _
        Public SuministroLRFacturasEmitidas As AEAT.SuministroFactEmitidas.SuministroLRFacturasEmitidas
        
        ''' <summary>
        ''' Lets callers create an empty request and assign SuministroLRFacturasEmitidas afterwards
        ''' instead of passing it to the constructor.
        ''' </summary>
        Public Sub New()
            ' Only Object's constructor runs here, so the body member stays Nothing until
            ' assigned. A request sent in that state carries no invoice batch.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Wraps an already built invoice batch in a single step; the batch is stored by reference,
        ''' not copied.
        ''' </summary>
        Public Sub New(ByVal SuministroLRFacturasEmitidas As AEAT.SuministroFactEmitidas.SuministroLRFacturasEmitidas)
            ' Runs the base Object constructor before the field is assigned; there is no other
            ' initialisation.
            MyBase.New
            ' The Me. qualifier is needed because the parameter has exactly the same name as the
            ' field. Without it, the parameter would be assigned to itself and the field would
            ' stay Nothing.
            Me.SuministroLRFacturasEmitidas = SuministroLRFacturasEmitidas
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class SuministroLRFacturasEmitidasResponse
        
        ''' <summary>
        ''' The reply body element is matched by its name, RespuestaLRFacturasEmitidas, in the
        ''' namespace given here. A field name that differs from the element name the service sends
        ''' would leave this field Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/RespuestaSuministro.xsd", Order:=0)>  _
        Public RespuestaLRFacturasEmitidas As AEAT.SuministroFactEmitidas.RespuestaLRFEmitidasType
        
        ''' <summary>
        ''' An empty response with the field left Nothing; it is filled in when a reply is read into
        ''' it.
        ''' </summary>
        Public Sub New()
            ' Calls Object's constructor only; RespuestaLRFacturasEmitidas is not given a default
            ' value.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Lets a response be built around an existing RespuestaLRFEmitidasType, for example when
        ''' code has to produce a reply object without calling the service.
        ''' </summary>
        Public Sub New(ByVal RespuestaLRFacturasEmitidas As AEAT.SuministroFactEmitidas.RespuestaLRFEmitidasType)
            ' Base construction comes first, as VB requires when a constructor calls MyBase.New
            ' explicitly.
            MyBase.New
            ' Me. separates the field from the parameter of the same name; dropping it would leave
            ' the field unset.
            Me.RespuestaLRFacturasEmitidas = RespuestaLRFacturasEmitidas
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class AnulacionLRFacturasEmitidasRequest
        
        ''' <summary>
        ''' Carries the cancellation batch as the only body element, named BajaLRFacturasEmitidas
        ''' after this field and placed in the SuministroLR.xsd namespace. Renaming the field
        ''' changes the element name on the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/SuministroLR.xsd", Order:=0)>  _
        Public BajaLRFacturasEmitidas As AEAT.SuministroFactEmitidas.BajaLRFacturasEmitidas
        
        ''' <summary>
        ''' Allows a cancellation request to be created first and given its batch later.
        ''' </summary>
        Public Sub New()
            ' Nothing beyond Object construction happens, so BajaLRFacturasEmitidas starts as
            ' Nothing.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Builds the request around a ready cancellation batch. Edits made to that batch
        ''' afterwards are still sent, because only the reference is stored.
        ''' </summary>
        Public Sub New(ByVal BajaLRFacturasEmitidas As AEAT.SuministroFactEmitidas.BajaLRFacturasEmitidas)
            ' Object's constructor runs before the field is set.
            MyBase.New
            ' The Me. prefix is required here, since the parameter hides the field of the same
            ' name inside this constructor.
            Me.BajaLRFacturasEmitidas = BajaLRFacturasEmitidas
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class AnulacionLRFacturasEmitidasResponse
        
        ''' <summary>
        ''' Receives the cancellation reply body element. Its type, RespuestaLRBajaFEmitidasType,
        ''' holds RespuestaLinea entries of RespuestaExpedidaBajaType, and those differ from the
        ''' submission reply's entries.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/RespuestaSuministro.xsd", Order:=0)>  _
        Public RespuestaLRBajaFacturasEmitidas As AEAT.SuministroFactEmitidas.RespuestaLRBajaFEmitidasType
        
        ''' <summary>
        ''' Empty cancellation response; the field stays Nothing until a reply is read into it or
        ''' the field is assigned.
        ''' </summary>
        Public Sub New()
            ' Object's constructor only; RespuestaLRBajaFacturasEmitidas keeps its default of
            ' Nothing.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Wraps an existing cancellation result in a response object without any conversion.
        ''' </summary>
        Public Sub New(ByVal RespuestaLRBajaFacturasEmitidas As AEAT.SuministroFactEmitidas.RespuestaLRBajaFEmitidasType)
            ' Runs the base constructor before the assignment below.
            MyBase.New
            ' Me. is what directs the value into the field rather than back into the parameter
            ' with the same name.
            Me.RespuestaLRBajaFacturasEmitidas = RespuestaLRBajaFacturasEmitidas
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class ConsultaLRFacturasEmitidasRequest
        
        ''' <summary>
        ''' The body element is named ConsultaLRFacturasEmitidas after this field, while its content
        ''' type is LRConsultaEmitidasType. The element name on the wire therefore comes from the
        ''' field, not from the type.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/ConsultaLR.xsd", Order:=0)>  _
        Public ConsultaLRFacturasEmitidas As AEAT.SuministroFactEmitidas.LRConsultaEmitidasType
        
        ''' <summary>
        ''' Lets a query request be created empty and given its query object afterwards.
        ''' </summary>
        Public Sub New()
            ' Only Object is constructed, so the query is Nothing until assigned; a request sent
            ' that way carries no query element.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Builds the request around a prepared query; the query object is shared with the caller,
        ''' not copied.
        ''' </summary>
        Public Sub New(ByVal ConsultaLRFacturasEmitidas As AEAT.SuministroFactEmitidas.LRConsultaEmitidasType)
            ' Base construction comes before the field assignment.
            MyBase.New
            ' The parameter has the same name as the field, so Me. is needed for the value to
            ' reach the field.
            Me.ConsultaLRFacturasEmitidas = ConsultaLRFacturasEmitidas
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class ConsultaLRFacturasEmitidasResponse
        
        ''' <summary>
        ''' The query reply is read into this field by matching the element name
        ''' RespuestaConsultaLRFacturasEmitidas in the RespuestaConsultaLR.xsd namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/RespuestaConsultaLR.xsd", Order:=0)>  _
        Public RespuestaConsultaLRFacturasEmitidas As AEAT.SuministroFactEmitidas.RespuestaConsultaLRFacturasEmitidasType
        
        ''' <summary>
        ''' An empty query response; its result field stays Nothing until filled.
        ''' </summary>
        Public Sub New()
            ' Object's constructor only; no result array or reply object is created here.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Lets code wrap an existing query result, such as one built by hand, in the response
        ''' message type.
        ''' </summary>
        Public Sub New(ByVal RespuestaConsultaLRFacturasEmitidas As AEAT.SuministroFactEmitidas.RespuestaConsultaLRFacturasEmitidasType)
            ' Runs before the field is assigned, as every constructor in these message classes
            ' does.
            MyBase.New
            ' Me. distinguishes the field from the parameter of the same name; without it the
            ' field would stay Nothing.
            Me.RespuestaConsultaLRFacturasEmitidas = RespuestaConsultaLRFacturasEmitidas
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class ConsultaLRFactInformadasClienteRequest
        
        ''' <summary>
        ''' Body member for the customer query. The element name ConsultaLRFactInformadasCliente
        ''' comes from this field and its namespace from the attribute, so the field name must not
        ''' be changed lightly.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/ConsultaLR.xsd", Order:=0)>  _
        Public ConsultaLRFactInformadasCliente As AEAT.SuministroFactEmitidas.ConsultaLRFactInformadasClienteType
        
        ''' <summary>
        ''' Lets the customer query request be built empty and filled in afterwards.
        ''' </summary>
        Public Sub New()
            ' Leaves ConsultaLRFactInformadasCliente as Nothing, so nothing is sent in the body
            ' until it is assigned.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Wraps a ready ConsultaLRFactInformadasClienteType; the object is stored by reference.
        ''' </summary>
        Public Sub New(ByVal ConsultaLRFactInformadasCliente As AEAT.SuministroFactEmitidas.ConsultaLRFactInformadasClienteType)
            ' Base constructor first, then the assignment.
            MyBase.New
            ' Me. selects the field over the parameter of the same name.
            Me.ConsultaLRFactInformadasCliente = ConsultaLRFactInformadasCliente
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class ConsultaLRFactInformadasClienteResponse
        
        ''' <summary>
        ''' Receives the customer query reply as a RespuestaConsultaLRFactInformadasClienteType,
        ''' whose results sit in RegistroRespuestaConsultaLRFactInformadasCliente.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/RespuestaConsultaLR.xsd", Order:=0)>  _
        Public RespuestaConsultaLRFactInformadasCliente As AEAT.SuministroFactEmitidas.RespuestaConsultaLRFactInformadasClienteType
        
        ''' <summary>
        ''' An empty customer query response, with its field left Nothing.
        ''' </summary>
        Public Sub New()
            ' Only Object construction runs here, so the reply field starts as Nothing.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Wraps an existing customer query result in the response type.
        ''' </summary>
        Public Sub New(ByVal RespuestaConsultaLRFactInformadasCliente As AEAT.SuministroFactEmitidas.RespuestaConsultaLRFactInformadasClienteType)
            ' Runs the base constructor before the assignment.
            MyBase.New
            ' The Me. qualifier is needed because the field and the parameter share a name.
            Me.RespuestaConsultaLRFactInformadasCliente = RespuestaConsultaLRFactInformadasCliente
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class ConsultaLRFactInformadasAgrupadasClienteRequest
        
        ''' <summary>
        ''' Body member for the grouped customer query. It is sent as
        ''' ConsultaLRFactInformadasAgrupadasCliente, a name taken from this field and not from its
        ''' type, in the ConsultaLR.xsd namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/ConsultaLR.xsd", Order:=0)>  _
        Public ConsultaLRFactInformadasAgrupadasCliente As AEAT.SuministroFactEmitidas.ConsultaLRFactInformadasAgrupadasClienteType
        
        ''' <summary>
        ''' Lets the grouped query request be created before its query object exists.
        ''' </summary>
        Public Sub New()
            ' Object's constructor only; the query field is Nothing until set.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Builds the grouped query request from a prepared
        ''' ConsultaLRFactInformadasAgrupadasClienteType, keeping a reference to it.
        ''' </summary>
        Public Sub New(ByVal ConsultaLRFactInformadasAgrupadasCliente As AEAT.SuministroFactEmitidas.ConsultaLRFactInformadasAgrupadasClienteType)
            ' Base construction precedes the field assignment.
            MyBase.New
            ' Me. routes the value into the field, which shares its exact name with the parameter.
            Me.ConsultaLRFactInformadasAgrupadasCliente = ConsultaLRFactInformadasAgrupadasCliente
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class ConsultaLRFactInformadasAgrupadasClienteResponse
        
        ''' <summary>
        ''' Receives the grouped customer reply. Its results live in
        ''' RegistroRespuestaConsultaLRFactInformadasAgrupadasCliente and not in the ungrouped
        ''' reply's array, so the two replies are read differently.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/RespuestaConsultaLR.xsd", Order:=0)>  _
        Public RespuestaConsultaLRFactInformadasAgrupadasCliente As AEAT.SuministroFactEmitidas.RespuestaConsultaLRFactInformadasAgrupadasClienteType
        
        ''' <summary>
        ''' An empty grouped response whose field stays Nothing until filled.
        ''' </summary>
        Public Sub New()
            ' Calls Object's constructor only; the result is left unset.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Wraps an existing grouped customer result in the response type.
        ''' </summary>
        Public Sub New(ByVal RespuestaConsultaLRFactInformadasAgrupadasCliente As AEAT.SuministroFactEmitidas.RespuestaConsultaLRFactInformadasAgrupadasClienteType)
            ' The base constructor runs before the assignment below.
            MyBase.New
            ' Without Me., the parameter with the same name would be assigned to itself and the
            ' response would carry no result.
            Me.RespuestaConsultaLRFactInformadasAgrupadasCliente = RespuestaConsultaLRFactInformadasAgrupadasCliente
        End Sub
    End Class
End Namespace
