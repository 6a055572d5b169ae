' Option Strict On
Option Strict On
Option Explicit On


Namespace SuministroFactEmitidas
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es"& _ 
        "/aeat/ssii/fact/ws/RespuestaSuministro.xsd")>  _
    Partial Public Class RespuestaOperacionesSegurosBajaType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Result for one deregistered record of the insurance kind. The Order values fix the
        ''' element sequence from 0 to 6. XmlSerializer rejects a type where some serialized members
        ''' have an Order and others do not, so any new element also needs an Order that matches its
        ''' position in the schema sequence.
        ''' </summary>
        Private periodoLiquidacionField As RespuestaOperacionesSegurosBajaTypePeriodoLiquidacion
        
        ''' <summary>
        ''' Counterparty of the record. It is null until set, and XmlSerializer leaves the element
        ''' out when the value is null.
        ''' </summary>
        Private contraparteField As PersonaFisicaJuridicaType
        
        ''' <summary>
        ''' Only this class has the operation key. Because of it, every later element here sits one
        ''' Order position higher than in the travel agency and cash classes.
        ''' </summary>
        Private claveOperacionField As ClaveOperacionType
        
        Private estadoRegistroField As EstadoRegistroType
        
        ''' <summary>
        ''' The error code is kept as text even though its element is typed as an integer.
        ''' </summary>
        Private codigoErrorRegistroField As String
        
        Private descripcionErrorRegistroField As String
        
        ''' <summary>
        ''' Stays null unless the response supplies one or code assigns it.
        ''' </summary>
        Private cSVField As String
        
        ''' <summary>
        ''' The event has no handlers until a caller subscribes. Until then the helper's RaiseEvent
        ''' calls do nothing.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property PeriodoLiquidacion() As RespuestaOperacionesSegurosBajaTypePeriodoLiquidacion
            Get
                Return Me.periodoLiquidacionField
            End Get
            Set
                Me.periodoLiquidacionField = value
                ' The event is raised after the field is stored, so a handler that reads the
                ' property sees the new value. It fires on every assignment, even when the value
                ' has not changed.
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
                ' Any assignment to the property fires the event, including a reassignment of the
                ' same object. Changes made inside the counterparty object itself are not reported
                ' here.
                Me.RaisePropertyChanged("Contraparte")
            End Set
        End Property
        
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
                ' The notification is raised whether the status is set by code or by the
                ' serializer during reading.
                Me.RaisePropertyChanged("EstadoRegistro")
            End Set
        End Property
        
        ''' <summary>
        ''' With DataType integer the schema type is xs:integer while the value stays a String.
        ''' Codes of any length therefore keep their exact text, and callers who need a number must
        ''' parse it themselves.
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
        
        ''' <summary>
        ''' Read together with CodigoErrorRegistro. Both stay null when the response carries no
        ''' error element for the record.
        ''' </summary>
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
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property CSV() As String
            Get
                Return Me.cSVField
            End Get
            Set
                Me.cSVField = value
                ' The name string must match the property name exactly, because listeners compare
                ' names and a misspelling would go unnoticed.
                Me.RaisePropertyChanged("CSV")
            End Set
        End Property
        
        ''' <summary>
        ''' Protected so that another part of this partial class, or a subclass, can raise the event
        ''' for its own members. Every setter in the class routes through this one call.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es"& _ 
        "/aeat/ssii/fact/ws/RespuestaSuministro.xsd")>  _
    Partial Public Class RespuestaOperacionesSegurosBajaTypePeriodoLiquidacion
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Anonymous type, so the serializer writes its content inline under PeriodoLiquidacion
        ''' rather than as a named schema type. The year is kept as text and is not checked or
        ''' parsed here.
        ''' </summary>
        Private ejercicioField As String
        
        ''' <summary>
        ''' Second child of the period, after Ejercicio, as Order 1 below requires.
        ''' </summary>
        Private periodoField As TipoPeriodoType
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property Ejercicio() As String
            Get
                Return Me.ejercicioField
            End Get
            Set
                Me.ejercicioField = value
                ' Raised after the year is stored. Setting the same value again raises it again.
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
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Raises only this object's own event. A parent that holds this period is not notified
            ' when Ejercicio or Periodo changes.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es"& _ 
        "/aeat/ssii/fact/ws/RespuestaSuministro.xsd")>  _
    Partial Public Class RespuestaAgenciasViajesBajaType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Result for one deregistered record of the travel agency kind. It has the same elements
        ''' as the insurance class minus the operation key, so each later Order is one lower. For
        ''' example, EstadoRegistro is 2 here and 3 there.
        ''' </summary>
        Private periodoLiquidacionField As RespuestaAgenciasViajesBajaTypePeriodoLiquidacion
        
        ''' <summary>
        ''' Counterparty of the record, omitted from the XML when null.
        ''' </summary>
        Private contraparteField As PersonaFisicaJuridicaType
        
        Private estadoRegistroField As EstadoRegistroType
        
        Private codigoErrorRegistroField As String
        
        Private descripcionErrorRegistroField As String
        
        Private cSVField As String
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property PeriodoLiquidacion() As RespuestaAgenciasViajesBajaTypePeriodoLiquidacion
            Get
                Return Me.periodoLiquidacionField
            End Get
            Set
                Me.periodoLiquidacionField = value
                ' The notification goes out for the whole period object. Later edits to its
                ' Ejercicio or Periodo raise events only on that child.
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
                ' At Order 2 here, the status follows Contraparte directly, because this class has
                ' no operation key.
                Me.RaisePropertyChanged("EstadoRegistro")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 3 here rather than 4, since one element fewer comes before it. The code is still
        ''' text under an xs:integer element type.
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
                ' The description stays independent of the code. Setting one does not clear or
                ' change the other.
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
                ' The same notification pattern ends every class in this set. CSV is the last
                ' element of the sequence at Order 5.
                Me.RaisePropertyChanged("CSV")
            End Set
        End Property
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Creates a new event argument object on each call, even when no handler is listening.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es"& _ 
        "/aeat/ssii/fact/ws/RespuestaSuministro.xsd")>  _
    Partial Public Class RespuestaAgenciasViajesBajaTypePeriodoLiquidacion
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Period type for the travel agency record. Its shape matches the other period classes,
        ''' but it is a separate type, so an instance of one cannot be assigned to another class's
        ''' PeriodoLiquidacion.
        ''' </summary>
        Private ejercicioField As String
        
        ''' <summary>
        ''' Same child element and Order as in the other period classes.
        ''' </summary>
        Private periodoField As TipoPeriodoType
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property Ejercicio() As String
            Get
                Return Me.ejercicioField
            End Get
            Set
                Me.ejercicioField = value
                ' Stores the year text unchanged before notifying. An empty string and null are
                ' both kept as given.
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
                ' Raised after the period is stored, like every other setter here.
                Me.RaisePropertyChanged("Periodo")
            End Set
        End Property
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es"& _ 
        "/aeat/ssii/fact/ws/RespuestaSuministro.xsd")>  _
    Partial Public Class RespuestaMetalicoBajaType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Result for one deregistered record of the cash kind. Its element list and Order values
        ''' match the travel agency class one for one, and only the nested period type differs.
        ''' </summary>
        Private periodoLiquidacionField As RespuestaMetalicoBajaTypePeriodoLiquidacion
        
        ''' <summary>
        ''' Counterparty of the cash record. When null, it is left out of the serialized XML.
        ''' </summary>
        Private contraparteField As PersonaFisicaJuridicaType
        
        Private estadoRegistroField As EstadoRegistroType
        
        Private codigoErrorRegistroField As String
        
        Private descripcionErrorRegistroField As String
        
        ''' <summary>
        ''' Last field in the sequence and last to be serialized, at Order 5.
        ''' </summary>
        Private cSVField As String
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property PeriodoLiquidacion() As RespuestaMetalicoBajaTypePeriodoLiquidacion
            Get
                Return Me.periodoLiquidacionField
            End Get
            Set
                Me.periodoLiquidacionField = value
                ' Takes this class's own period type, so a period built for another record class
                ' must be copied field by field rather than reused.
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
                ' Status at Order 2, in the same position as in the travel agency class.
                Me.RaisePropertyChanged("EstadoRegistro")
            End Set
        End Property
        
        ''' <summary>
        ''' Holds the code's digits as text, so the code is not limited to the range of a fixed-size
        ''' numeric type.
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
                ' Raised after the description is stored, so a listener can show it next to the
                ' code and status.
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
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Callers get no hint whether anyone received the event, since RaiseEvent returns
            ' nothing.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es"& _ 
        "/aeat/ssii/fact/ws/RespuestaSuministro.xsd")>  _
    Partial Public Class RespuestaMetalicoBajaTypePeriodoLiquidacion
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Period type for the cash record. It is serialized inline under its parent and written in
        ''' the same two-child order as the other period classes.
        ''' </summary>
        Private ejercicioField As String
        
        ''' <summary>
        ''' Holds the period value, written second under Order 1.
        ''' </summary>
        Private periodoField As TipoPeriodoType
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property Ejercicio() As String
            Get
                Return Me.ejercicioField
            End Get
            Set
                Me.ejercicioField = value
                ' The year is stored as given, without range or format checks.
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
                ' Fires after assignment, whether the value came from code or from the serializer.
                Me.RaisePropertyChanged("Periodo")
            End Set
        End Property
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Only the properties of this period object use this helper.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es"& _ 
        "/aeat/ssii/fact/ws/RespuestaSuministro.xsd")>  _
    Partial Public Class RespuestaComunitariaBajaType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Result for one deregistered intra-community invoice. It is identified by an invoice
        ''' identifier and an external reference instead of a period and a counterparty, and it then
        ''' carries the same status, error and CSV elements at Orders 2 to 5.
        ''' </summary>
        Private iDFacturaField As IDFacturaComunitariaType
        
        ''' <summary>
        ''' Plain text written at Order 1, between the invoice identifier and the status. It is left
        ''' out when null.
        ''' </summary>
        Private refExternaField As String
        
        Private estadoRegistroField As EstadoRegistroType
        
        Private codigoErrorRegistroField As String
        
        Private descripcionErrorRegistroField As String
        
        Private cSVField As String
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property IDFactura() As IDFacturaComunitariaType
            Get
                Return Me.iDFacturaField
            End Get
            Set
                Me.iDFacturaField = value
                ' Replacing the identifier object raises the event. Edits inside the identifier
                ' object do not.
                Me.RaisePropertyChanged("IDFactura")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property RefExterna() As String
            Get
                Return Me.refExternaField
            End Get
            Set
                Me.refExternaField = value
                Me.RaisePropertyChanged("RefExterna")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property EstadoRegistro() As EstadoRegistroType
            Get
                Return Me.estadoRegistroField
            End Get
            Set
                Me.estadoRegistroField = value
                ' Status at Order 2, the same position it has in the travel agency and cash
                ' classes.
                Me.RaisePropertyChanged("EstadoRegistro")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=3)>  _
        Public Property CodigoErrorRegistro() As String
            Get
                Return Me.codigoErrorRegistroField
            End Get
            Set
                Me.codigoErrorRegistroField = value
                ' Stored as text under an xs:integer element type, like the error code of every
                ' other class in this set.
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
                ' Raised for each assignment, even one that repeats the current description.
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
                ' Closes the element sequence for this record at Order 5.
                Me.RaisePropertyChanged("CSV")
            End Set
        End Property
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Closes out the shared pattern: every setter in this class calls this helper once,
            ' after its field has been stored.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
