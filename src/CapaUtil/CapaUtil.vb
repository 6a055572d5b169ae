' Collects shared helpers used across the application: relaying Windows session lock and unlock
' events to a network-state listener, keeping the machine from sleeping, rounding and printing
' decimals at configurable precisions, padding strings to fixed widths, stamping program entry and
' exit times per terminal, recovering half-typed dates from masked editors, and writing DataSets
' to XML. zFormatStr.sDecimal builds on zDecimales and reads its Shared precision fields on every
' call. zFecha.FechaRellenada parses each date part through zDecimales.CDecRenverel.
' zClsPowerResume and zEntsal write their files under folders given by zClsAplicacion.Rutas. Some
' helpers keep Shared state, so their calls must come in pairs: zEntsal.Inicializar before
' Finalizar, and zEnergia.BloquearSuspensionMaquina before RestaurarEstadoEnergiaInicial.
Imports Microsoft.Win32

''' <summary>
''' Routes two sources of change to one IEstadoRedListener: the network manager's RedCambioEstado
''' event and Windows session switches. Session events arrive through a Shared handler and a Shared
''' delegate, so only the most recently constructed instance receives them. Every instance still
''' handles the manager's event on its own.
''' </summary>
Public Class zClsPowerResume : Implements IDisposable
    ''' <summary>
    ''' Lo usamos para comprobar si hay conexión
    ''' Se usa para que un hilo de la red no vaya a revisar en vano
    ''' </summary>
    ''' <returns></returns>
    Public Shared ReadOnly Property RenverelTengoRed As Boolean
        Get
            ' Reads the shared network manager directly, so callers can check connectivity without
            ' creating an instance or registering a listener.
            Return RenverelGestorEstadoRed.GetGestorRed().HayConexion
        End Get
    End Property

    ''' <summary>
    ''' The singleton network manager. Because it is declared WithEvents, its RedCambioEstado event
    ''' goes to RedCambioEstado below, and setting the field to Nothing in Dispose detaches that
    ''' handler.
    ''' </summary>
    Private WithEvents mGestorEstadoRed As RenverelGestorEstadoRed
    ''' <summary>
    ''' Each constructor overwrites this Shared target, so the last instance built is the one that
    ''' the Shared OnSessionSwitch calls.
    ''' </summary>
    Private Shared switchsesion As OnSwitchSesionDelegate
    Public Sub New(ResumeListener As IEstadoRedListener)
        mGestorEstadoRed = RenverelGestorEstadoRed.GetGestorRed
        mResumeListener = ResumeListener
        ' Removing before adding keeps exactly one subscription to the static SystemEvents event
        ' however many instances are created. This works because the handler is a Shared method,
        ' so every delegate to it compares equal.
        RemoveHandler Microsoft.Win32.SystemEvents.SessionSwitch, AddressOf OnSessionSwitch
        AddHandler Microsoft.Win32.SystemEvents.SessionSwitch, AddressOf OnSessionSwitch
        ' OnSessionSwitch invokes this delegate directly, so this assignment is what ties the
        ' Shared event to this instance.
        switchsesion = AddressOf OnSessionBloqueda
    End Sub


    ''' <summary>
    ''' Receives the two outcomes of either a network change or a session switch; which method is
    ''' called depends only on the Boolean passed to RedCambioEstado.
    ''' </summary>
    Interface IEstadoRedListener
        Sub onRedReactivada()
        Sub onRedDesactivada()
    End Interface

    ''' <summary>
    ''' Signature shared by OnSessionBloqueda and the switchsesion field: True means a session
    ''' coming back, False means one going away.
    ''' </summary>
    Delegate Sub OnSwitchSesionDelegate(ByVal EsReactivacion As Boolean)
    ''' <summary>
    ''' Lo usasmos para recibir las notificaciones que tienen 1 parametro
    ''' </summary>
    Private mResumeListener As IEstadoRedListener

    ''' <summary>
    ''' Appends one timestamped line to Suspension.log for every session switch, whatever the
    ''' reason, and then maps the reason to a direction. Unlock, logon and console connect count as
    ''' reactivation and return early. Lock, console disconnect and logoff count as deactivation.
    ''' Any other reason, such as a remote connect, is only logged.
    ''' </summary>
    Public Shared Sub OnSessionSwitch(ByVal sender As Object, ByVal e As Microsoft.Win32.SessionSwitchEventArgs)
        My.Computer.FileSystem.WriteAllText(zClsAplicacion.Rutas.Logs & "\Suspension.log", $"{DateTime.Now:yyyy/MM/dd HH:mm:ss} ---> Logon -> {e.Reason.ToString}{vbCrLf} ", True)
        If (e.Reason = SessionSwitchReason.SessionUnlock Or
            e.Reason = SessionSwitchReason.SessionLogon Or
            e.Reason = SessionSwitchReason.ConsoleConnect) Then
            switchsesion.Invoke(True)
            Return
        End If
        If (e.Reason = SessionSwitchReason.SessionLock Or
            e.Reason = SessionSwitchReason.ConsoleDisconnect Or
            e.Reason = SessionSwitchReason.SessionLogoff) Then switchsesion.Invoke(False)
    End Sub

    ''' <summary>
    ''' Forwards a session switch only while the manager reports a connection. With no network,
    ''' locking or unlocking the session raises neither listener callback.
    ''' </summary>
    Public Sub OnSessionBloqueda(ByVal EsReactivacion As Boolean)
        If mGestorEstadoRed.HayConexion Then RedCambioEstado(EsReactivacion)
    End Sub

    ''' <summary>
    ''' Reached from two paths: called directly by OnSessionBloqueda, and raised by the manager's
    ''' RedCambioEstado event. A listener of Nothing turns it into a no-op.
    ''' </summary>
    Private Sub RedCambioEstado(ByVal EsReactivacion As Boolean) Handles mGestorEstadoRed.RedCambioEstado
        If mResumeListener IsNot Nothing Then
            If EsReactivacion Then
                mResumeListener.onRedReactivada()
            Else
                mResumeListener.onRedDesactivada()
            End If
        End If
    End Sub

#Region "IDisposable Support"
    Private disposedValue As Boolean ' Para detectar llamadas redundantes

    ''' <summary>
    ''' Clears the listener and manager references, which also unhooks the WithEvents handler from
    ''' the manager's event, and then marks the instance as disposed.
    ''' </summary>
    Protected Overridable Sub Dispose(disposing As Boolean)
        If Not disposedValue Then
            mResumeListener = Nothing
            mGestorEstadoRed = Nothing
        End If
        ' The handler is Shared, so it is removed only when this instance is the one receiving
        ' session notifications, leaving a newer live instance subscribed.
        If switchsesion IsNot Nothing AndAlso switchsesion.Target Is Me Then RemoveHandler Microsoft.Win32.SystemEvents.SessionSwitch, AddressOf OnSessionSwitch
        mResumeListener = Nothing
        mGestorEstadoRed = Nothing
        disposedValue = True
    End Sub

    ' Este código se agrega para implementar correctamente el modelo descartable.
    Public Sub Dispose() Implements IDisposable.Dispose
        ' No cambie este código. Coloque el código de limpieza en el Dispose(disposing As Boolean).
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub

#End Region
End Class
''' <summary>
''' String helpers that return an empty string instead of Nothing for null input.
''' </summary>
Public Class zClsString

