' Groups into one serializable object the values for a payment-gateway operation on a comanda: the
' operation state, the comanda and its identifier, numeric terminal and employee values, the
' finishing type, flags, gateway type, amount, return URLs and invoicing data. Every property is a
' plain get/set over a private field, with no validation, no defaults and no link between
' properties. Keeping related values consistent is up to the code that fills the object.
' DatosInicioTransaccion nests the ResultadoIniciarTransaccion that holds the gateway-side
' transaction details.
Namespace Gestores_Resultados_PasarelasPago

    ''' <summary>
    ''' Formatter-based serialization copies the private backing fields. Every field type, including
    ''' Comanda, IdentificadorComanda, DatosClienteDePaso and ResultadoIniciarTransaccion, must
    ''' therefore be serializable, or serializing an instance fails at run time.
    ''' </summary>
    <Serializable()>
    Public Class ResultadoDameInformacionAsociada
#Region "Propiedades"
        ''' <summary>
        ''' Until it is assigned, Estado holds the enum's 0 value, so an unset result cannot be told
        ''' apart from a member with that value.
        ''' </summary>
        Private _Estado As Gestores_Respuestas_PasarelasPago.EstadoOperacion
        Public Property Estado As Gestores_Respuestas_PasarelasPago.EstadoOperacion
            Get
                Return _Estado
            End Get
            Set(ByVal value As Gestores_Respuestas_PasarelasPago.EstadoOperacion)
                _Estado = value
            End Set
        End Property

        ''' <summary>
        ''' Comanda and IdComanda are stored independently: setting one never updates the other, so
        ''' a caller that changes the comanda must also set its identifier.
        ''' </summary>
        Private _Comanda As CapaDatosProcesos.InterfacesComanda.Comanda
        Public Property Comanda As CapaDatosProcesos.InterfacesComanda.Comanda
            Get
                Return _Comanda
            End Get
            Set(ByVal value As CapaDatosProcesos.InterfacesComanda.Comanda)
                _Comanda = value
            End Set
        End Property

        Private _IdComanda As CapaDatosProcesos.InterfacesComanda.IdentificadorComanda
        Public Property IdComanda As CapaDatosProcesos.InterfacesComanda.IdentificadorComanda
            Get
                Return _IdComanda
            End Get
            Set(ByVal value As CapaDatosProcesos.InterfacesComanda.IdentificadorComanda)
                _IdComanda = value
            End Set
        End Property

        ''' <summary>
        ''' PerfilPlus, Terminal and Empleado are Decimal fields that default to 0, and nothing here
        ''' tells an unset value from a real 0.
        ''' </summary>
        Private _PerfilPlus As Decimal
        Public Property PerfilPlus As Decimal
            Get
                Return _PerfilPlus
            End Get
            Set(ByVal value As Decimal)
                _PerfilPlus = value
            End Set
        End Property

        Private _Terminal As Decimal
        Public Property Terminal As Decimal
            Get
                Return _Terminal
            End Get
            Set(ByVal value As Decimal)
                _Terminal = value
            End Set
        End Property

        Private _Empleado As Decimal
        Public Property Empleado As Decimal
            Get
                Return _Empleado
            End Get
            Set(ByVal value As Decimal)
                _Empleado = value
            End Set
        End Property

        ''' <summary>
        ''' Stored exactly as given; it holds the enum's 0 value if never set.
        ''' </summary>
        Private _TipoFinalizacion As OrderLineBuilderBase.EnumTipoFinalizacionComanda
        Public Property TipoFinalizacion As OrderLineBuilderBase.EnumTipoFinalizacionComanda
            Get
                Return _TipoFinalizacion
            End Get
            Set(ByVal value As OrderLineBuilderBase.EnumTipoFinalizacionComanda)
                _TipoFinalizacion = value
            End Set
        End Property

        ''' <summary>
        ''' SoloValidar and LanzarMensajeComandaAceptada default to False, and the class applies no
        ''' rule between them.
        ''' </summary>
        Private _SoloValidar As Boolean
        Public Property SoloValidar As Boolean
            Get
                Return _SoloValidar
            End Get
            Set(ByVal value As Boolean)
                _SoloValidar = value
            End Set
        End Property

        Private _LanzarMensajeComandaAceptada As Boolean
        Public Property LanzarMensajeComandaAceptada As Boolean
            Get
                Return _LanzarMensajeComandaAceptada
            End Get
            Set(ByVal value As Boolean)
                _LanzarMensajeComandaAceptada = value
            End Set
        End Property

        ''' <summary>
        ''' TipoPasarela is separate from DatosInicioTransaccion.PaymentGateway, and nothing keeps
        ''' the two in step.
        ''' </summary>
        Private _TipoPasarela As BrabeRo.WebLink_Comandos_InOut.EnumPaymentGatewayType
        Public Property TipoPasarela As BrabeRo.WebLink_Comandos_InOut.EnumPaymentGatewayType
            Get
                Return _TipoPasarela
            End Get
            Set(ByVal value As BrabeRo.WebLink_Comandos_InOut.EnumPaymentGatewayType)
                _TipoPasarela = value
            End Set
        End Property

        ''' <summary>
        ''' Importe is kept exactly as assigned, with no rounding or sign check: 12.345 stays
        ''' 12.345, and a negative amount is accepted.
        ''' </summary>
        Private _Importe As Decimal
        Public Property Importe As Decimal
            Get
                Return _Importe
            End Get
            Set(ByVal value As Decimal)
                _Importe = value
            End Set
        End Property


        ''' <summary>
        ''' The three return URL strings are Nothing until assigned, and no format check is applied
        ''' to them.
        ''' </summary>
        Private _UrlRetornoTPV As String
        Public Property UrlRetornoTPV As String
            Get
                Return _UrlRetornoTPV
            End Get
            Set(ByVal value As String)
                _UrlRetornoTPV = value
            End Set
        End Property

        Private _UrlRetornoCliente_OK As String
        Public Property UrlRetornoCliente_OK As String
            Get
                Return _UrlRetornoCliente_OK
            End Get
            Set(ByVal value As String)
                _UrlRetornoCliente_OK = value
            End Set
        End Property

        Private _UrlRetornoCliente_KO As String
        Public Property UrlRetornoCliente_KO As String
            Get
                Return _UrlRetornoCliente_KO
            End Get
            Set(ByVal value As String)
                _UrlRetornoCliente_KO = value
            End Set
        End Property

        Private _IsTesting As Boolean
        Public Property IsTesting As Boolean
            Get
                Return _IsTesting
            End Get
            Set(ByVal value As Boolean)
                _IsTesting = value
            End Set
        End Property

        ''' <summary>
        ''' IdFormaDePagoBDP is a Long that defaults to 0, unlike the Decimal-typed numeric fields
        ''' above.
        ''' </summary>
        Private _IdFormaDePagoBDP As Long
        Public Property IdFormaDePagoBDP As Long
            Get
                Return _IdFormaDePagoBDP
            End Get
            Set(ByVal value As Long)
                _IdFormaDePagoBDP = value
            End Set
        End Property

        Private _PagarAntesDeEnviarLaComandaACocina As Boolean
        Public Property PagarAntesDeEnviarLaComandaACocina As Boolean
            Get
                Return _PagarAntesDeEnviarLaComandaACocina
            End Get
            Set(ByVal value As Boolean)
                _PagarAntesDeEnviarLaComandaACocina = value
            End Set
        End Property

        ''' <summary>
        ''' Facturar is not linked to EmailEnvioFactura or DatosFraCli: setting it to True neither
        ''' requires nor fills either one, so callers must supply both.
        ''' </summary>
        Private _Facturar As Boolean
        Public Property Facturar As Boolean
            Get
                Return _Facturar
            End Get
            Set(ByVal value As Boolean)
                _Facturar = value
            End Set
        End Property

        Private _EmailEnvioFactura As String
        Public Property EmailEnvioFactura As String
            Get
                Return _EmailEnvioFactura
            End Get
            Set(ByVal value As String)
                _EmailEnvioFactura = value
            End Set
        End Property

        ''' <summary>
        ''' DatosFraCli stays Nothing until assigned, and the setter keeps the caller's reference,
        ''' so later changes to that object show through this property.
        ''' </summary>
        Private _DatosFraCli As PassThroughClientDocument.DatosClienteDePaso
        Public Property DatosFraCli As PassThroughClientDocument.DatosClienteDePaso
            Get
                Return _DatosFraCli
            End Get
            Set(ByVal value As PassThroughClientDocument.DatosClienteDePaso)
                _DatosFraCli = value
            End Set
        End Property

        ''' <summary>
        ''' Assigning stores a reference, so the ResultadoIniciarTransaccion object is shared with
        ''' whoever created it, and it is serialized together with this one.
        ''' </summary>
        Private _DatosInicioTransaccion As ResultadoIniciarTransaccion
        Public Property DatosInicioTransaccion As ResultadoIniciarTransaccion
            Get
                Return _DatosInicioTransaccion
            End Get
            Set(ByVal value As ResultadoIniciarTransaccion)
                _DatosInicioTransaccion = value
            End Set
        End Property

        ''' <summary>
        ''' NombreBeneficiario defaults to Nothing and is stored without trimming or length checks.
        ''' </summary>
        Private _NombreBeneficiario As String
        Public Property NombreBeneficiario As String
            Get
                Return _NombreBeneficiario
            End Get
            Set(ByVal value As String)
                _NombreBeneficiario = value
            End Set
        End Property
#End Region

    End Class

End Namespace
