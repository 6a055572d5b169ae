' Holds data classes that XmlSerializer maps to and from invoice elements of two XML schemas: a
' query-response schema and an information-supply schema. FacturaRespuestaType is the base of the
' response invoices and names four subclasses through XmlInclude. One of them,
' FacturaRespuestaInformadaClienteType, adds a DesgloseFacturaRecibidasType breakdown, which in
' turn holds arrays of the two DetalleIVA line classes. Each setter stores its value and then
' raises PropertyChanged with the property's name, so listeners see every assignment, including
' those the serializer makes while reading a document. Element order comes from the Order values,
' and optional enum elements are written only while their paired Specified flag is True.
Namespace SuministroFactEmitidas
'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/RespuestaConsultaLR.xsd")>  _
Partial Public Class RegistroRespuestaConsultaFactInformadasClienteTypePeriodoLiquidacion
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Maps PeriodoLiquidacion content. AnonymousType on the class makes the serializer match it to
    ''' a complex type defined inline in the schema rather than to a named schema type. Ejercicio is
    ''' written before Periodo because of their Order values.
    ''' </summary>
    Private ejercicioField As String
    
    ''' <summary>
    ''' Periodo is an enum with no Specified companion, so the serializer always writes it; an
    ''' instance whose Periodo was never assigned still emits the enum's zero value instead of
    ''' leaving the element out.
    ''' </summary>
    Private periodoField As TipoPeriodoType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property Ejercicio() As String
        Get
            Return Me.ejercicioField
        End Get
        Set
            ' Ejercicio is plain text, so the serializer writes it verbatim with no format check;
            ' any digit count or padding the schema expects must already be in the string.
            Me.ejercicioField = value
            ' The literal must equal the property name exactly, or bindings listen for a name that
            ' is never raised. No equality test comes first, so assigning the current value still
            ' notifies.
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
    ''' When nothing has subscribed, VB's RaiseEvent does nothing, so setters work the same on
    ''' instances nobody observes.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Every setter in the class goes through this helper. It passes Me as the sender and builds a
    ''' new event-args object on each call.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/RespuestaConsultaLR.xsd")>  _
Partial Public Class FacturaRespuestaInformadaClienteType
    Inherits FacturaRespuestaType
    
    ''' <summary>
    ''' This subclass declares no PropertyChanged event of its own. Its setters call the Protected
    ''' RaisePropertyChanged inherited from FacturaRespuestaType, so subscribers to the base event
    ''' also see these changes. Because the base lists this type in XmlInclude, an instance held in
    ''' a FacturaRespuestaType slot is written with an xsi:type naming this class, and reading such
    ''' an element creates this class. Its Order values rank only the elements declared here.
    ''' </summary>
    Private desgloseFacturaField As DesgloseFacturaRecibidasType
    
    ''' <summary>
    ''' Kept as a string, so the date is neither parsed nor formatted: assigned text is written as
    ''' is, and text read from a document is stored without validation.
    ''' </summary>
    Private fechaRegContableField As String
    
    ''' <summary>
    ''' The reference-typed elements here carry no IsNullable setting, so a Nothing value makes the
    ''' serializer leave the element out entirely.
    ''' </summary>
    Private pagosField As FacturaARType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property DesgloseFactura() As DesgloseFacturaRecibidasType
        Get
            Return Me.desgloseFacturaField
        End Get
        Set
            Me.desgloseFacturaField = value
            ' RaisePropertyChanged resolves to the base class's Protected helper, so the event's
            ' sender is this derived instance.
            Me.RaisePropertyChanged("DesgloseFactura")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property FechaRegContable() As String
        Get
            Return Me.fechaRegContableField
        End Get
        Set
            Me.fechaRegContableField = value
            Me.RaisePropertyChanged("FechaRegContable")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property Pagos() As FacturaARType
        Get
            Return Me.pagosField
        End Get
        Set
            Me.pagosField = value
            Me.RaisePropertyChanged("Pagos")
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/SuministroInformacion.xsd")>  _
Partial Public Class DesgloseFacturaRecibidasType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds two optional DetalleIVA lists, one of DetalleIVARecibida2Type and one of
    ''' DetalleIVARecibidaType. Each list is written as a wrapper element named after its property,
    ''' with one DetalleIVA child per item, InversionSujetoPasivo first. Both item elements share
    ''' the name DetalleIVA, so while reading only the enclosing wrapper decides which class is
    ''' created.
    ''' </summary>
    Private inversionSujetoPasivoField() As DetalleIVARecibida2Type
    
    Private desgloseIVAField() As DetalleIVARecibidaType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=0),  _
     System.Xml.Serialization.XmlArrayItemAttribute("DetalleIVA", IsNullable:=false)>  _
    Public Property InversionSujetoPasivo() As DetalleIVARecibida2Type()
        Get
            ' A Nothing array leaves the InversionSujetoPasivo wrapper out, while an empty array
            ' writes an empty wrapper. Because of IsNullable:=false, a Nothing item inside the
            ' array is skipped rather than written as a nil element.
            Return Me.inversionSujetoPasivoField
        End Get
        Set
            ' The array reference itself is stored, so changing its items raises no
            ' PropertyChanged; only assigning a new array notifies.
            Me.inversionSujetoPasivoField = value
            Me.RaisePropertyChanged("InversionSujetoPasivo")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=1),  _
     System.Xml.Serialization.XmlArrayItemAttribute("DetalleIVA", IsNullable:=false)>  _
    Public Property DesgloseIVA() As DetalleIVARecibidaType()
        Get
            Return Me.desgloseIVAField
        End Get
        Set
            ' Same rules as InversionSujetoPasivo: Nothing omits the DesgloseIVA wrapper, a
            ' zero-length array writes an empty one, and only replacing the array raises
            ' PropertyChanged.
            Me.desgloseIVAField = value
            Me.RaisePropertyChanged("DesgloseIVA")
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
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/SuministroInformacion.xsd")>  _
Partial Public Class DetalleIVARecibida2Type
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' One DetalleIVA line of the InversionSujetoPasivo list. It has the same five leading
    ''' elements, in the same order, as DetalleIVARecibidaType, but not the two REAGYP elements that
    ''' class adds. The values are strings, so rates and amounts reach the XML exactly as assigned;
    ''' nothing here computes, rounds or cross-checks BaseImponible, TipoImpositivo and
    ''' CuotaSoportada.
    ''' </summary>
    Private tipoImpositivoField As String
    
    Private baseImponibleField As String
    
    Private cuotaSoportadaField As String
    
    ''' <summary>
    ''' The surcharge pair is left out only when it is Nothing. Any other string, even one of length
    ''' zero, produces the element.
    ''' </summary>
    Private tipoRecargoEquivalenciaField As String
    
    Private cuotaRecargoEquivalenciaField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property TipoImpositivo() As String
        Get
            Return Me.tipoImpositivoField
        End Get
        Set
            Me.tipoImpositivoField = value
            ' As in every setter, the string passed here must match the property name for change
            ' notification to reach bindings.
            Me.RaisePropertyChanged("TipoImpositivo")
        End Set
    End Property
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property CuotaSoportada() As String
        Get
            Return Me.cuotaSoportadaField
        End Get
        Set
            Me.cuotaSoportadaField = value
            Me.RaisePropertyChanged("CuotaSoportada")
        End Set
    End Property
    
    '''<remarks/>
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
    
    '''<remarks/>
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
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/SuministroInformacion.xsd")>  _
Partial Public Class DetalleIVARecibidaType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Line class for the DesgloseIVA list. It repeats DetalleIVARecibida2Type's first five
    ''' elements at Order 0 to 4 and adds the REAGYP pair at 5 and 6. The two classes share no base
    ''' type, so code that fills both must set the common fields on each one.
    ''' </summary>
    Private tipoImpositivoField As String
    
    Private baseImponibleField As String
    
    Private cuotaSoportadaField As String
    
    Private tipoRecargoEquivalenciaField As String
    
    Private cuotaRecargoEquivalenciaField As String
    
    ''' <summary>
    ''' Both REAGYP values are stored as given. ImporteCompensacionREAGYP is not derived from
    ''' PorcentCompensacionREAGYP and BaseImponible, so any relation between them depends on the
    ''' caller.
    ''' </summary>
    Private porcentCompensacionREAGYPField As String
    
    Private importeCompensacionREAGYPField As String
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property CuotaSoportada() As String
        Get
            Return Me.cuotaSoportadaField
        End Get
        Set
            Me.cuotaSoportadaField = value
            Me.RaisePropertyChanged("CuotaSoportada")
        End Set
    End Property
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property PorcentCompensacionREAGYP() As String
        Get
            Return Me.porcentCompensacionREAGYPField
        End Get
        Set
            Me.porcentCompensacionREAGYPField = value
            ' Order 5 places this element after CuotaRecargoEquivalencia on output. Reordering the
            ' Order values changes the element sequence in the written XML.
            Me.RaisePropertyChanged("PorcentCompensacionREAGYP")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
    Public Property ImporteCompensacionREAGYP() As String
        Get
            Return Me.importeCompensacionREAGYPField
        End Get
        Set
            Me.importeCompensacionREAGYPField = value
            Me.RaisePropertyChanged("ImporteCompensacionREAGYP")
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
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/RespuestaConsultaLR.xsd"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(FacturaRespuestaInformadaProveedorType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(FacturaRespuestaInformadaClienteType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(FacturaRespuestaRecibidaType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(FacturaRespuestaExpedidaType))>  _
Partial Public Class FacturaRespuestaType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Base class for invoice data in query responses. The XmlInclude list makes the four
    ''' subclasses known to the serializer wherever a member is typed as this class. Elements come
    ''' out in Order 0 to 17. Enum elements that have a Specified companion are optional; the other
    ''' enum elements are always written.
    ''' </summary>
    Private tipoFacturaField As ClaveTipoFacturaType
    
    ''' <summary>
    ''' TipoFactura has no Specified flag and is always written. TipoRectificativa is written only
    ''' while tipoRectificativaFieldSpecified is True.
    ''' </summary>
    Private tipoRectificativaField As ClaveTipoRectificativaType
    
    Private tipoRectificativaFieldSpecified As Boolean
    
    ''' <summary>
    ''' Both arrays are written as wrappers, FacturasAgrupadas with IDFacturaAgrupada children and
    ''' FacturasRectificadas with IDFacturaRectificada children. A Nothing array omits its wrapper.
    ''' </summary>
    Private facturasAgrupadasField() As IDFacturaARType
    
    Private facturasRectificadasField() As IDFacturaARType
    
    Private importeRectificacionField As DesgloseRectificacionType
    
    Private fechaOperacionField As String
    
    ''' <summary>
    ''' The main key has no Specified flag, so it is always written, while each of the two
    ''' additional keys has its own flag.
    ''' </summary>
    Private claveRegimenEspecialOTrascendenciaField As IdOperacionesTrascendenciaTributariaType
    
    Private claveRegimenEspecialOTrascendenciaAdicional1Field As IdOperacionesTrascendenciaTributariaType
    
    Private claveRegimenEspecialOTrascendenciaAdicional1FieldSpecified As Boolean
    
    Private claveRegimenEspecialOTrascendenciaAdicional2Field As IdOperacionesTrascendenciaTributariaType
    
    Private claveRegimenEspecialOTrascendenciaAdicional2FieldSpecified As Boolean
    
    Private numRegistroAcuerdoFacturacionField As String
    
    ''' <summary>
    ''' Totals and bases are strings, so the serializer writes their text unchanged and nothing
    ''' relates ImporteTotal to BaseImponibleACoste or to any breakdown.
    ''' </summary>
    Private importeTotalField As String
    
    Private baseImponibleACosteField As String
    
    Private descripcionOperacionField As String
    
    Private refExternaField As String
    
    ''' <summary>
    ''' The XML name is supplied in the attribute because a VB identifier cannot contain dots;
    ''' renaming the property leaves the element name unchanged.
    ''' </summary>
    Private facturaSimplificadaArticulos72_73Field As SimplificadaCualificadaType
    
    Private facturaSimplificadaArticulos72_73FieldSpecified As Boolean
    
    ''' <summary>
    ''' Reference-typed, so EntidadSucedida needs no Specified flag: Nothing simply omits it.
    ''' </summary>
    Private entidadSucedidaField As PersonaFisicaJuridicaUnicaESType
    
    Private regPrevioGGEEoREDEMEoCompetenciaField As RegPrevioGGEEoREDEMEoCompetenciaType
    
    Private regPrevioGGEEoREDEMEoCompetenciaFieldSpecified As Boolean
    
    Private macrodatoField As MacrodatoType
    
    Private macrodatoFieldSpecified As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property TipoFactura() As ClaveTipoFacturaType
        Get
            Return Me.tipoFacturaField
        End Get
        Set
            Me.tipoFacturaField = value
            Me.RaisePropertyChanged("TipoFactura")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property TipoRectificativa() As ClaveTipoRectificativaType
        Get
            Return Me.tipoRectificativaField
        End Get
        Set
            ' Assigning the value does not touch TipoRectificativaSpecified. If the flag stays
            ' False, the element is silently dropped on output.
            Me.tipoRectificativaField = value
            Me.RaisePropertyChanged("TipoRectificativa")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property TipoRectificativaSpecified() As Boolean
        Get
            Return Me.tipoRectificativaFieldSpecified
        End Get
        Set
            ' The flag is XmlIgnore, so it never appears in the XML itself. The serializer reads
            ' it to decide whether to write TipoRectificativa and sets it to True when that
            ' element is present on input. Example: assigning TipoRectificativa while the flag is
            ' False writes no element; setting the flag to True makes the next serialization
            ' include it.
            Me.tipoRectificativaFieldSpecified = value
            Me.RaisePropertyChanged("TipoRectificativaSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=2),  _
     System.Xml.Serialization.XmlArrayItemAttribute("IDFacturaAgrupada", IsNullable:=false)>  _
    Public Property FacturasAgrupadas() As IDFacturaARType()
        Get
            Return Me.facturasAgrupadasField
        End Get
        Set
            Me.facturasAgrupadasField = value
            ' The serializer assigns the finished array through this setter while reading, so a
            ' single PropertyChanged fires per list rather than one per item.
            Me.RaisePropertyChanged("FacturasAgrupadas")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=3),  _
     System.Xml.Serialization.XmlArrayItemAttribute("IDFacturaRectificada", IsNullable:=false)>  _
    Public Property FacturasRectificadas() As IDFacturaARType()
        Get
            Return Me.facturasRectificadasField
        End Get
        Set
            Me.facturasRectificadasField = value
            Me.RaisePropertyChanged("FacturasRectificadas")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property ImporteRectificacion() As DesgloseRectificacionType
        Get
            Return Me.importeRectificacionField
        End Get
        Set
            Me.importeRectificacionField = value
            Me.RaisePropertyChanged("ImporteRectificacion")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property FechaOperacion() As String
        Get
            Return Me.fechaOperacionField
        End Get
        Set
            Me.fechaOperacionField = value
            Me.RaisePropertyChanged("FechaOperacion")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
    Public Property ClaveRegimenEspecialOTrascendencia() As IdOperacionesTrascendenciaTributariaType
        Get
            Return Me.claveRegimenEspecialOTrascendenciaField
        End Get
        Set
            Me.claveRegimenEspecialOTrascendenciaField = value
            ' Because there is no Specified flag, an unassigned key is written as the enum's zero
            ' value.
            Me.RaisePropertyChanged("ClaveRegimenEspecialOTrascendencia")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
    Public Property ClaveRegimenEspecialOTrascendenciaAdicional1() As IdOperacionesTrascendenciaTributariaType
        Get
            Return Me.claveRegimenEspecialOTrascendenciaAdicional1Field
        End Get
        Set
            Me.claveRegimenEspecialOTrascendenciaAdicional1Field = value
            Me.RaisePropertyChanged("ClaveRegimenEspecialOTrascendenciaAdicional1")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ClaveRegimenEspecialOTrascendenciaAdicional1Specified() As Boolean
        Get
            Return Me.claveRegimenEspecialOTrascendenciaAdicional1FieldSpecified
        End Get
        Set
            ' Set this flag together with ClaveRegimenEspecialOTrascendenciaAdicional1; the value
            ' alone is not written.
            Me.claveRegimenEspecialOTrascendenciaAdicional1FieldSpecified = value
            Me.RaisePropertyChanged("ClaveRegimenEspecialOTrascendenciaAdicional1Specified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
    Public Property ClaveRegimenEspecialOTrascendenciaAdicional2() As IdOperacionesTrascendenciaTributariaType
        Get
            Return Me.claveRegimenEspecialOTrascendenciaAdicional2Field
        End Get
        Set
            Me.claveRegimenEspecialOTrascendenciaAdicional2Field = value
            Me.RaisePropertyChanged("ClaveRegimenEspecialOTrascendenciaAdicional2")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ClaveRegimenEspecialOTrascendenciaAdicional2Specified() As Boolean
        Get
            Return Me.claveRegimenEspecialOTrascendenciaAdicional2FieldSpecified
        End Get
        Set
            ' The serializer checks each additional key's flag separately, so Adicional2 can be
            ' written while Adicional1 is absent; nothing here makes the first a precondition for
            ' the second.
            Me.claveRegimenEspecialOTrascendenciaAdicional2FieldSpecified = value
            Me.RaisePropertyChanged("ClaveRegimenEspecialOTrascendenciaAdicional2Specified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
    Public Property NumRegistroAcuerdoFacturacion() As String
        Get
            Return Me.numRegistroAcuerdoFacturacionField
        End Get
        Set
            ' String elements follow one rule: Nothing omits the element, and any other value is
            ' written verbatim.
            Me.numRegistroAcuerdoFacturacionField = value
            Me.RaisePropertyChanged("NumRegistroAcuerdoFacturacion")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
    Public Property BaseImponibleACoste() As String
        Get
            Return Me.baseImponibleACosteField
        End Get
        Set
            ' Order 11 places BaseImponibleACoste between ImporteTotal and DescripcionOperacion on
            ' output.
            Me.baseImponibleACosteField = value
            Me.RaisePropertyChanged("BaseImponibleACoste")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
    Public Property DescripcionOperacion() As String
        Get
            Return Me.descripcionOperacionField
        End Get
        Set
            Me.descripcionOperacionField = value
            Me.RaisePropertyChanged("DescripcionOperacion")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
    Public Property RefExterna() As String
        Get
            Return Me.refExternaField
        End Get
        Set
            ' RefExterna is the last plain string element; the optional enum and reference
            ' elements follow at Order 14 to 17.
            Me.refExternaField = value
            Me.RaisePropertyChanged("RefExterna")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("FacturaSimplificadaArticulos7.2_7.3", Order:=14)>  _
    Public Property FacturaSimplificadaArticulos72_73() As SimplificadaCualificadaType
        Get
            Return Me.facturaSimplificadaArticulos72_73Field
        End Get
        Set
            Me.facturaSimplificadaArticulos72_73Field = value
            Me.RaisePropertyChanged("FacturaSimplificadaArticulos72_73")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property FacturaSimplificadaArticulos72_73Specified() As Boolean
        Get
            Return Me.facturaSimplificadaArticulos72_73FieldSpecified
        End Get
        Set
            ' Same pattern as TipoRectificativaSpecified: the element named
            ' FacturaSimplificadaArticulos7.2_7.3 is written only while this flag is True.
            Me.facturaSimplificadaArticulos72_73FieldSpecified = value
            Me.RaisePropertyChanged("FacturaSimplificadaArticulos72_73Specified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=15)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(Order:=16)>  _
    Public Property RegPrevioGGEEoREDEMEoCompetencia() As RegPrevioGGEEoREDEMEoCompetenciaType
        Get
            Return Me.regPrevioGGEEoREDEMEoCompetenciaField
        End Get
        Set
            ' The value alone does not make the element appear;
            ' RegPrevioGGEEoREDEMEoCompetenciaSpecified must also be True.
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
            ' The serializer sets this flag to True while reading when the element is present, so
            ' after reading it tells whether the document contained the element.
            Me.regPrevioGGEEoREDEMEoCompetenciaFieldSpecified = value
            Me.RaisePropertyChanged("RegPrevioGGEEoREDEMEoCompetenciaSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=17)>  _
    Public Property Macrodato() As MacrodatoType
        Get
            Return Me.macrodatoField
        End Get
        Set
            ' Macrodato is the final element (Order 17) and, like the other optional enums,
            ' depends on its Specified flag.
            Me.macrodatoField = value
            Me.RaisePropertyChanged("Macrodato")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MacrodatoSpecified() As Boolean
        Get
            Return Me.macrodatoFieldSpecified
        End Get
        Set
            ' Setting only the flag, without assigning Macrodato, writes the enum's zero value.
            Me.macrodatoFieldSpecified = value
            Me.RaisePropertyChanged("MacrodatoSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' The four XmlInclude subclasses have no event of their own, so this single event reports
    ''' changes made through both base and derived setters.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Protected so derived classes can raise the shared event. It always passes Me, so the
        ' sender is the actual runtime instance, whether base or subclass.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

End Namespace