#Region "Conversiones"
    ''' <summary>
    ''' Nothing and DBNull.Value both become "", which suits values read from data rows. Any value
    ''' CStr cannot convert, such as an arbitrary object, also yields "" instead of an exception.
    ''' </summary>
    Public Shared Function StringDeObjeto(ByVal v As Object) As String
        If v Is Nothing Then Return ""
        If v.GetType Is GetType(System.DBNull) Then Return ""
        Try
            Return CStr(v)
        Catch ex As Exception
            Return ""
        End Try
    End Function

#End Region

#Region "Mayúsculas - Minúsculas"
    ''' <summary>
    ''' Trims first so the capital lands on the first visible character, then lowercases the rest: "
    ''' hOLA mUNDO " becomes "Hola mundo". The case changes use the current culture.
    ''' </summary>
    Public Shared Function PrimeraEnMayusculas(ByVal s As String) As String
        If s Is Nothing Then Return ""
        s = s.Trim
        If s = "" Then Return ""
        Return s.Substring(0, 1).ToUpper & s.Substring(1).ToLower
    End Function

    ''' <summary>
    ''' Splits on single spaces only, so runs of spaces give empty parts. PrimeraEnMayusculas
    ''' returns those as "", and the join restores the original spacing: "ana  maría" becomes "Ana
    ''' María".
    ''' </summary>
    Public Shared Function PrimeraDeCadaPalabraEnMayusculas(ByVal s As String) As String
        If s Is Nothing OrElse s = "" Then Return ""
        Dim ParteCadena As String() = s.Split(" "c)
        Dim Salida(ParteCadena.Length - 1) As String
        For n As Integer = 0 To ParteCadena.Length - 1
            Salida(n) = PrimeraEnMayusculas(ParteCadena(n))
        Next
        Return String.Join(" ", Salida)
    End Function
#End Region
End Class

Public Class zClsTraducConfig
    ''' <summary>
    ''' A Shared field initializer runs once, when the class is first used, so the text is fixed at
    ''' that moment and Traduc is not called again.
    ''' </summary>
    Public Shared KdiAtencion As String = Traducs.Traducs.Traduc(5086)
End Class

''' <summary>
''' Keeps the system from sleeping while the program works and later puts back the previous power
''' state. The saved state lives in one Shared field, so calls must come in block/restore pairs.
''' </summary>
Public Class zEnergia
#Region "Energía"
    ''' <summary>
    ''' SetThreadExecutionState returns the previous execution-state flags, or 0 on failure, and
    ''' that return value is what EstadoAnterior stores.
    ''' </summary>
    Private Declare Function SetThreadExecutionState Lib "kernel32" (ByVal esFlags As Integer) As Integer
    Private Const ES_SYSTEM_REQUIRED As Integer = 1
    Private Const ES_DISPLAY_REQUIRED As Integer = 2
    ''' <summary>
    ''' The continuous flag is the high bit, so as an Integer literal it is negative. OR-ing it in
    ''' makes the request last until the next call instead of resetting the idle timer only once.
    ''' </summary>
    Private Const ES_CONTINUOUS As Integer = &H80000000
    ''' <summary>
    ''' Zero means no state is saved; any other value is the state to restore.
    ''' </summary>
    Private Shared EstadoAnterior As Integer
    Public Shared Sub BloquearSuspensionMaquina()
        Try
            ' Only the first call saves. A second block before a restore would otherwise store the
            ' blocked state as "previous" and lose the original one.
            If EstadoAnterior = 0 Then
                ' para Windows Vista
                EstadoAnterior = SetThreadExecutionState(ES_CONTINUOUS Or ES_SYSTEM_REQUIRED)
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Reapplies the saved flags, then clears the saved value so a later block can save again. The
    ''' execution state belongs to the calling thread, so this should run on the thread that
    ''' blocked.
    ''' </summary>
    Public Shared Sub RestaurarEstadoEnergiaInicial()
        Try
            If EstadoAnterior <> 0 Then
                SetThreadExecutionState(EstadoAnterior)
            End If
        Catch ex As Exception
        End Try
        ' Nothing assigned to an Integer is 0, the same sentinel the block method checks.
        EstadoAnterior = Nothing
    End Sub
#End Region
End Class

''' <summary>
''' Central rounding rules. Each category of price or quantity has a Shared number of decimals.
''' Every F function rounds with MidpointRounding.AwayFromZero, and every bDec function rounds the
''' same way and then prints exactly that many decimals. The fields are read on each call, so
''' assigning one at runtime changes all later results.
''' </summary>
Public Class zDecimales

#Region " Impresión y redondeo de decimales "

#Region "app.config"
    ''' <summary>
    ''' Precios cuyo detalle suele visualizarse hasta 2 decimales, 
    ''' pero su Total en hasta 3.
    ''' Ej: Precio de un parking, una pieza, un servicio instalación, ...
    ''' </summary>
    Public Shared PrecioParaTotal As Integer = 2
    Public Shared Porcentaje As Integer = 2
    Public Shared Precio As Integer = 2
    Public Shared Uds As Integer = 3
    Public Shared PrecioAlmacen As Integer = 3
    Public Shared UdsAlmacen As Integer = 3
    Public Shared PrecioAlmacenExtenso As Integer = 5
    Public Shared UdsAlmacenExtenso As Integer = 3
    Public Shared PrecioCalculoPreciso As Integer = 5
    Public Shared UdsCalculoPreciso As Integer = 5

    ''' <summary>
    ''' Precisión total de Unidades y Precios (dígitos totales significativos en cálculos matemáticos).
    ''' </summary>
    Public Shared PrecisionPrecio As Integer = 14
    Public Shared PrecisionUds As Integer = 14
#End Region

#Region "Configurarlos en Form Load"
    ''' <summary>
    ''' Selects which precision FPrecioIndex and FUdsIndex use. The values start at 1, so a default
    ''' value of zero matches no case.
    ''' </summary>
    Public Enum TipoRedondeo
        Ventas = 1 'Venta habitual
        Almacen = 2 ' Uso de Precios en almacenes
        AlmacenExtenso = 3 ' Uso de Precios en almacenes de alta precisión
        CalculoPreciso = 4 ' Cálculos intermedios de alto nivel de precisión
        VentasParaTotal = 5 ' Ventas habituales, pero mostrar también el TOTAL
    End Enum
#End Region

#Region "Funciones de redondeo realizados fuera de BD"
    ''' <summary>
    ''' With PrecioParaTotal at 2, 1.005 becomes 1.01, because midpoints round away from zero.
    ''' </summary>
    Public Shared Function FPrecioParaTotal(ByVal p As Decimal) As Decimal
        Return RoundRenverel(p, PrecioParaTotal, MidpointRounding.AwayFromZero)
    End Function
    ''' <summary>
    ''' Builds a custom format such as "0.00" from the current setting, so trailing zeros are kept:
    ''' 3.1 prints as "3.10". The decimal separator comes from the current culture.
    ''' </summary>
    Public Shared Function bDecPrecioParaTotal(ByVal p As Decimal) As String
        Dim sDec As String = "0." & New String("0"c, PrecioParaTotal)
        Return String.Format("{0:" & sDec & "}", zDecimales.FPrecioParaTotal(p))
    End Function

    Public Shared Function FPorcentaje(ByVal p As Decimal) As Decimal
        Return RoundRenverel(p, Porcentaje, MidpointRounding.AwayFromZero)
    End Function

    Public Shared Function bDecPorcentaje(ByVal p As Decimal) As String
        Dim sDec As String = "0." & New String("0"c, Porcentaje)
        Return String.Format("{0:" & sDec & "}", zDecimales.FPorcentaje(p))
    End Function

    ''' <summary>
    ''' With Precio at 2, 2.345 becomes 2.35 and -2.345 becomes -2.35, where banker's rounding would
    ''' give 2.34.
    ''' </summary>
    Public Shared Function FPrecio(ByVal p As Decimal) As Decimal
        Return RoundRenverel(p, Precio, MidpointRounding.AwayFromZero)
    End Function

    Public Shared Function FUds(ByVal u As Decimal) As Decimal
        Return RoundRenverel(u, Uds, MidpointRounding.AwayFromZero)
    End Function

    Public Shared Function bDecPrecio(ByVal p As Decimal) As String
        Dim sDec As String = "0." & New String("0"c, Precio)
        Return String.Format("{0:" & sDec & "}", zDecimales.FPrecio(p))
    End Function

    Public Shared Function bDecUds(ByVal p As Decimal) As String
        Dim sDec As String = "0." & New String("0"c, Uds)
        Return String.Format("{0:" & sDec & "}", zDecimales.FUds(p))
    End Function

    ''' <summary>
    ''' A negative d is clamped to 0. Rounding here also goes away from zero, through
    ''' RoundRenverel's default.
    ''' </summary>
    Public Shared Function bDec(ByVal p As Decimal, ByVal d As Integer) As String
        d = Math.Max(0, d)
        Dim sDec As String = "0." & New String("0"c, d)
        Return String.Format("{0:" & sDec & "}", zDecimales.RoundRenverel(p, d))
    End Function

    ''' <summary>
    ''' With PrecioAlmacen at 3, 1.2345 becomes 1.235.
    ''' </summary>
    Public Shared Function FPrecioAlmacen(ByVal p As Decimal) As Decimal
        Return RoundRenverel(p, PrecioAlmacen, MidpointRounding.AwayFromZero)
    End Function

    Public Shared Function FUdsAlmacen(ByVal u As Decimal) As Decimal
        Return RoundRenverel(u, UdsAlmacen, MidpointRounding.AwayFromZero)
    End Function

    Public Shared Function bDecPrecioAlmacen(ByVal p As Decimal) As String
        Dim sDec As String = "0." & New String("0"c, PrecioAlmacen)
        Return String.Format("{0:" & sDec & "}", zDecimales.FPrecioAlmacen(p))
    End Function

    Public Shared Function bDecUdsAlmacen(ByVal p As Decimal) As String
        Dim sDec As String = "0." & New String("0"c, UdsAlmacen)
        Return String.Format("{0:" & sDec & "}", zDecimales.FUdsAlmacen(p))
    End Function

    Public Shared Function FPrecioAlmacenExtenso(ByVal p As Decimal) As Decimal
        Return RoundRenverel(p, PrecioAlmacenExtenso, MidpointRounding.AwayFromZero)
    End Function

    Public Shared Function FUdsAlmacenExtenso(ByVal u As Decimal) As Decimal
        Return RoundRenverel(u, UdsAlmacenExtenso, MidpointRounding.AwayFromZero)
    End Function

    Public Shared Function bDecPrecioAlmacenExtenso(ByVal p As Decimal) As String
        Dim sDec As String = "0." & New String("0"c, PrecioAlmacenExtenso)
        Return String.Format("{0:" & sDec & "}", zDecimales.FPrecioAlmacenExtenso(p))
    End Function

    Public Shared Function bDecUdsAlmacenExtenso(ByVal p As Decimal) As String
        Dim sDec As String = "0." & New String("0"c, UdsAlmacenExtenso)
        Return String.Format("{0:" & sDec & "}", zDecimales.FUdsAlmacenExtenso(p))
    End Function


    Public Shared Function FPrecioCalculoPreciso(ByVal p As Decimal) As Decimal
        Return RoundRenverel(p, PrecioCalculoPreciso, MidpointRounding.AwayFromZero)
    End Function

    Public Shared Function FUdsCalculoPreciso(ByVal u As Decimal) As Decimal
        Return RoundRenverel(u, UdsCalculoPreciso, MidpointRounding.AwayFromZero)
    End Function


    ''' <summary>
    ''' Maps a TipoRedondeo to the matching price precision. An undefined value falls through to
    ''' Nothing, which for a Decimal is 0.
    ''' </summary>
    Public Shared Function FPrecioIndex(ByVal p As Decimal, ByVal Tr As TipoRedondeo) As Decimal
        Select Case Tr
            Case TipoRedondeo.Ventas
                Return zDecimales.RoundRenverel(p, zDecimales.Precio, MidpointRounding.AwayFromZero)
            Case TipoRedondeo.Almacen
                Return zDecimales.RoundRenverel(p, zDecimales.PrecioAlmacen, MidpointRounding.AwayFromZero)
            Case TipoRedondeo.AlmacenExtenso
                Return zDecimales.RoundRenverel(p, zDecimales.PrecioAlmacenExtenso, MidpointRounding.AwayFromZero)
            Case TipoRedondeo.CalculoPreciso
                Return zDecimales.RoundRenverel(p, zDecimales.PrecioCalculoPreciso, MidpointRounding.AwayFromZero)
            Case TipoRedondeo.VentasParaTotal
                Return zDecimales.RoundRenverel(p, zDecimales.PrecioParaTotal, MidpointRounding.AwayFromZero)
        End Select
        Return Nothing
    End Function
    Public Shared Function FUdsIndex(ByVal u As Decimal, ByVal Tr As TipoRedondeo) As Decimal
        Select Case Tr
            Case TipoRedondeo.Ventas
                Return zDecimales.RoundRenverel(u, zDecimales.Uds, MidpointRounding.AwayFromZero)
            Case TipoRedondeo.Almacen
                Return zDecimales.RoundRenverel(u, zDecimales.UdsAlmacen, MidpointRounding.AwayFromZero)
            Case TipoRedondeo.AlmacenExtenso
                Return zDecimales.RoundRenverel(u, zDecimales.UdsAlmacenExtenso, MidpointRounding.AwayFromZero)
            Case TipoRedondeo.CalculoPreciso
                Return zDecimales.RoundRenverel(u, zDecimales.UdsCalculoPreciso, MidpointRounding.AwayFromZero)
            ' VentasParaTotal rounds units with the same Uds precision as Ventas, because there is
            ' no separate units field for totals.
            Case TipoRedondeo.VentasParaTotal
                Return zDecimales.RoundRenverel(u, zDecimales.Uds, MidpointRounding.AwayFromZero)
        End Select
        Return Nothing
    End Function

#End Region

#Region "Conversión y redondeo tipo Renverel"
    ''' <summary>
    ''' Treats both '.' and ',' as the decimal mark by rewriting each one to the current culture's
    ''' separator before Decimal.TryParse. Under a comma culture, "12.5" becomes "12,5" and parses
    ''' as 12.5. Nothing or "" skips the rewrite and fails the parse, leaving Result at 0.
    ''' </summary>
    Public Shared Function TryParseRenverel(ByVal sNum As String, ByRef Result As Decimal) As Boolean
        If sNum IsNot Nothing AndAlso sNum <> "" Then
            Dim DecimalSep As String = System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator
            sNum = sNum.Replace(".", DecimalSep)
            sNum = sNum.Replace(",", DecimalSep)
        End If
        Return Decimal.TryParse(sNum, Result)
    End Function

    ''' <summary>
    ''' Returns ValorSiError instead of raising when the text does not parse, so an empty field
    ''' yields 0 by default.
    ''' </summary>
    Public Shared Function CDecRenverel(ByVal sNum As String, Optional ByVal ValorSiError As Decimal = 0) As Decimal
        Dim d As Decimal = Nothing
        If TryParseRenverel(sNum, d) Then Return d
        Return ValorSiError
    End Function

    ''' <summary>
    ''' Defaults to whole numbers and away-from-zero midpoints, unlike Math.Round's own default of
    ''' rounding half to even: 2.5 gives 3 here but 2 with plain Math.Round.
    ''' </summary>
    Public Shared Function RoundRenverel(ByVal Num As Decimal, Optional ByVal nDecimales As Integer = 0, Optional ByVal Rounding As MidpointRounding = MidpointRounding.AwayFromZero) As Decimal
        Return Math.Round(Num, nDecimales, Rounding)
    End Function
