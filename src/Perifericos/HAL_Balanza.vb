Option Strict Off
Option Explicit On

Imports System.Windows.Forms
Imports Perifericos.HAL_DisplayBase
Public Class HAL_Balanza
	Implements IDisposable

    Public Enum TipoBalanzaEnlazada As Short
        Ninguno = 0
        Serie = 1
        BalanzaPC_POSforNET = 2
        BalanzaPC_Epelsa = 3
        BalanzaPC_Ipesa = 4
        Homologada = 5
        BalanzaPC_DibalCS = 6
    End Enum

    Public Enum TipoBalanzaPC As Short
        Ninguno = 0
        Dibal = 1
        Epelsa = 2
        Ipesa = 3
        Homologada = 4
        DibalScaleConnector = 5
    End Enum

    Public Event Mensaje(ByVal s As String)
    Public Event MensajeSiNo(ByVal s As String, ByRef resp As Boolean)

    Public AvisoPeso1kg As Boolean
    Public HacerLog As Boolean

    Protected mPesoLeido As Decimal
    Protected mPesoObtenidoConPLU As Boolean
    Protected mPesoObtenidoConTecla As Boolean
    Protected mBalanzaActiva As Boolean
    ''' <summary>
    ''' These fields are Shared, so the PC-scale flag, its type and its object are one state for
    ''' every instance.
    ''' </summary>
    Protected Shared mSoyBalanzaPC As Boolean
    Protected Shared mTipoBalanzaPC As TipoBalanzaPC
    Protected Shared mObjetoBalanzaPC As HAL_Balanza

    Protected mUnidadPesajePeso, mUnidadPesajeUnit, mUnidadPesaje, mMoneda As String   'kg
    Protected mDecimalesTara, mDecimalesPeso, mDecimalesMoneda As Integer       '3
    ''' <summary>
    ''' This collects one line per setting that disagrees with metrology; empty means everything
    ''' matched.
    ''' </summary>
    Protected mErrorInicializacion As String = "" 'SI HAY DESCUADRE CON METROLOGIA, PONEMOS AQUI EL MENSAJE DE ERROR

    ''' <summary>
    ''' Every setting is copied from zMetrologia, so the metrology check finds no mismatch unless a
    ''' derived class changes these fields first.
    ''' </summary>
    Public Sub New()
        mUnidadPesajePeso = zMetrologia.UnidadPesajePeso
        mUnidadPesajeUnit = zMetrologia.UnidadPesajeUnit
        mUnidadPesaje = ""
        mMoneda = zMetrologia.Moneda
        mDecimalesTara = zMetrologia.DecimalesTara
        mDecimalesPeso = zMetrologia.DecimalesPeso
        mDecimalesMoneda = zMetrologia.DecimalesMoneda
    End Sub

    Protected Sub zComprobacionMetrologica()
        'COMPROBAR QUE CN EL DEFAULT DE ESTA DLL, IE EN CONFIG, LA FORMA DE PESO, UD UNIDADES Y CURRENCY COINCIDE CON PVP.EXE
        zComprobacionMetrologicaUnit(Traducs.Traduc(3694), mUnidadPesajePeso, zMetrologia.UnidadPesajePeso)
        zComprobacionMetrologicaUnit(Traducs.Traduc(3695), mUnidadPesajeUnit, zMetrologia.UnidadPesajeUnit)
        zComprobacionMetrologicaUnit(Traducs.Traduc(3697), mMoneda, zMetrologia.Moneda)
        zComprobacionMetrologicaUnit(Traducs.Traduc(3698), mDecimalesTara.ToString, zMetrologia.DecimalesTara.ToString)
        zComprobacionMetrologicaUnit(Traducs.Traduc(3699), mDecimalesPeso.ToString, zMetrologia.DecimalesPeso.ToString)
        zComprobacionMetrologicaUnit(Traducs.Traduc(3700), mDecimalesMoneda.ToString, zMetrologia.DecimalesMoneda.ToString)
    End Sub

    Protected Sub zComprobacionMetrologicaUnit(ByVal sMsg As String, ByVal UdA As String, ByVal UdB As String)
        If UdA <> UdB Then
            If mErrorInicializacion <> "" Then mErrorInicializacion &= vbCrLf
            ' sMsg is a format string: {0} receives this scale's value and {1} the metrology
            ' value. Messages are joined with a line break, so every mismatch is reported.
            mErrorInicializacion &= String.Format(sMsg, UdA, UdB)
        End If
    End Sub

    Public Overridable Function MetrologiaEsActiva() As Boolean
        Return False
    End Function

    Public Overridable Function MetrologiaScaleType() As String
        Return ""
    End Function

    Public Overridable Function MetrologiaConection() As String
        Return ""
    End Function

    Public Overridable Function MetrologiaCertificate() As String
        Return ""
    End Function

    Public Overridable Function MetrologiaChecksumTeorico() As String
        Return ""
    End Function

    Public Overridable Function MetrologiaChecksumCalculado() As String
        Return ""
    End Function

    Public Overridable Sub Configurar(ByVal sCom As String)

    End Sub

    Public Overridable Sub MostrarDisplay()
    End Sub

    Public Overridable Sub OcultarDisplay()
    End Sub

    Public Overridable Sub PosicionDisplay(ByVal left As Integer, ByVal top As Integer)
    End Sub

    Public Overridable Sub InicializaModoPesado()
        mPesoObtenidoConPLU = False
        mPesoObtenidoConTecla = False
    End Sub

    ''' <summary>
    ''' True only after weighing by PLU or by key since the last InicializaModoPesado, which
    ''' VenderPLU and PesarConTecla call first.
    ''' </summary>
    Public Overridable Function HePesado() As Boolean
        Return mPesoObtenidoConPLU OrElse mPesoObtenidoConTecla
    End Function

    Protected Overridable Sub LiberarRecursos()
    End Sub
    Protected Overridable Function LeerPesoProceso(Optional ByVal Precio As Decimal = 0) As Boolean
        Return False
    End Function
    Protected Overridable Function DispositivoInicializar() As Boolean
        Return True 'True = ok
    End Function
    Protected Overridable Sub DispositivoFinalizar()
    End Sub

    ''' <summary>
    ''' The base returns False, so weighing an item on a PC scale fails unless a derived class
    ''' overrides this.
    ''' </summary>
    Protected Overridable Function BalanzaPC_Pesar(ByVal NumEmpleado As Decimal, ByVal Descripcion As String, ByVal Precio As Decimal,
                                 ByRef Peso As Decimal, ByRef Tara As Decimal, ByRef TaraPrefijada As Boolean, ByRef Importe As Decimal) As Boolean
        Return False
    End Function

    Protected Overridable Function BalanzaPC_Unitario(ByVal NumEmpleado As Decimal, ByVal DescripcionPlu As String,
                                 ByVal PrecioPlu As Decimal, ByVal UnidadesPlu As Integer, ByRef Unidades As Decimal,
                                 ByRef Importe As Decimal) As Boolean
        Return False
    End Function

    Public Overridable Sub BalanzaPC_TararDesdePlato()
    End Sub

    Public Overridable Sub BalanzaPC_TaraNumerica(ByRef Tara As Decimal)
    End Sub

    Public Overridable Sub BalanzaPC_FijarTara()
    End Sub
    Public Overridable Sub BalanzaPC_BorrarTara()
    End Sub
    Public Overridable Sub BalanzaPC_PesoCero()
    End Sub
    Public Overridable Function BalanzaPC_InicializarDisplayBalanza() As Boolean
        Return False 'true si todo ok
    End Function
    Public Overridable Sub BalanzaPC_Desbloquear(ByVal InicializarDisplay As Boolean)
    End Sub
    Public Overridable Function BalanzaPC_DameCajonAsociado(ByVal drImpresora As DataRow) As HAL_CajonBase
        Return Nothing
    End Function
    Public Overridable Sub BalanzaPC_ImprimirFicheroBMP(ByVal ficheroBMP As String, ByVal etiquetadora As Boolean)
    End Sub
    Protected frmMetrologico As Form
    Protected frmMetrologicoBase As Form
    ''' <summary>
    ''' The base form is stored only when a metrological form already exists; otherwise the call has
    ''' no effect.
    ''' </summary>
    Public Overridable Sub BalanzaPC_EstablecerFormularioBase(ByVal frmBase As Form)
        If frmMetrologico IsNot Nothing Then
            frmMetrologicoBase = frmBase
        End If
    End Sub
    Public DisplayAsociado As HAL_DisplayBase

    Public Overridable Sub FinalizarDocumento(ByVal NumEmpleado As Decimal, ByVal NumImpresora As Integer)
    End Sub

    ''' <summary>
    ''' A failed read raises the generic Mensaje text. Derived classes supply the read itself
    ''' through LeerPesoProceso.
    ''' </summary>
    Public Function LeerPeso(Optional ByVal Precio As Decimal = 0) As Boolean
        ' The reading is cleared first, so a failed or skipped read leaves DamePeso at 0.
        mPesoLeido = 0
        ' When initialisation fails, DispositivoFinalizar is not called. Once initialisation
        ' succeeds, it runs whatever the read returns.
        If Not DispositivoInicializar() Then Return False
        Dim ret = LeerPesoProceso(Precio)
        DispositivoFinalizar()
        If Not ret Then
            LanzarMensaje(Traducs.Traduc(3701))
        End If
        Return ret
    End Function

    Public Function DamePeso() As Decimal
        Return mPesoLeido
    End Function

    Protected mIdentificadorPesaje As String = ""
    Public Function IdentificadorPesaje() As String
        Return mIdentificadorPesaje
    End Function

    ''' <summary>
    ''' Dado el descriptor, precio y unidades de un producto, solicita el peso y da el importe, o bien lo calcula
    ''' si no usa balanza.
    ''' </summary>
    ''' <param name="DescripcionPlu">Solo si se usa balanza PC. Si el precio lo entra el usuario pasar Nothing</param>
    ''' <param name="PrecioPlu"></param>
    ''' <param name="UnidadesPlu">Peso si es de peso, o unidades. Si es unitario y el peso lo entra el usuario, valdrá 1.
    ''' Si estaba prefijado, pasar 0, y será el que se devuelva</param>
    ''' <param name="Tara">En &lt;-Solo si se usa balanza PC PC-&gt; Se debe proporcionar la tara prefijada para calcular el neto.
    '''  Se devuelve la tara obtenida. En PC, si se pesa con tara prefijada se devuelve la tara prefijada.
    ''' Si no se usa balanza, se devuelve la tara prefijada 
    ''' </param>
    ''' <param name="TaraPrefijada">Solo si se usa balanza PC</param>
    ''' <param name="Importe"></param>
    ''' <param name="HePesado"></param>
    ''' <param name="UdsFijas">Solo si se usa balanza PC</param>
    ''' <param name="EsDePeso"></param>
    ''' <param name="NumEmpleado"></param>
    ''' <param name="Devolucion">No hace falta pasar la segurida de altas porque realiza el proceso sin ningun permiso</param>
    ''' <returns></returns>
    Public Function VenderPLU(ByVal NumEmpleado As Decimal, ByVal EsDePeso As Boolean, ByVal DescripcionPlu As String, ByVal PrecioPlu As Decimal,
                              ByVal UdsFijas As Boolean, ByRef UnidadesPlu As Decimal, ByRef Tara As Decimal,
                              ByRef TaraPrefijada As Boolean, ByRef Importe As Decimal, ByRef HePesado As Boolean,
                              ByVal Devolucion As Boolean, Optional ByVal VenderArtPesoSinBalanza As Boolean = False) As Boolean
        HePesado = False
        InicializaModoPesado()
        ' The PC scale takes only whole unit counts. For example, 2.5 fails because it differs
        ' from Math.Truncate(2.5) = 2. This runs before the Devolucion branch, so it applies to
        ' returns as well.
        If SoyBalanzaPC() AndAlso Not EsDePeso Then
            If UnidadesPlu <> Math.Truncate(UnidadesPlu) Then
                LanzarMensaje(Traducs.Traduc(3754))
                Return False
            End If
            ' Epelsa accepts at most 99 units, so 100 is refused here with a message.
            If TipoDeBalanzaPC() = HAL_Balanza.TipoBalanzaPC.Epelsa AndAlso UnidadesPlu > 99 Then
                'SÓLO PONGO EL MENSAJE SI ES EPELSA, EN DIBAL, YA DA UN MENSAJE ESPECIFICANDO
                LanzarMensaje(Traducs.Traduc(13894))
                Return False
            End If
        End If
        ' Returns are accepted here, before any check that a scale is active and before any
        ' reading, so a return never weighs.
        If Devolucion Then 'No es de peso
            Return True
        ElseIf VenderArtPesoSinBalanza Then
            ' Selling without a scale turns the rule around on the fraction. A weighed item needs
            ' a fractional quantity: 1.250 passes, while 2 is rejected. A unit item must be whole:
            ' 3 passes, while 2.5 is rejected.
            Dim defaultValue As Decimal = Math.Truncate(UnidadesPlu)
            If EsDePeso Then
                If UnidadesPlu - defaultValue = 0 Then
                    LanzarMensaje(Traducs.Traduc(21181))
                    Return False
                End If
            Else
                If UnidadesPlu - defaultValue <> 0 Then
                    LanzarMensaje(Traducs.Traduc(21182))
                    Return False
                End If
            End If
            Return True
        ElseIf EsDePeso AndAlso Not mBalanzaActiva Then
            LanzarMensaje(Traducs.Traduc(3756))
            Return False
        ElseIf Not EsDePeso AndAlso Not mBalanzaActiva Then
            'NO ES DE PESO Y NO HAY BALANZA ACTIVA
            Return True
        ElseIf mSoyBalanzaPC AndAlso EsDePeso Then
            If UnidadesPlu <> 1 Then
                LanzarMensaje(Traducs.Traduc(3757))
                Return False
            End If
        End If
        If Not mSoyBalanzaPC Then
            If EsDePeso Then ' Peso con balanza serie.
                ' With fixed units the caller's quantity is kept, yet the item still counts as
                ' weighed.
                If Not UdsFijas Then
                    If Not LeerPeso(PrecioPlu) Then Return False
                    ' A zero reading cancels the sale without a message of its own. This differs
                    ' from the PC path below, which explains the zero weight.
                    If mPesoLeido = 0 Then Return False
                    ' An exact reading of 1 is always logged. The yes/no question is asked only
                    ' when AvisoPeso1kg is set, and a "no" cancels the sale.
                    If mPesoLeido = 1 Then
                        zLogPerifericos.Add("PESO 1kg Balanza serie")
                        If AvisoPeso1kg Then
                            If Not LanzarMensajeSiNo(Traducs.Traduc(15496)) Then Return False
                        End If
                    End If
                    UnidadesPlu = mPesoLeido
                End If
                mPesoObtenidoConPLU = True
                HePesado = True
            End If
        Else
            ' DE PESO Y BALANZA PC
            If EsDePeso Then
                If Not BalanzaPC_Pesar(NumEmpleado, DescripcionPlu, PrecioPlu, UnidadesPlu, Tara, TaraPrefijada, Importe) Then Return False
                ' A PC scale that reports zero weight cancels the sale, with an explanation added
                ' to the message.
                If UnidadesPlu = 0 Then
                    LanzarMensaje(Traducs.Traduc(3866) + vbCrLf + vbCrLf + Traducs.Traduc(17439))
                    Return False
                End If
                If UnidadesPlu = 1 Then
                    zLogPerifericos.Add("PESO 1kg BalanzaPC")
                    If AvisoPeso1kg Then
                        If Not LanzarMensajeSiNo(Traducs.Traduc(15497)) Then Return False
                    End If
                End If
                mPesoObtenidoConPLU = True
                HePesado = True
            Else
                ' UNITARIO PERO CON BALANZA PC
                If Not BalanzaPC_Unitario(NumEmpleado, DescripcionPlu, PrecioPlu, CType(UnidadesPlu, Integer), UnidadesPlu, Importe) Then Return False
            End If
        End If
        Return True
    End Function

    Public Function PesarConTecla(ByRef HePesado As Boolean) As Boolean
        HePesado = False
        InicializaModoPesado()
        ' With no active scale, the key succeeds but reports that nothing was weighed.
        If Not mBalanzaActiva Then Return True
        If Not mSoyBalanzaPC Then
            If Not LeerPeso() Then Return False
            mPesoObtenidoConTecla = True
            HePesado = True
        Else
            ' A PC scale cannot be read by key; the request is refused with a message.
            LanzarMensaje(Traducs.Traduc(3786))
            Return False
        End If
        Return True
    End Function

    Protected Sub LanzarMensaje(ByVal s As String, Optional ByVal HazLog As Boolean = False)
        RaiseEvent Mensaje(s)
        If HazLog Then zLogPerifericos.Add(s)
    End Sub

    Protected Function LanzarMensajeSiNo(ByVal s As String, Optional ByVal HazLog As Boolean = False) As Boolean
        ' The answer starts as True, so with no MensajeSiNo handler every question counts as
        ' answered yes.
        Dim resp As Boolean = True
        RaiseEvent MensajeSiNo(s, resp)
        If HazLog Then zLogPerifericos.Add(s & " -> " & CStr(IIf(resp, "Sí", "No")))
        Return resp
    End Function

    Public ReadOnly Property BalanzaActiva() As Boolean
        Get
            BalanzaActiva = mBalanzaActiva
        End Get
    End Property

    Public ReadOnly Property UnidadPesaje() As String
        Get
            UnidadPesaje = mUnidadPesaje
        End Get
    End Property

    Public ReadOnly Property Moneda() As String
        Get
            Moneda = mMoneda
        End Get
    End Property

    Public ReadOnly Property DecimalesTara() As Integer
        Get
            DecimalesTara = mDecimalesTara
        End Get
    End Property

    Public ReadOnly Property DecimalesPeso() As Integer
        Get
            DecimalesPeso = mDecimalesPeso
        End Get
    End Property

    Public ReadOnly Property DecimalesMoneda() As Integer
        Get
            DecimalesMoneda = mDecimalesMoneda
        End Get
    End Property

    Public ReadOnly Property UnidadPesajPeso() As String
        Get
            Return mUnidadPesajePeso
        End Get
    End Property

    Public ReadOnly Property UnidadPesajeUnit() As String
        Get
            Return mUnidadPesajeUnit
        End Get
    End Property

    Public ReadOnly Property ErrorInicializacion() As String
        Get
            Return mErrorInicializacion
        End Get
    End Property

    Public Shared Function SoyBalanzaPC() As Boolean
        Return mSoyBalanzaPC
    End Function

    Public Shared Function TipoDeBalanzaPC() As HAL_Balanza.TipoBalanzaPC
        Return mTipoBalanzaPC
    End Function

    Public Shared Function ObjetoBalanzaPC() As HAL_Balanza
        Return mObjetoBalanzaPC
    End Function

    ''' <summary>
    ''' Para parsear números de balanza que siempre llegan con punto en lugar de la coma.
    ''' Si se usa el Parse estandar, al no llevar punto falla.
    ''' No se ha añadido a Global_ipx para ser redundante y por tanto usable en cualquier contexto
    ''' </summary>
    ''' <param name="sNum">Valor numérico con punto decimal</param>
    ''' <param name="Result">Valor numérico devuelto ya parseado</param>
    ''' <returns>Un bool indicando que se ha podido parsear</returns>
    ''' <remarks></remarks>
    Public Shared Function TryParseBdp(ByVal sNum As String, ByRef Result As Decimal) As Boolean
        ' Both '.' and ',' become the current culture's decimal separator. With a ',' culture,
        ' "1.250" becomes "1,250" and parses to 1.25. A string holding both signs, such as
        ' "1,234.5", gets two separators and fails. Nothing or an empty string skips the
        ' replacement and returns False.
        If sNum IsNot Nothing AndAlso sNum <> "" Then
            Dim Separador As String =
                System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator
            sNum = sNum.Replace(".", Separador)
            sNum = sNum.Replace(",", Separador)
        End If
        Return Decimal.TryParse(sNum, Result)
    End Function

    Protected Sub Log(ByVal s As String, Optional ByVal AunqueElLogNoEsteActivado As Boolean = False)
        If AunqueElLogNoEsteActivado OrElse HacerLog Then zLogPerifericos.Add(s)
    End Sub

    ''' <summary>
    ''' If the placeholders do not match args, the raw format text is logged instead of throwing.
    ''' </summary>
    Protected Sub Log(ByVal format As String, ByVal ParamArray args() As Object)
        Try
            Log(String.Format(format, args))
        Catch ex As FormatException
            Log(format)
        End Try
    End Sub

#Region "IDisposable Support"
    ''' <summary>
    ''' LiberarRecursos runs once per object whatever the value of Disposing; repeated calls only
    ''' set the flag again.
    ''' </summary>
    Protected Overridable Overloads Sub Dispose(Disposing As Boolean)
        If Not Me.DisposedValue Then
            LiberarRecursos()
        End If
        Me.DisposedValue = True
    End Sub
    ' To detect redundant calls
    Private DisposedValue As Boolean = False
    ' This code added by Visual Basic to correctly implement the disposable pattern.
    Public Overloads Sub Dispose() Implements IDisposable.Dispose
        ' Do not change this code.  Put cleanup code in Dispose(disposing As Boolean) above.
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub
#End Region
End Class
