''' <summary>
''' Holds one denomination of a cash device. Its value is an integer count of the smallest currency
''' unit, alongside unit counters for the total, cash entered, storage, stacker, float, alarms and
''' planned actions, plus flags and container IDs. Each Decimal property converts between a unit
''' count and an amount through the shared FactorConversionMoneda, which ClsConjuntoDinero sets to
''' 10 ^ decimals in its constructor, so that factor must be set before ValorDecimal or any amount
''' property is read or written. Two duplicating functions make detached copies: one for a process,
''' carrying a given count, and one carrying the stock counters.
''' </summary>
Public Class ClsDineroCajonAutomatico

    ''' <summary>
    ''' Value in the smallest currency unit: with 2 decimals (factor 100), a 0.50 coin holds 50.
    ''' ClsConjuntoDinero also matches denominations by this field when looking them up and
    ''' restoring backups.
    ''' </summary>
    Public ValorInteger As Integer

    Public TotalUds As Integer
    Public EntradaDineroUds As Integer
    Public TotalAlmacenUds As Integer
    Public TotalStackerUds As Integer
    Public FondoCajaUds As Integer
    Public AlarmaDeMinimoUds As Integer
    Public AlarmaDeMaximoUds As Integer
    Public AccionStackerUds As Integer
    Public ReponerFondoCajaUds As Integer
    Public Deshabilitar As Boolean

    ''' <summary>
    ''' Shared by every instance, so building a second ClsConjuntoDinero with a different number of
    ''' decimals changes the factor for every denomination already created.
    ''' </summary>
    Public Shared FactorConversionMoneda As Decimal

    Public Cobrable As Boolean
    Public Pagable As Boolean

    Public EsBillete As Boolean
    Public EsMoneda As Boolean

    Public Descriptor As String = ""

    ' El tipo de Deposito identificará el comportamiento del dinero, si se puede depositar manualmente o se puede
    Public Enum EnumTipoDeposito
        NiManualNiAutomatico = 0  'No definido
        SoloManual = 1            'Solo puede ser depositado manualmente (billetes).
        SoloAutomatico = 2        'Solo se deposita automáticamente (monedas)
        Manual_y_Automatico = 3   ' Se puede depositar tanto de forma manual como automática
    End Enum
    Public TipoDeposito As EnumTipoDeposito = EnumTipoDeposito.SoloAutomatico

    Public ID_ContainerSobrante As String = ""
    Public ID_ContainerAlmacen As String = ""


    '-- Crea un duplicado de la clase con el nuevo arqueo.
    Public Function DameDuplicadoParaProceso(Optional xTotalUds As Integer = 0) As ClsDineroCajonAutomatico
        ' Only identity, flags and container IDs are copied, and xTotalUds becomes TotalUds;
        ' storage, stacker, float, alarm and action counters start at zero, so callers set
        ' AccionStackerUds themselves when the list needs it.
        Dim m As ClsDineroCajonAutomatico

        'Añado campos asociados a la clase
        m = New ClsDineroCajonAutomatico With {
            .ValorInteger = ValorInteger,
            .TotalUds = xTotalUds,
            .Cobrable = Cobrable,
            .Pagable = Pagable,
            .EsBillete = EsBillete,
            .EsMoneda = EsMoneda,
            .Descriptor = Descriptor,
            .TipoDeposito = TipoDeposito,
            .ID_ContainerSobrante = ID_ContainerSobrante,
            .ID_ContainerAlmacen = ID_ContainerAlmacen
        }

        Return (m)
    End Function

    '-- Crea un duplicado de la clase.
    Public Function DameDuplicadoCopia() As ClsDineroCajonAutomatico
        ' Copies TotalUds, TotalStackerUds and TotalAlmacenUds but not EntradaDineroUds,
        ' FondoCajaUds, the alarm or action counters, or Deshabilitar, which all start at their
        ' defaults in the copy.
        Dim m As ClsDineroCajonAutomatico

        'Añado campos asociados a la clase
        m = New ClsDineroCajonAutomatico With {
            .ValorInteger = ValorInteger,
            .TotalUds = TotalUds,
            .TotalStackerUds = TotalStackerUds,
            .TotalAlmacenUds = TotalAlmacenUds,
            .Cobrable = Cobrable,
            .Pagable = Pagable,
            .EsBillete = EsBillete,
            .EsMoneda = EsMoneda,
            .Descriptor = Descriptor,
            .TipoDeposito = TipoDeposito,
            .ID_ContainerSobrante = ID_ContainerSobrante,
            .ID_ContainerAlmacen = ID_ContainerAlmacen
        }

        Return (m)
    End Function
   
    '-------------------------------------------
    '	V A L O R   M O N E D A
    '-------------------------------------------
    '-- El valor del objeto en son decimales
    Public Property ValorDecimal() As Decimal
        Get
            ' Integer divided by Decimal gives a Decimal: 50 / 100 = 0.5.
            Return (ValorInteger / FactorConversionMoneda)
        End Get
        Set(value As Decimal)
            ' Convert.ToInt32 rounds a non-whole product to the nearest even integer: 0.125 * 100
            ' = 12.5 is stored as 12.
            ValorInteger = Convert.ToInt32(value * FactorConversionMoneda)
        End Set
    End Property


    '-------------------------------------------
    '	C O N T A D O R E S
    '-------------------------------------------
    Public Property TotalDecimal() As Decimal
        Get
            ' Amount is units times smallest-unit value over the factor: 3 * 50 / 100 = 1.50.
            Return (TotalUds * ValorInteger / FactorConversionMoneda)
        End Get
        Set(value As Decimal)
            ' The amount is turned into smallest units, then integer-divided by the value,
            ' dropping any remainder: 1.70 with value 50 gives 170 \ 50 = 3 units. A ValorInteger
            ' of zero throws DivideByZeroException. The other amount setters follow the same
            ' pattern.
            TotalUds = CInt(value * FactorConversionMoneda) \ ValorInteger
        End Set
    End Property

    Public Property EntradaDineroDecimal() As Decimal
        Get
            Return (EntradaDineroUds * ValorInteger / FactorConversionMoneda)
        End Get
        Set(value As Decimal)
            EntradaDineroUds = CInt(value * FactorConversionMoneda) \ ValorInteger
        End Set
    End Property

    Public Property TotalAlmacenDecimal() As Decimal
        Get
            Return (TotalAlmacenUds * ValorInteger / FactorConversionMoneda)
        End Get
        Set(value As Decimal)
            TotalAlmacenUds = CInt(value * FactorConversionMoneda) \ ValorInteger
        End Set
    End Property

    Public Property TotalStackerDecimal() As Decimal
        Get
            Return (TotalStackerUds * ValorInteger / FactorConversionMoneda)
        End Get
        Set(value As Decimal)
            TotalStackerUds = CInt(value * FactorConversionMoneda) \ ValorInteger
        End Set
    End Property

    Public Property FondoCajaDecimal() As Decimal
        Get
            Return (FondoCajaUds * ValorInteger / FactorConversionMoneda)
        End Get
        Set(value As Decimal)
            FondoCajaUds = CInt(value * FactorConversionMoneda) \ ValorInteger
        End Set
    End Property
    '-------------------------------------------
    '	A lertas
    '-------------------------------------------
    Public Property AlarmaDeMinimoDecimal() As Decimal
        Get
            Return (AlarmaDeMinimoUds * ValorInteger / FactorConversionMoneda)
        End Get
        Set(value As Decimal)
            AlarmaDeMinimoUds = CInt(value * FactorConversionMoneda) \ ValorInteger
        End Set
    End Property

    Public Property AlarmaDeMaximoDecimal() As Decimal
        Get
            Return (AlarmaDeMaximoUds * ValorInteger / FactorConversionMoneda)
        End Get
        Set(value As Decimal)
            AlarmaDeMaximoUds = CInt(value * FactorConversionMoneda) \ ValorInteger
        End Set
    End Property

    '-------------------------------------------
    '	Z. Acciones en el stacker, relleno de almacen y fondoCaja
    '-------------------------------------------

    Public Property EnviarStackerDecimal() As Decimal
        Get
            ' Amount of the planned stacker action; whether AccionStackerUds counts units taken or
            ' units kept depends on the mode ClsConjuntoDinero used to fill it.
            Return (AccionStackerUds * ValorInteger / FactorConversionMoneda)
        End Get
        Set(value As Decimal)
            AccionStackerUds = CInt(value * FactorConversionMoneda) \ ValorInteger
        End Set
    End Property

    Public Property ReponerFondoCajaDecimal() As Decimal
        Get
            ' Amount that must come back from the stacker to reach the float, converted with the
            ' same formula.
            Return (ReponerFondoCajaUds * ValorInteger / FactorConversionMoneda)
        End Get
        Set(value As Decimal)
            ReponerFondoCajaUds = CInt(value * FactorConversionMoneda) \ ValorInteger
        End Set
    End Property

End Class
