''' <summary>
''' Picks and builds the cash-drawer driver that matches the configured model. DameCajonAutomatico
''' reads the "Activo" and "Tipo" columns of the drawer row and builds the matching hardware class.
''' It returns that driver only if it comes up active, or if errors are ignored. Otherwise it
''' returns a plain HAL_CajonAutomatico whose ErrorCreacionDispositivo holds the failure text, so
''' callers always receive a drawer object except in the ignore-errors PosForNet case.
''' DameCajonAutomaticoPosForNet serves the one model that is found through a POS for .NET device
''' lookup instead of a direct constructor.
''' </summary>
Public Class HAL_SelectorCajonAutomatico
    ''' <summary>
    ''' There are three outcomes. An inactive drawer or missing rows give a bare HAL_CajonAutomatico
    ''' with no error set. A driver that starts gives that driver. A driver that fails gives a bare
    ''' drawer carrying the error. For example, with Activo=True and Tipo=T02_CashKeeper, if the
    ''' CashKeeper ends up with Activo False and IgnorarErrores is False, its error text is kept,
    ''' the driver is disposed, and the bare drawer is returned with that text.
    ''' </summary>
    Public Shared Function DameCajonAutomatico(nDecimales As Integer, DrCajonAutomatico As DataRow, DrMonedas() As DataRow, Optional ForzarActivoParaPrueba As Boolean = False, Optional IgnorarErrores As Boolean = False, Optional LogDir As String = "", Optional ActivarLog As Boolean = False) As HAL_CajonAutomatico
        Dim Activo As Boolean
        If DrCajonAutomatico IsNot Nothing Then
            ' Activo stays False when no row is given; the column value is converted implicitly to
            ' Boolean.
            Activo = DrCajonAutomatico.Item("Activo")
        End If
        ' The test flag overrides the stored setting, but it has no effect when either row
        ' argument is Nothing, because of the next check.
        If ForzarActivoParaPrueba Then Activo = True

        ' The fallback drawer is built even when DrCajonAutomatico is Nothing, so its constructor
        ' receives the row as given.
        If Not Activo OrElse DrCajonAutomatico Is Nothing OrElse DrMonedas Is Nothing Then Return New HAL_CajonAutomatico(nDecimales, DrCajonAutomatico)

        ' The stored type number is converted straight to the enum; a value with no matching Case
        ' reaches Case Else.
        Dim oFisico As HAL_CajonAutomatico.ModeloCajonAutomatico = DrCajonAutomatico.Item("Tipo")
        Dim ErrorCreacionDispositivoFisico As String = ""
        Select Case oFisico
            Case HAL_CajonAutomatico.ModeloCajonAutomatico.T01_AzkoyenCashlogy
                ' Success here is judged by a non-Nothing result rather than an Activo flag, so
                ' with IgnorarErrores set this branch can return Nothing.
                Dim ohardware As HAL_CajonAutomaticoPosForNet = DameCajonAutomaticoPosForNet(nDecimales, DrCajonAutomatico, DrMonedas)
                If ohardware IsNot Nothing OrElse IgnorarErrores Then Return ohardware
                ErrorCreacionDispositivoFisico = Traducs.Traducs.Traduc(4254) 'Error al crear el dispositivo físico
            Case HAL_CajonAutomatico.ModeloCajonAutomatico.T02_CashKeeper
                Dim ohardware As New HAL_CashKeeper(nDecimales, DrCajonAutomatico, DrMonedas)
                ' IgnorarErrores hands back a driver that did not come up, leaving the caller to
                ' inspect its Activo and ErrorCreacionDispositivo.
                If ohardware.Activo OrElse IgnorarErrores Then Return ohardware
                ' The error text is read before Dispose so the message survives the release of the
                ' failed driver.
                ErrorCreacionDispositivoFisico = ohardware.ErrorCreacionDispositivo
                ' The failed driver is released here because the code then falls through to build
                ' a separate plain drawer.
                ohardware.Dispose()
            Case HAL_CajonAutomatico.ModeloCajonAutomatico.T03_CashGuard32
                Dim ohardware As New HAL_CajonAutomaticoCashGuard(nDecimales, DrCajonAutomatico, DrMonedas)
                If ohardware.Activo OrElse IgnorarErrores Then Return ohardware
                ErrorCreacionDispositivoFisico = ohardware.ErrorCreacionDispositivo
            Case HAL_CajonAutomatico.ModeloCajonAutomatico.T04_CashInfinity
                Dim ohardware As New HAL_CashInfinity(nDecimales, DrCajonAutomatico, DrMonedas, HAL_CashInfinity.ModeloFisicoInfinity.Ci10)
                If ohardware.Activo OrElse IgnorarErrores Then Return ohardware
                ErrorCreacionDispositivoFisico = ohardware.ErrorCreacionDispositivo
                ohardware.Dispose()
            Case HAL_CajonAutomatico.ModeloCajonAutomatico.T05_CashBankCube
                Dim ohardware As New HAL_CashBankCube(nDecimales, DrCajonAutomatico, DrMonedas)
                If ohardware.Activo OrElse IgnorarErrores Then Return ohardware
                ErrorCreacionDispositivoFisico = ohardware.ErrorCreacionDispositivo
                ohardware.Dispose()
            Case HAL_CajonAutomatico.ModeloCajonAutomatico.T06_CashlogyConnectorII
                ' Both Connector II models use the same class; the last argument is False here and
                ' True for the Pos20 variant below.
                Dim ohardware As New HAL_CashlogyConnectorII(nDecimales, DrCajonAutomatico, DrMonedas, False)
                If ohardware.Activo OrElse IgnorarErrores Then Return ohardware
                ErrorCreacionDispositivoFisico = ohardware.ErrorCreacionDispositivo
                ohardware.Dispose()
            Case HAL_CajonAutomatico.ModeloCajonAutomatico.Tm5_CashlogyConnectorII_Pos20
                Dim ohardware As New HAL_CashlogyConnectorII(nDecimales, DrCajonAutomatico, DrMonedas, True)
                If ohardware.Activo OrElse IgnorarErrores Then Return ohardware
                ErrorCreacionDispositivoFisico = ohardware.ErrorCreacionDispositivo
                ohardware.Dispose()
            Case HAL_CajonAutomatico.ModeloCajonAutomatico.T07_CashKeeperV2
                Dim ohardware As New HAL_CashKeeperV2(nDecimales, DrCajonAutomatico, DrMonedas)
                If ohardware.Activo OrElse IgnorarErrores Then Return ohardware
                ErrorCreacionDispositivoFisico = ohardware.ErrorCreacionDispositivo
                ohardware.Dispose()
            Case HAL_CajonAutomatico.ModeloCajonAutomatico.T08_BIP_TPV
                Dim ohardware As New HAL_CashBipProcess(nDecimales, DrCajonAutomatico, DrMonedas)
                If ohardware.Activo OrElse IgnorarErrores Then Return ohardware
                ErrorCreacionDispositivoFisico = ohardware.ErrorCreacionDispositivo
                ohardware.Dispose()
            Case HAL_CajonAutomatico.ModeloCajonAutomatico.T09_GunneboSafePay
                ' LogDir is passed to this driver and to Prosegur only.
                Dim ohardware As New HAL_CashSafePay(nDecimales, DrCajonAutomatico, DrMonedas, 71, LogDir)
                If ohardware.Activo OrElse IgnorarErrores Then Return ohardware
                ErrorCreacionDispositivoFisico = ohardware.ErrorCreacionDispositivo
                ohardware.Dispose()
            Case HAL_CajonAutomatico.ModeloCajonAutomatico.Tm1_CashGuardCAPI
                Dim ohardware As New HAL_CajonCashGuardCAPI(nDecimales, DrCajonAutomatico, DrMonedas)
                If ohardware.Activo OrElse IgnorarErrores Then Return ohardware
                ErrorCreacionDispositivoFisico = ohardware.ErrorCreacionDispositivo
            Case HAL_CajonAutomatico.ModeloCajonAutomatico.Tm2_CyteviaPayDesk
                Dim ohardware As New HAL_CyteviaPayDesk(nDecimales, DrCajonAutomatico, DrMonedas)
                If ohardware.Activo OrElse IgnorarErrores Then Return ohardware
                ErrorCreacionDispositivoFisico = ohardware.ErrorCreacionDispositivo
            Case HAL_CajonAutomatico.ModeloCajonAutomatico.Tm3_CashInfinityCi5
                Dim ohardware As New HAL_CashInfinity(nDecimales, DrCajonAutomatico, DrMonedas, HAL_CashInfinity.ModeloFisicoInfinity.Ci5)
                If ohardware.Activo OrElse IgnorarErrores Then Return ohardware
                ErrorCreacionDispositivoFisico = ohardware.ErrorCreacionDispositivo
                ohardware.Dispose()
            Case HAL_CajonAutomatico.ModeloCajonAutomatico.Tm4_CashPhenix
                Dim ohardware As New HAL_CashPhenix(nDecimales, DrCajonAutomatico, DrMonedas)
                If ohardware.Activo OrElse IgnorarErrores Then Return ohardware
                ErrorCreacionDispositivoFisico = ohardware.ErrorCreacionDispositivo
                ohardware.Dispose()
            Case HAL_CajonAutomatico.ModeloCajonAutomatico.Tm6_ImaCash
                Dim ohardware As New HAL_CajonImaCash(nDecimales, DrCajonAutomatico, DrMonedas)
                If ohardware.Activo OrElse IgnorarErrores Then Return ohardware
                ErrorCreacionDispositivoFisico = ohardware.ErrorCreacionDispositivo
            Case HAL_CajonAutomatico.ModeloCajonAutomatico.Tm7_CashLink
                Dim ohardware As New HAL_CajonCashLink(nDecimales, DrCajonAutomatico, DrMonedas)
                If ohardware.Activo OrElse IgnorarErrores Then Return ohardware
                ErrorCreacionDispositivoFisico = ohardware.ErrorCreacionDispositivo
            Case HAL_CajonAutomatico.ModeloCajonAutomatico.Tm8_Prosegur
                ' ActivarLog is used only by this driver.
                Dim ohardware As New HAL_CajonProsegur(nDecimales, DrCajonAutomatico, DrMonedas, LogDir, ActivarLog)
                If ohardware.Activo OrElse IgnorarErrores Then Return ohardware
                ErrorCreacionDispositivoFisico = ohardware.ErrorCreacionDispositivo
            Case Else
                ' An unrecognised model type produces a translated error without any hardware
                ' being created.
                ErrorCreacionDispositivoFisico = Traducs.Traducs.Traduc(4255)

        End Select

        ' The plain drawer reuses the same decimals and row, so callers get a consistent object
        ' that reports why no device is attached.
        Dim ocajon As New HAL_CajonAutomatico(nDecimales, DrCajonAutomatico)
        ocajon.ErrorCreacionDispositivo = ErrorCreacionDispositivoFisico
        Return ocajon

    End Function


    ''' <summary>
    ''' Resolves the configured drawer to a POS for .NET CashChanger and wraps it in the Azkoyen
    ''' driver, or returns Nothing when no device matches.
    ''' </summary>
    Public Shared Function DameCajonAutomaticoPosForNet(nDecimales As Integer, drCajonAutomatico As DataRow, DrMonedas() As DataRow) As HAL_CajonAutomaticoPosForNet
        ' The lookup key is taken from the drawer row.
        Dim Identifier As String = PosForNet.Identificador(drCajonAutomatico)

        Dim dev As Microsoft.PointOfService.PosCommon = PosForNet.BuscarDispositivo(PosForNet.TipoDispositivo.CajonAutomatico, Identifier)

        ' Returning Nothing lets DameCajonAutomatico fall back to its translated error text.
        If dev Is Nothing Then Return Nothing

        ' CType raises InvalidCastException if the device that is found is not a CashChanger.
        Return New HAL_CajonAutomaticoPosForNet_Azkoyen(nDecimales, drCajonAutomatico, DrMonedas, CType(dev, Microsoft.PointOfService.CashChanger))

    End Function

End Class
