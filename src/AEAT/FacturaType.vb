' Models the invoice fields shared by issued and received invoices as an ordered XML element
' sequence for XmlSerializer; FacturaExpedidaType builds on this class. Each property stores into
' a private field and then raises PropertyChanged through RaisePropertyChanged, which derived
' classes call too, so one event covers the whole object. Element order is fixed by the Order
' values 0 to 17. Optional elements are paired with an XmlIgnore'd Specified boolean that the
' serializer reads to decide whether to write the element and sets when it parses one. The
' XmlInclude attributes let a member typed FacturaType hold either derived type, with the runtime
' type recorded in the XML.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace SuministroFactEmitidas

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/SuministroInformacion.xsd"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(FacturaRecibidaType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(FacturaExpedidaType))>  _
    Public Class FacturaType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Has no Specified partner, so unlike TipoRectificativa, this element's presence depends
        ''' on its value alone.
        ''' </summary>
        Private tipoFacturaField As ClaveTipoFacturaType

        Private tipoRectificativaField As ClaveTipoRectificativaType

        ''' <summary>
        ''' Starts False, and TipoRectificativa is written only while this is True. Setting the kind
        ''' without this flag drops it from the XML, and parsing sets the flag True only if the
        ''' element was read.
        ''' </summary>
        Private tipoRectificativaFieldSpecified As Boolean

        ''' <summary>
        ''' Both arrays hold IDFacturaARType items but are told apart by their item element names:
        ''' IDFacturaAgrupada here and IDFacturaRectificada below. Nothing omits the wrapper.
        ''' </summary>
        Private facturasAgrupadasField() As IDFacturaARType

        Private facturasRectificadasField() As IDFacturaARType

        Private importeRectificacionField As DesgloseRectificacionType

        ''' <summary>
        ''' Held as text and written verbatim; this class does no date parsing, checking or
        ''' formatting.
        ''' </summary>
        Private fechaOperacionField As String

        ''' <summary>
        ''' The main key has no flag, while the two additional keys at Order 7 and 8 each carry
        ''' their own. Because each flag is checked on its own, the second additional key can be
        ''' emitted without the first.
        ''' </summary>
        Private claveRegimenEspecialOTrascendenciaField As IdOperacionesTrascendenciaTributariaType

        Private claveRegimenEspecialOTrascendenciaAdicional1Field As IdOperacionesTrascendenciaTributariaType

        Private claveRegimenEspecialOTrascendenciaAdicional1FieldSpecified As Boolean

        Private claveRegimenEspecialOTrascendenciaAdicional2Field As IdOperacionesTrascendenciaTributariaType

        Private claveRegimenEspecialOTrascendenciaAdicional2FieldSpecified As Boolean

        ''' <summary>
        ''' Plain text with no Specified flag. Nothing omits the element, and any other string is
        ''' written as given.
        ''' </summary>
        Private numRegistroAcuerdoFacturacionField As String

        ''' <summary>
        ''' Amounts are strings, so "100.00" is emitted character for character, and so would
        ''' "100,00" be. No culture conversion or rounding is applied here.
        ''' </summary>
        Private importeTotalField As String

        Private baseImponibleACosteField As String

        Private descripcionOperacionField As String

        Private refExternaField As String

        Private facturaSimplificadaArticulos72_73Field As SimplificadaCualificadaType

        ''' <summary>
        ''' Same gate as the other Specified flags, this time for the element whose XML name
        ''' contains dots.
        ''' </summary>
        Private facturaSimplificadaArticulos72_73FieldSpecified As Boolean

        Private entidadSucedidaField As PersonaFisicaJuridicaUnicaESType

        Private regPrevioGGEEoREDEMEoCompetenciaField As RegPrevioGGEEoREDEMEoCompetenciaType

        Private regPrevioGGEEoREDEMEoCompetenciaFieldSpecified As Boolean

        Private macrodatoField As MacrodatoType

        ''' <summary>
        ''' Macrodato follows the same pairing as RegPrevioGGEEoREDEMEoCompetencia: the field and
        ''' its flag must both be set for output.
        ''' </summary>
        Private macrodatoFieldSpecified As Boolean

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property TipoFactura() As ClaveTipoFacturaType
            Get
                Return Me.tipoFacturaField
            End Get
            Set
                Me.tipoFacturaField = value
                ' The event fires after the field is stored, so a handler that reads TipoFactura
                ' sees the new value. There is no equality check, so reassigning the same value
                ' still notifies.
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
                Me.tipoRectificativaFieldSpecified = value
                ' Flag changes notify under their own name, separately from the notification for
                ' the value they gate.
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
                ' Only assigning a new array notifies. Replacing an entry inside the current array
                ' changes the XML output but raises no event.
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
                Me.claveRegimenEspecialOTrascendenciaAdicional2FieldSpecified = value
                ' Example: with Adicional2Specified True and Adicional1Specified False, only the
                ' Order 8 element is written, and the Order 7 key is skipped even if its field
                ' holds a value.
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
                ' ImporteTotal at Order 10 is written before BaseImponibleACoste at Order 11
                ' because Order, not the position of the declaration, fixes the sequence.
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
                Me.refExternaField = value
                Me.RaisePropertyChanged("RefExterna")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("FacturaSimplificadaArticulos7.2_7.3", Order:=14)>  _
        Public Property FacturaSimplificadaArticulos72_73() As SimplificadaCualificadaType
            Get
                ' The attribute names the element FacturaSimplificadaArticulos7.2_7.3, which a VB
                ' identifier cannot spell. The property name can change freely, but the attribute
                ' string is what the XML carries.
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
                Me.facturaSimplificadaArticulos72_73FieldSpecified = value
                Me.RaisePropertyChanged("FacturaSimplificadaArticulos72_73Specified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=15)>  _
        Public Property EntidadSucedida() As PersonaFisicaJuridicaUnicaESType
            Get
                ' Has no flag, so EntidadSucedida is written or omitted by its value alone.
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
                Me.regPrevioGGEEoREDEMEoCompetenciaField = value
                ' Stored and announced without consulting
                ' RegPrevioGGEEoREDEMEoCompetenciaSpecified; nothing in this class reads that flag
                ' apart from its own getter.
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
                Me.macrodatoFieldSpecified = value
                ' Like the other Specified setters, this one leaves Macrodato itself untouched, so
                ' the flag and the value stay independent.
                Me.RaisePropertyChanged("MacrodatoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' FacturaExpedidaType declares no event of its own and raises this one through the helper
        ''' below, so subscribing here covers changes made at both levels.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected because VB lets only the declaring class RaiseEvent an event; derived classes
        ''' reach it through this method.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Handlers run synchronously inside the calling setter, before it returns, and with
            ' none attached RaiseEvent does nothing.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