#End Region

#End Region

End Class

''' <summary>
''' Turns values into printable text. Each s function converts its value, then
''' AjustarLongitudYAlineado pads or cuts the result to a fixed width when Longitud is positive,
''' which keeps output in columns.
''' </summary>
Public Class zFormatStr

#Region " Formateo estándar de cadenas y números "

#Region "Enumerados de configuración"
    Public Enum TipoAlineado
        Izquierda
        Derecha
        Centro
    End Enum

    Public Enum TipoFecha
        Larga
        SoloFecha
        SoloHoraMin
        SoloHoraMinSec
        SoloMinSec
    End Enum

    ''' <summary>
    ''' Each value except Basico picks one zDecimales precision setting in sDecimal.
    ''' </summary>
    Public Enum TipoDecimales
        Basico
        PrecioVenta
        PrecioAlmacen
        UdsVenta
        UdsAlmacen
        Porcentaje
        PrecioParaTotal
        PrecioCalculoPreciso
        UdsCalculoPreciso
    End Enum
#End Region

#Region "Funciones estáticas de formato para imprimir"

    ''' <summary>
    ''' Cadena tipada devuelta como valor string.
    ''' </summary>
    ''' <param name="v">Valor a formatear y devolver</param>
    ''' <param name="Longitud">Si es > 0 la cadena se ajusta a esa longitud con relleno por espacios liderando o cortando caracteres</param>
    ''' <param name="Alineado">Determina si se lidera o rellena sólo marcando la longitud total y datos indicados por la izquierda o la derecha</param>
    ''' <returns></returns>
    ''' <remarks>Se comporta tal cual si la longitud indicada es 0.</remarks>
    Public Shared Function sString(ByVal v As String, Optional ByVal Longitud As Integer = 0, Optional ByVal Alineado As TipoAlineado = TipoAlineado.Izquierda) As String
        Return AjustarLongitudYAlineado(v, Longitud, Alineado)
    End Function

    ''' <summary>
    ''' True prints "V" and False prints "F".
    ''' </summary>
    Public Shared Function sBoolean(ByVal v As Boolean, Optional ByVal Longitud As Integer = 0, Optional ByVal Alineado As TipoAlineado = TipoAlineado.Izquierda) As String
        Dim sResul As String
        If v Then sResul = "V" Else sResul = "F"
        Return AjustarLongitudYAlineado(sResul, Longitud, Alineado)
    End Function
    ''' <summary>
    ''' With xVerCeros set to False, zero prints as empty text, which is still padded to Longitud.
    ''' </summary>
    Public Shared Function sInteger(ByVal v As Integer, Optional ByVal xVerCeros As Boolean = True, Optional ByVal Longitud As Integer = 0, Optional ByVal Alineado As TipoAlineado = TipoAlineado.Izquierda) As String
        Dim sResul As String = v.ToString
        If v = 0 AndAlso Not xVerCeros Then sResul = ""
        Return AjustarLongitudYAlineado(sResul, Longitud, Alineado)
    End Function

    ''' <summary>
    ''' Runs the branch for Tipo, appends the currency symbol, and then blanks the result for zero.
    ''' The zero test uses the rounded v, so with PrecioVenta at 2 decimals, 0.004 becomes 0 and
    ''' prints as "" when xVerCeros is False, with no currency symbol. nDecimales2 matters only for
    ''' Basico.
    ''' </summary>
    Public Shared Function sDecimal(ByVal v As Decimal, ByVal Tipo As TipoDecimales, Optional ByVal nDecimales2 As Integer = -1, Optional ByVal xVerCeros As Boolean = True, Optional ByVal xVerMoneda As Boolean = False, Optional ByVal Longitud As Integer = 0, Optional ByVal Alineado As TipoAlineado = TipoAlineado.Izquierda) As String
        Dim sResul As String = ""
        Dim sFmt As String
        If Tipo = TipoDecimales.Basico Then
            If nDecimales2 >= 0 Then
                ' Math.Round here rounds half to even, unlike the other branches: 2.345 with
                ' nDecimales2 = 2 prints "2.34", while PrecioVenta prints "2.35".
                v = Math.Round(v, nDecimales2)
                sFmt = "0"
                If nDecimales2 > 0 Then sFmt &= "." & New String("0"c, nDecimales2)
                sResul = v.ToString(sFmt)
            Else
                ' A negative nDecimales2 leaves v unrounded and uses CStr, which prints the digits
                ' the Decimal holds in the current culture.
                sResul = CStr(v)
            End If
        End If
        If Tipo = TipoDecimales.PrecioVenta Then
            v = zDecimales.FPrecio(v)
            sFmt = xFormatString(zDecimales.Precio)
            sResul = v.ToString(sFmt)
        End If
        If Tipo = TipoDecimales.PrecioAlmacen Then
            v = zDecimales.FPrecioAlmacen(v)
            sFmt = xFormatString(zDecimales.PrecioAlmacen)
            sResul = v.ToString(sFmt)
        End If
        If Tipo = TipoDecimales.UdsVenta Then
            v = zDecimales.FUds(v)
            sFmt = xFormatString(zDecimales.Uds)
            sResul = v.ToString(sFmt)
        End If
        If Tipo = TipoDecimales.UdsAlmacen Then
            v = zDecimales.FUdsAlmacen(v)
            sFmt = xFormatString(zDecimales.UdsAlmacen)
            sResul = v.ToString(sFmt)
        End If
        If Tipo = TipoDecimales.Porcentaje Then
            v = zDecimales.FPorcentaje(v)
            sFmt = xFormatString(zDecimales.Porcentaje)
            sResul = v.ToString(sFmt)
        End If
        If Tipo = TipoDecimales.PrecioParaTotal Then
            v = zDecimales.FPrecioParaTotal(v)
            sFmt = xFormatString(zDecimales.PrecioParaTotal)
            sResul = v.ToString(sFmt)
        End If
        If Tipo = TipoDecimales.PrecioCalculoPreciso Then
            v = zDecimales.FPrecioCalculoPreciso(v)
            sFmt = xFormatString(zDecimales.PrecioCalculoPreciso)
            sResul = v.ToString(sFmt)
        End If
        If Tipo = TipoDecimales.UdsCalculoPreciso Then
            v = zDecimales.FUdsCalculoPreciso(v)
            sFmt = xFormatString(zDecimales.UdsCalculoPreciso)
            sResul = v.ToString(sFmt)
        End If
        ' The symbol follows the number after a single space and comes from the current culture.
        If xVerMoneda Then sResul &= " " & System.Globalization.CultureInfo.CurrentCulture.NumberFormat.CurrencySymbol
        If Not xVerCeros AndAlso v = 0 Then sResul = ""
        Return AjustarLongitudYAlineado(sResul, Longitud, Alineado)
    End Function

    ''' <summary>
    ''' Zero or negative decimals give the integer format "0"; 3 gives "0.000".
    ''' </summary>
    Private Shared Function xFormatString(ByVal nDecimales As Integer) As String
        If nDecimales > 0 Then
            Return "0." & New String("0"c, nDecimales)
        Else
            Return "0"
        End If
    End Function

    ''' <summary>
    ''' The text comes from the current culture's date and time formats. VerFechaLimite is an
    ''' Object, so Nothing means no limit, while a Date blanks any v at or before it.
    ''' </summary>
    Public Shared Function sFecha(ByVal v As Date, Optional ByVal VerFecha As TipoFecha = TipoFecha.SoloFecha, Optional ByVal VerFechaLimite As Object = Nothing, Optional ByVal Longitud As Integer = 0, Optional ByVal Alineado As TipoAlineado = TipoAlineado.Izquierda) As String
        Dim sResul As String
        Select Case VerFecha
            Case TipoFecha.Larga
                sResul = v.ToString
            Case TipoFecha.SoloFecha
                sResul = v.ToShortDateString
            Case TipoFecha.SoloHoraMin
                sResul = v.ToShortTimeString
            Case TipoFecha.SoloHoraMinSec
                sResul = v.ToLongTimeString
            Case TipoFecha.SoloMinSec
                sResul = v.ToLongTimeString
                ' Drops the hours by cutting after the first colon of the long time: "14:05:09"
                ' becomes "05:09".
                sResul = sResul.Substring(sResul.IndexOf(":"c) + 1)
            Case Else
                sResul = v.ToString
        End Select

        ' A VerFechaLimite of any type other than Date is ignored.
        If VerFechaLimite IsNot Nothing AndAlso TypeOf (VerFechaLimite) Is Date AndAlso v <= CDate(VerFechaLimite) Then sResul = ""
        Return AjustarLongitudYAlineado(sResul, Longitud, Alineado)
    End Function

    ''' <summary>
    ''' A Longitud of zero or less returns the text unchanged. Izquierda pads on the right and
    ''' Derecha pads on the left. When the text is longer, both cut from the end and keep its start:
    ''' "abcdef" at width 4 gives "abcd" either way.
    ''' </summary>
    Private Shared Function AjustarLongitudYAlineado(ByVal sIn As String, ByVal Longitud As Integer, ByVal Alineado As TipoAlineado) As String
        ' Controlar longitud y alineado:
        If Longitud <= 0 Then Return sIn
        Dim sResul As String
        Dim LongitudLider As Integer
        Select Case Alineado
            Case TipoAlineado.Izquierda
                sResul = sIn.PadRight(Longitud).Substring(0, Longitud)
            Case TipoAlineado.Derecha
                sResul = sIn.PadLeft(Longitud).Substring(0, Longitud)
            Case TipoAlineado.Centro
                ' The left margin gets the larger half of any odd free space. For "abc" at width
                ' 6, (6 - 3) \ 2 = 1 gives a leader of 5, so the result is "  abc ". Longer text
                ' gives a negative difference: "abcdefghij" at width 6 gets a leader of 8, no
                ' padding, and is cut to "abcdef".
                LongitudLider = Longitud - (Longitud - sIn.Length) \ 2
                If LongitudLider <= 0 Then LongitudLider = 0
                sResul = sIn.PadLeft(LongitudLider).PadRight(Longitud).Substring(0, Longitud)
            Case Else
                sResul = sIn.Substring(0, Longitud)
        End Select
        Return sResul
    End Function
