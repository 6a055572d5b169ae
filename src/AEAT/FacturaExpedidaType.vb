' Describes an issued invoice for XmlSerializer by adding nine elements, Order 0 to 8, to the
' common invoice fields inherited from FacturaType. A caller fills the properties and the
' serializer writes them in that order, and when parsing it fills them the same way. Five of these
' elements are optional. Each of those is paired with an XmlIgnore'd Specified boolean that the
' serializer checks before writing the element and sets when it reads one. Every setter stores its
' value and then calls the inherited RaisePropertyChanged, so listeners on the base
' PropertyChanged event also see changes made here.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace SuministroFactEmitidas

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/SuministroInformacion.xsd")>  _
    Public Class FacturaExpedidaType
        Inherits FacturaType

        ''' <summary>
        ''' Nothing leaves out the DatosInmueble wrapper altogether. Each array entry becomes one
        ''' DetalleInmueble child, and because IsNullable is false, a Nothing entry is skipped
        ''' rather than written as a nil element.
        ''' </summary>
        Private datosInmuebleField() As DatosInmuebleType

        ''' <summary>
        ''' Held as text, so the amount reaches the XML exactly as stored. Nothing in this class
        ''' parses, rounds or formats it, and Nothing omits the element.
        ''' </summary>
        Private importeTransmisionInmueblesSujetoAIVAField As String

        Private emitidaPorTercerosODestinatarioField As EmitidaPorTercerosType

        ''' <summary>
        ''' Stays False until someone sets it. While False, the serializer skips
        ''' EmitidaPorTercerosODestinatario even if the field above holds a value; after parsing, it
        ''' is True only when that element was present.
        ''' </summary>
        Private emitidaPorTercerosODestinatarioFieldSpecified As Boolean

        Private facturacionDispAdicionalTerceraYsextayDelMercadoOrganizadoDelGasField As EmitidaPorTercerosType

        ''' <summary>
        ''' Gates the Order 3 element the same way: assigning its value without raising this flag
        ''' produces no element.
        ''' </summary>
        Private facturacionDispAdicionalTerceraYsextayDelMercadoOrganizadoDelGasFieldSpecified As Boolean

        Private variosDestinatariosField As VariosDestinatariosType

        ''' <summary>
        ''' Gate for VariosDestinatarios under the same rule: the value and the flag must both be
        ''' set for the element to appear.
        ''' </summary>
        Private variosDestinatariosFieldSpecified As Boolean

        Private cuponField As CuponType

        ''' <summary>
        ''' Example: assigning a CuponType while this flag stays False serializes no Cupon element.
        ''' </summary>
        Private cuponFieldSpecified As Boolean

        Private facturaSinIdentifDestinatarioAritculo61dField As CompletaSinDestinatarioType

        ''' <summary>
        ''' Gate for the Order 6 element whose XML name contains dots; it follows the same rule as
        ''' the other Specified flags.
        ''' </summary>
        Private facturaSinIdentifDestinatarioAritculo61dFieldSpecified As Boolean

        ''' <summary>
        ''' Has no Specified partner, so whether Contraparte appears depends on its value alone.
        ''' </summary>
        Private contraparteField As PersonaFisicaJuridicaType

        ''' <summary>
        ''' Holds the breakdown wrapper, whose single Item decides which of two element names is
        ''' written. Like Contraparte, it has no Specified flag.
        ''' </summary>
        Private tipoDesgloseField As FacturaExpedidaTypeTipoDesglose

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("DetalleInmueble", IsNullable:=false)>  _
        Public Property DatosInmueble() As DatosInmuebleType()
            Get
                Return Me.datosInmuebleField
            End Get
            Set
                Me.datosInmuebleField = value
                ' Goes through the inherited protected helper because a derived class cannot
                ' RaiseEvent the base class's event itself. It fires on every assignment, even
                ' when the new value equals the old one.
                Me.RaisePropertyChanged("DatosInmueble")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property ImporteTransmisionInmueblesSujetoAIVA() As String
            Get
                Return Me.importeTransmisionInmueblesSujetoAIVAField
            End Get
            Set
                Me.importeTransmisionInmueblesSujetoAIVAField = value
                ' The literal must match the property name exactly. Renaming the property without
                ' updating this string sends listeners a name that no longer exists.
                Me.RaisePropertyChanged("ImporteTransmisionInmueblesSujetoAIVA")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property EmitidaPorTercerosODestinatario() As EmitidaPorTercerosType
            Get
                Return Me.emitidaPorTercerosODestinatarioField
            End Get
            Set
                Me.emitidaPorTercerosODestinatarioField = value
                Me.RaisePropertyChanged("EmitidaPorTercerosODestinatario")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property EmitidaPorTercerosODestinatarioSpecified() As Boolean
            Get
                Return Me.emitidaPorTercerosODestinatarioFieldSpecified
            End Get
            Set
                Me.emitidaPorTercerosODestinatarioFieldSpecified = value
                ' Changing a flag raises its own notification under the Specified name, so code
                ' that sets a value and then its flag produces two separate events.
                Me.RaisePropertyChanged("EmitidaPorTercerosODestinatarioSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property FacturacionDispAdicionalTerceraYsextayDelMercadoOrganizadoDelGas() As EmitidaPorTercerosType
            Get
                Return Me.facturacionDispAdicionalTerceraYsextayDelMercadoOrganizadoDelGasField
            End Get
            Set
                Me.facturacionDispAdicionalTerceraYsextayDelMercadoOrganizadoDelGasField = value
                Me.RaisePropertyChanged("FacturacionDispAdicionalTerceraYsextayDelMercadoOrganizadoDelGas")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property FacturacionDispAdicionalTerceraYsextayDelMercadoOrganizadoDelGasSpecified() As Boolean
            Get
                Return Me.facturacionDispAdicionalTerceraYsextayDelMercadoOrganizadoDelGasFieldSpecified
            End Get
            Set
                Me.facturacionDispAdicionalTerceraYsextayDelMercadoOrganizadoDelGasFieldSpecified = value
                Me.RaisePropertyChanged("FacturacionDispAdicionalTerceraYsextayDelMercadoOrganizadoDelGasSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property VariosDestinatarios() As VariosDestinatariosType
            Get
                Return Me.variosDestinatariosField
            End Get
            Set
                Me.variosDestinatariosField = value
                Me.RaisePropertyChanged("VariosDestinatarios")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property VariosDestinatariosSpecified() As Boolean
            Get
                Return Me.variosDestinatariosFieldSpecified
            End Get
            Set
                Me.variosDestinatariosFieldSpecified = value
                Me.RaisePropertyChanged("VariosDestinatariosSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property Cupon() As CuponType
            Get
                Return Me.cuponField
            End Get
            Set
                Me.cuponField = value
                Me.RaisePropertyChanged("Cupon")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CuponSpecified() As Boolean
            Get
                Return Me.cuponFieldSpecified
            End Get
            Set
                Me.cuponFieldSpecified = value
                Me.RaisePropertyChanged("CuponSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("FacturaSinIdentifDestinatarioAritculo6.1.d", Order:=6)>  _
        Public Property FacturaSinIdentifDestinatarioAritculo61d() As CompletaSinDestinatarioType
            Get
                ' The attribute above names the XML element
                ' FacturaSinIdentifDestinatarioAritculo6.1.d, which no VB identifier can spell
                ' because of the dots. Renaming this property leaves the XML unchanged, but
                ' editing that attribute string changes it.
                Return Me.facturaSinIdentifDestinatarioAritculo61dField
            End Get
            Set
                Me.facturaSinIdentifDestinatarioAritculo61dField = value
                Me.RaisePropertyChanged("FacturaSinIdentifDestinatarioAritculo61d")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property FacturaSinIdentifDestinatarioAritculo61dSpecified() As Boolean
            Get
                Return Me.facturaSinIdentifDestinatarioAritculo61dFieldSpecified
            End Get
            Set
                Me.facturaSinIdentifDestinatarioAritculo61dFieldSpecified = value
                Me.RaisePropertyChanged("FacturaSinIdentifDestinatarioAritculo61dSpecified")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
        Public Property TipoDesglose() As FacturaExpedidaTypeTipoDesglose
            Get
                Return Me.tipoDesgloseField
            End Get
            Set
                Me.tipoDesgloseField = value
                ' TipoDesglose is the last element, Order 8, in this class's sequence. The Order
                ' values, not the declaration positions, fix the output order.
                Me.RaisePropertyChanged("TipoDesglose")
            End Set
        End Property
    End Class
End Namespace