#End Region

#End Region

End Class

''' <summary>
''' Stamps one line per program session in a per-terminal text file. Inicializar writes the entry
''' time and keeps a single Shared instance; Finalizar appends the exit time on the same line and
''' drops the instance. Errors while writing the file or creating the folder are swallowed.
''' </summary>
Public Class zEntsal

#Region "Declaraciones y Métodos públicos/estáticos *Shared*"
    Private FicheroEntsal As String
    Private TerminalEntsal As Decimal
    Private Shared mObjetoEntSal As zEntsal
    ''' <summary>
    ''' Selects the file system: False writes through zClsAplicacion.RemoteFileSystem, True through
    ''' the local My.Computer.FileSystem. It is Shared and set on every Inicializar call, so it also
    ''' governs an instance that is already open.
    ''' </summary>
    Private Shared mDispositivoExterno As Boolean
#End Region

    ''' <summary>
    ''' crea un fichero de texto entsal.txt para saber a partir de que hora se entro en el programa y hasta que hora se salio de el 
    ''' en el directorio datos
    ''' </summary>
    ''' <remarks></remarks>
    Public Shared Sub Inicializar(Optional ByVal DispositivoExterno As Boolean = False)
        mDispositivoExterno = DispositivoExterno

        ' Calling Inicializar again without Finalizar keeps the existing instance and writes no
        ' new entry line.
        If mObjetoEntSal Is Nothing Then
            Dim Terminal As Decimal = zClsAplicacion.TerminalPorDefecto
            Dim NombreDirectorio As String = zClsAplicacion.Rutas.DatosClientes & "\ENTSAL"
            ' The terminal number is zero-padded to six characters, so terminal 12 gives
            ' "T000012.txt" in the ENTSAL folder.
            Dim NomFichero As String = String.Format("{0}\T{1}.txt", NombreDirectorio, Terminal.ToString.PadLeft(6, "0"c))
            zEntsal._CrearDirectorio(NombreDirectorio)
            mObjetoEntSal = New zEntsal(NomFichero)
        End If
    End Sub

    Public Shared Sub Finalizar()
        If mObjetoEntSal IsNot Nothing Then
            ' Without this call the entry line never gets an exit stamp. The next session's entry
            ' still starts on a new line, because Entrar begins with a line break.
            mObjetoEntSal.Salir()
            mObjetoEntSal = Nothing
        End If
    End Sub
#Region "Declaraciones y Métodos Privados"
    ''' <summary>
    ''' Constructing the object writes the entry stamp immediately.
    ''' </summary>
    Sub New(ByVal xFicheroEntsal As String)
        FicheroEntsal = xFicheroEntsal
        Entrar()
    End Sub

    Private Sub Entrar()
        _WriteAllText($"{vbCrLf}Entrada: {_CadenaTiempo()}")
    End Sub

    ''' <summary>
    ''' There is no line break, so the exit lands after the entry on the same line.
    ''' </summary>
    Private Sub Salir()
        _WriteAllText($"   ||   Salida: {_CadenaTiempo()}")
    End Sub

    ''' <summary>
    ''' The field order is fixed, but each "/" in the pattern is replaced by the current culture's
    ''' date separator.
    ''' </summary>
    Private Shared Function _CadenaTiempo() As String
        Return DateTime.Now.ToString("dd/MM/yyyy - HH:mm:ss")
    End Function

    Private Sub _WriteAllText(ByVal Texto As String)
        Try
            If mDispositivoExterno = False Then
                zClsAplicacion.RemoteFileSystem().WriteAllText(FicheroEntsal, Texto, True)
            Else
                My.Computer.FileSystem.WriteAllText(FicheroEntsal, Texto, True)
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Shared Sub _CrearDirectorio(ByVal Directorio As String)
        Try
            If mDispositivoExterno = False Then
                If zClsAplicacion.RemoteFileSystem().DirectoryExist(Directorio) = False Then zClsAplicacion.RemoteFileSystem().CreateDirectory(Directorio)
            Else
                If My.Computer.FileSystem.DirectoryExists(Directorio) = False Then My.Computer.FileSystem.CreateDirectory(Directorio)
            End If
        Catch ex As Exception
        End Try
    End Sub
#End Region
End Class

''' <summary>
''' Date helpers for masked editors. FormatoParse defines the patterns and FormatoEdicion adapts
''' them for an Infragistics EditMask. FechaSemiEditada and FechaRellenada recover a date from
''' partly typed text using the positions in the dd/MM/yyyy pattern. The writeXmlconFecha overloads
''' export a DataSet with its date columns set to unspecified kind.
''' </summary>
Public Class zFecha


    ''' <summary>
    ''' When the target day equals the start's weekday, the result is one week later, not the same
    ''' day.
    ''' </summary>
    Public Shared Function DameFechaSiguienteDiaDeLaSemana(ByVal fechainicial As DateTime, ByVal day As DayOfWeek) As DateTime
        'para sacar la siguiente fecha que cae un domingo, un sábado ........
        'debemos pasarle, la fecha como date y el día de la semana en que cae
        'DayOfWeek.Sunday para domingo
        Dim idd As Integer
        Dim diasumar As Integer
        Dim suma As Integer
        'save the index of dayofweek so we don’t have to call dayofweek again
        idd = fechainicial.DayOfWeek
        '’ calc difference in dayofweeks
        diasumar = day - idd
        ' DayOfWeek runs from 0 (Sunday) to 6 (Saturday). From a Wednesday (3) to a Friday (5) the
        ' difference is 2. To a Sunday (0) it is -3, so 7 - 3 = 4 days are added.
        If diasumar > 0 Then
            Return fechainicial.AddDays(diasumar)
        Else
            suma = 7 + diasumar
            Return fechainicial.AddDays(suma)
            '’dayofweek the same, so we want the next one 
        End If
    End Function

    ''' <summary>
    ''' Devuelve el formato de cadena recomendado para construir cadenas editables en un componente de edición
    ''' </summary>
    ''' <param name="Tipo">FechaConHora, FechaCorta, HoraMin, HoraMinSec o MinSec</param>
    ''' <param name="EsInfragistics">Añade prefijos si se va a usar en el campo .EditMask de un Infragistics</param>
    ''' <returns></returns>
    ''' <remarks>Campos de control .mask: d, M, y, h, m, s. Ej: FechaConHora -> "dd/MM/yyyy HH:mm"</remarks>
    Public Shared Function FormatoEdicion(ByVal Tipo As TipoFecha, ByVal EsInfragistics As Boolean) As String
        ' An undefined Tipo gives an empty pattern and therefore an empty mask.
        Dim sFmt As String = FormatoParse(Tipo)
        If sFmt = "" Then Return ""
        ' The Infragistics variant is lowercased after the "{LOC}" prefix: "dd/MM/yyyy" becomes
        ' "{LOC}dd/mm/yyyy".
        If EsInfragistics Then Return "{LOC}" & sFmt.ToLower Else Return sFmt
    End Function

    ''' <summary>
    ''' Determina el formato de construcción de fechas
    ''' </summary>
    '''<remarks>hh debe ser en formato 24 horas.</remarks>
    Public Shared Function FormatoParse(ByVal Tipo As TipoFecha) As String
        'Campos de control .mask: d, M, y, h, m, s

        Select Case Tipo
            Case TipoFecha.FechaConHora
                Return "dd/MM/yyyy HH:mm"
            Case TipoFecha.FechaCorta
                Return "dd/MM/yyyy"
            Case TipoFecha.HoraMin
                Return "HH:mm"
            Case TipoFecha.HoraMinSec
                Return "HH:mm:ss"
            Case TipoFecha.MinSec
                Return "mm:ss"
            Case Else
                Return ""
        End Select
    End Function

    Public Enum TipoFecha
        FechaConHora
        FechaCorta
        HoraMin
        HoraMinSec
        MinSec
    End Enum

    ''' <summary>
    ''' Uses the same pattern as FormatoParse's FechaCorta, and the "/" again becomes the current
    ''' culture's date separator.
    ''' </summary>
    Public Shared Function FechaCorta(ByVal Fecha As Date) As String
        Return Fecha.ToString("dd/MM/yyyy")
    End Function

    ''' <summary>
    ''' True only for text that still shows the prompt character and already has at least one digit,
    ''' meaning a date that was begun but not finished. With "_" as the prompt, "12/__/____" is
    ''' True, while "__/__/____" and a complete date are both False.
    ''' </summary>
    Public Shared Function FechaSemiEditada(ByVal sFecha As String, ByVal sPromptChar As String) As Boolean
        If sFecha.Contains(sPromptChar) = False Then Return False
        If sFecha.Contains("0") OrElse sFecha.Contains("1") OrElse sFecha.Contains("2") OrElse sFecha.Contains("3") OrElse
           sFecha.Contains("4") OrElse sFecha.Contains("5") OrElse sFecha.Contains("6") OrElse sFecha.Contains("7") OrElse
           sFecha.Contains("8") OrElse sFecha.Contains("9") Then Return True
        Return False
    End Function

    ''' <summary>
    ''' Interpreta una fecha devuelta por el Editor Infragistics tras una mala entrada de datos a medio introducir
    ''' </summary>
    ''' <param name="sFecha">Fecha a interpretar como usuario del form</param>
    ''' <param name="sPromptChar">Carácter de espera de entrada para usuario, habitualmente "_"</param>
    ''' <returns></returns>
    ''' <remarks>Si no consigue fecha válida: Devuelve fecha de hoy</remarks>
    Public Shared Function FechaRellenada(ByVal sFecha As String, ByVal sPromptChar As String) As Date
        'NOTA: Que esto no sea reutilizado para hacer edición o fechas avanzadas, pues sólo trabaja con dd/MM/yyyy
        Dim Formato As String = FormatoParse(TipoFecha.FechaCorta)

        ' Cuts day, month and year at the positions they hold in "dd/MM/yyyy", so sFecha must have
        ' that layout and at least ten characters.
        Dim sDia As String = zSubcadena(sFecha, Formato, "d"c)
        Dim sMes As String = zSubcadena(sFecha, Formato, "M"c)
        Dim sAño As String = zSubcadena(sFecha, Formato, "y"c)

        ' Prompt characters are removed before parsing, so "1_" gives 1. A part with no digits
        ' left fails to parse and becomes 0. The Decimal from CDecRenverel is converted to Integer
        ' here.
        Dim dia As Integer = zDecimales.CDecRenverel(sDia.Replace(sPromptChar, ""), 0)
        Dim mes As Integer = zDecimales.CDecRenverel(sMes.Replace(sPromptChar, ""), 0)
        Dim año As Integer = zDecimales.CDecRenverel(sAño.Replace(sPromptChar, ""), 0)

        ' Each missing part is filled from today on its own: "15/__/____" yields the 15th of the
        ' current month and year.
        If dia = 0 Then dia = Date.Today.Day
        If mes = 0 Then mes = Date.Today.Month
        If año = 0 Then año = Date.Today.Year

        ' An impossible combination such as 31/02 makes the Date constructor raise
        ' ArgumentOutOfRangeException, and today's date is returned instead.
        Try
            Return New Date(año, mes, dia)
        Catch ex As ArgumentOutOfRangeException
            Return Date.Today
        End Try
    End Function

    ''' <summary>
    ''' Returns the span of CadenaIn that lies under the first-to-last run of Caracter in the
    ''' pattern. For "dd/MM/yyyy" and 'y' that is positions 6 to 9, four characters. A character
    ''' absent from the pattern gives index -1, and Substring then throws.
    ''' </summary>
    Private Shared Function zSubcadena(ByVal CadenaIn As String, ByVal CadenaPatron As String, ByVal Caracter As Char) As String
        Dim Pi As Integer = CadenaPatron.IndexOf(Caracter)
        Dim Pf As Integer = CadenaPatron.LastIndexOf(Caracter)
        Return CadenaIn.Substring(Pi, Pf - Pi + 1)
    End Function

    ''' <summary>
    ''' Marks every DateTime column as Unspecified before writing, so the XML carries the dates
    ''' without a time-zone offset. This also changes the columns of the caller's DataSet. Returns
    ''' "" on success or the exception message on failure.
    ''' </summary>
    Public Shared Function writeXmlconFecha(ByVal ds As System.Data.DataSet, ByVal nombre_fichero As String) As String

        For Each table As DataTable In ds.Tables
            For Each column As DataColumn In table.Columns
                If column.DataType Is GetType(System.DateTime) Then column.DateTimeMode = DataSetDateTime.Unspecified
            Next
        Next
        Try
            ds.WriteXml(nombre_fichero)
        Catch ex As System.Exception
            Return ex.Message
        End Try
        Return ""

        'toma si es que no hay error al escribir el xml
    End Function

    ''' <summary>
    ''' Same column preparation as the file overload, but writes to the given stream with the chosen
    ''' XmlWriteMode.
    ''' </summary>
    Public Shared Function writeXmlconFecha(ByVal ds As System.Data.DataSet, ByVal stream As IO.Stream, ByVal mode As System.Data.XmlWriteMode) As String

        For Each table As DataTable In ds.Tables
            For Each column As DataColumn In table.Columns
                If column.DataType Is GetType(System.DateTime) Then column.DateTimeMode = DataSetDateTime.Unspecified
            Next
        Next
        Try
            ds.WriteXml(stream, mode)
        Catch ex As System.Exception
            Return ex.Message
        End Try
        Return ""

        'toma si es que no hay error al escribir el xml
    End Function

End Class

''' <summary>
''' Helpers for GUIDs held as 16-byte arrays.
''' </summary>
Public Class zGUID
    Public Shared VALOR_NULO() As Byte = New Byte(15) {}

    ''' <summary>
    ''' Nothing, or an array of any length other than 16, counts as not null; only sixteen zero
    ''' bytes return True.
    ''' </summary>
    Public Shared Function Es_Nulo(ByVal xGUID() As Byte) As Boolean

        If xGUID Is Nothing OrElse xGUID.Length <> 16 Then Return False

        For n As Integer = 0 To 15
            If xGUID(n) <> 0 Then Return False
        Next
        Return True
    End Function
    ''' <summary>
    ''' The bytes follow Guid.ToByteArray's order, so Convertir turns the same bytes back into the
    ''' same Guid.
    ''' </summary>
    Public Shared Function AsignaNuevo() As Byte()
        Return Guid.NewGuid.ToByteArray
    End Function
    ''' <summary>
    ''' The array must have exactly 16 bytes; otherwise the Guid constructor throws
    ''' ArgumentException.
    ''' </summary>
    Public Shared Function Convertir(ByVal bx() As Byte) As Guid
        Return New Guid(bx)
    End Function
End Class
