Public Class ClsConjuntoDinero

    Public ListaDinero As List(Of ClsDineroCajonAutomatico) ' Lista de la clase ClsDineroCajonAutomatico

    '--------- PROPIEDADES DE LA CLASE ---------
    Protected mNumDecimalesMoneda As Integer
    Protected mMinimoValorPago As Decimal
    Protected mMinimoValorCobro As Decimal
    Protected mListaDineroCopiaSeguridad As List(Of ClsDineroCajonAutomatico)

    '-------------------------------------------
    '		C O N S T R U C T O R
    '-------------------------------------------
    Sub New(nDecimales As Integer)
        mNumDecimalesMoneda = nDecimales
        ' The factor is Shared, so each new set resets it for every denomination object. Example:
        ' nDecimales 2 gives 100, so 5.00 is stored as 500.
        ClsDineroCajonAutomatico.FactorConversionMoneda = 10 ^ nDecimales
        ' 1000 is only a starting ceiling. ActualizaPropiedadesAsociadas recomputes the payable
        ' minimum from it; the collection minimum is only ever lowered.
        mMinimoValorPago = 1000
        mMinimoValorCobro = 1000
        ListaDinero = New List(Of ClsDineroCajonAutomatico)
    End Sub

    '-------------------------------------------
    '	F U N C I O N E S		P U B L I C I T A R I O
    '-------------------------------------------

    '-- Se añade moneda a la lista ListaDinero
    Public Function AddInteger(ValorInteger As Integer) As ClsDineroCajonAutomatico
        Dim m As ClsDineroCajonAutomatico

        m = BuscarMonedaInteger(ValorInteger)
        If m Is Nothing Then
            m = New ClsDineroCajonAutomatico
            m.ValorInteger = ValorInteger
            ListaDinero.Add(m)
        End If

        'Añado campos asociados a la clase
        Return (m)
    End Function

    '-- Se añade moneda a la lista ListaDinero
    Public Function AddDecimal(ValorDecimal As Decimal) As ClsDineroCajonAutomatico
        Dim m As ClsDineroCajonAutomatico

        m = BuscarMonedaDecimal(ValorDecimal)
        If m Is Nothing Then
            m = New ClsDineroCajonAutomatico
            m.ValorDecimal = ValorDecimal
            ListaDinero.Add(m)
            ' Unlike AddInteger, a new value lowers MinimoValorPago here when it is
            ' Pagable.
            If (m.Pagable AndAlso m.ValorDecimal < mMinimoValorPago) Then mMinimoValorPago = m.ValorDecimal
        End If

        'Añado campos asociados a la clase
        Return (m)
    End Function

    ''' <summary>
    ''' Recomputes MinimoValorPago from the Pagable flags and lowers MinimoValorCobro from the
    ''' Cobrable flags. A value removed from collection does not raise the collection minimum back.
    ''' </summary>
    Public Sub ActualizaPropiedadesAsociadas()

        mMinimoValorPago = 1000
        For Each m In ListaDinero
            If (m.Pagable) Then
                If (m.ValorDecimal < mMinimoValorPago) Then mMinimoValorPago = m.ValorDecimal
            End If

            If (m.Cobrable) Then
                If (m.ValorDecimal < mMinimoValorCobro) Then mMinimoValorCobro = m.ValorDecimal
            End If
        Next


    End Sub

    '-- Buscar moneda por valor de moneda
    '-- Devuelve la referencia al objeto o NULL/NOTHING si no lo encuentra
    Public Function BuscarMonedaInteger(ValorInteger As Integer) As ClsDineroCajonAutomatico
        ' The first match wins. AddInteger and AddDecimal go through these searches, so each value
        ' appears once.
        For Each m In ListaDinero
            If m.ValorInteger = ValorInteger Then Return (m)
        Next
        Return (Nothing)
    End Function

    '-- Buscar moneda por valor de moneda
    '-- Devuelve la referencia al objeto o NULL/NOTHING si no lo encuentra
    Public Function BuscarMonedaDecimal(ValorDecimal As Decimal) As ClsDineroCajonAutomatico
        For Each m In ListaDinero
            If m.ValorDecimal = ValorDecimal Then Return (m)
        Next
        Return (Nothing)
    End Function

    ReadOnly Property NumDecimalesMoneda() As Integer
        Get
            Return mNumDecimalesMoneda
        End Get
    End Property

    ReadOnly Property FactorConversionMoneda() As Decimal
        Get
            Return ClsDineroCajonAutomatico.FactorConversionMoneda
        End Get
    End Property


    ReadOnly Property MinimoValorPago() As Decimal
        Get
            Return mMinimoValorPago
        End Get
    End Property

    ReadOnly Property MinimoValorCobro() As Decimal
        Get
            Return mMinimoValorCobro
        End Get
    End Property


    '-------------------------------------------
    '	C A L C U L O	E L E M E N T O S		P U B L I C I T A R I O
    '-------------------------------------------

    Public Function TotalDinero() As Decimal
        Dim mTotal As Decimal

        mTotal = 0
        For Each m In ListaDinero
            mTotal += m.TotalDecimal
        Next
        Return (mTotal)
    End Function

    Public Function TotalEntradaDinero() As Decimal
        Dim mTotal As Decimal

        mTotal = 0
        For Each m In ListaDinero
            mTotal += m.EntradaDineroDecimal
        Next
        Return (mTotal)
    End Function

    Public Function TotalAlmacen() As Decimal
        Dim mTotal As Decimal

        mTotal = 0
        For Each m In ListaDinero
            mTotal += m.TotalAlmacenDecimal
        Next
        Return (mTotal)
    End Function

    Public Function TotalStacker() As Decimal
        Dim mTotal As Decimal

        mTotal = 0
        For Each m In ListaDinero
            mTotal += m.TotalStackerDecimal
        Next
        Return (mTotal)
    End Function

    Public Function NumeroBilletesDiferentes() As Integer
        Dim Num As Integer

        Num = 0
        For Each m In ListaDinero
            If m.EsBillete Then Num += 1
        Next
        Return (Num)
    End Function

    Public Function NumeroMonedasDiferentes() As Integer
        Dim Num As Integer

        Num = 0
        For Each m In ListaDinero
            If m.EsMoneda Then Num += 1
        Next
        Return (Num)
    End Function

    Public Enum ModoRecaudacion
        EnviarAlStacker
        MantenerEnAlmacen
        NoImplementado
    End Enum

    Public Enum TipoRecaudacion
        Total
        FondoCaja
    End Enum

    Public Enum TipoDinero
        Billetes_y_Monedas
        Billetes
        Monedas
    End Enum

    Public Function ListaBilletesToStack() As List(Of ClsDineroCajonAutomatico) 'Billetes que hay que introducir en el Stacker
        Dim nuevaListaDinero As New List(Of ClsDineroCajonAutomatico) 'Lista que se devolverá para recaudar las monedas
        Dim m2 As ClsDineroCajonAutomatico

        For Each m In ListaDinero
            If (m.Pagable) Then
                If (m.EsBillete) Then
                    If m.AccionStackerUds > 0 Then
                        ' Copies carry the units as TotalUds. They are new objects, so changing
                        ' them leaves ListaDinero as it was.
                        m2 = m.DameDuplicadoParaProceso(m.AccionStackerUds)
                        nuevaListaDinero.Add(m2)
                    End If
                End If
            End If
        Next

        Return (nuevaListaDinero)
    End Function

    Public Function ListaMonedasToStack() As List(Of ClsDineroCajonAutomatico) 'Monedas que hay que introducir en el Stacker
        Dim nuevaListaDinero As New List(Of ClsDineroCajonAutomatico) 'Lista que se devolverá para recaudar las monedas
        Dim m2 As ClsDineroCajonAutomatico

        For Each m In ListaDinero
            If (m.Pagable) Then
                If (m.EsMoneda) Then
                    If m.AccionStackerUds > 0 Then
                        m2 = m.DameDuplicadoParaProceso(m.AccionStackerUds)
                        nuevaListaDinero.Add(m2)
                    End If
                End If
            End If
        Next

        Return (nuevaListaDinero)
    End Function

    Public Function ListaDineroToStack() As List(Of ClsDineroCajonAutomatico)
        Dim nuevaListaDinero As New List(Of ClsDineroCajonAutomatico) 'Lista que se devolverá para recaudar las monedas
        Dim m2 As ClsDineroCajonAutomatico

        For Each m In ListaDinero
            If (m.Pagable) Then
                If m.AccionStackerUds > 0 Then
                    m2 = m.DameDuplicadoParaProceso(m.AccionStackerUds)
                    nuevaListaDinero.Add(m2)
                End If
            End If
        Next

        Return (nuevaListaDinero)
    End Function

    Public Function ListaDineroFondoCaja() As List(Of ClsDineroCajonAutomatico)
        Dim nuevaListaDinero As New List(Of ClsDineroCajonAutomatico) 'Lista que se devolverá para recaudar las monedas
        Dim m2 As ClsDineroCajonAutomatico

        For Each m In ListaDinero
            If (m.Pagable) Then
                If m.AccionStackerUds > 0 Then
                    ' Each copy's TotalUds is what stays in the storage and its AccionStackerUds
                    ' is what leaves. Example: storage 12, action 7 gives a copy with 5 and 7.
                    m2 = m.DameDuplicadoParaProceso(m.TotalAlmacenUds - m.AccionStackerUds)
                    m2.AccionStackerUds = m.AccionStackerUds
                    nuevaListaDinero.Add(m2)
                End If
            End If
        Next

        Return (nuevaListaDinero)
    End Function

    Public Function ListaDineroVaciadoTotal() As List(Of ClsDineroCajonAutomatico)
        Dim nuevaListaDinero As New List(Of ClsDineroCajonAutomatico) 'Lista que se devolverá para recaudar las monedas
        Dim m2 As ClsDineroCajonAutomatico

        For Each m In ListaDinero
            If (m.Pagable) Then
                If m.AccionStackerUds > 0 Then
                    ' The selection still depends on AccionStackerUds > 0 from the last
                    ' calculation, but the whole storage is set as the amount to move.
                    m2 = m.DameDuplicadoParaProceso(0)
                    m2.AccionStackerUds = m.TotalAlmacenUds
                    nuevaListaDinero.Add(m2)
                End If
            End If
        Next

        Return (nuevaListaDinero)
    End Function


    Public Function ListaDineroExistenteEnStack() As List(Of ClsDineroCajonAutomatico)
        Dim nuevaListaDinero As New List(Of ClsDineroCajonAutomatico) 'Lista que se devolverá para recaudar las monedas
        Dim m2 As ClsDineroCajonAutomatico

        For Each m In ListaDinero
            ' Includes non-Pagable denominations, unlike the lists above.
            If (m.TotalStackerUds > 0) Then
                m2 = m.DameDuplicadoParaProceso(m.TotalStackerUds)
                nuevaListaDinero.Add(m2)
            End If
        Next

        Return (nuevaListaDinero)
    End Function

    Public Function ListaDineroExistenteEnAlmacen() As List(Of ClsDineroCajonAutomatico)
        Dim nuevaListaDinero As New List(Of ClsDineroCajonAutomatico) 'Lista que se devolverá para recaudar las monedas
        Dim m2 As ClsDineroCajonAutomatico

        For Each m In ListaDinero
            ' Every denomination is listed, even with zero units.
            m2 = m.DameDuplicadoParaProceso(m.TotalAlmacenUds) 'TotalAlmacenUds
            nuevaListaDinero.Add(m2)
        Next

        Return (nuevaListaDinero)
    End Function

    '-------------------------------------------
    '	E N V I O   S T A C K E R
    '-------------------------------------------

    '-- Devuelve el dinero como INTEGER
    Public Function DecimalToInteger(v As Decimal) As Integer
        ' Convert.ToInt32 rounds half to even and throws OverflowException beyond Integer range.
        ' Example: factor 100, 12.345 gives 1234.5, which rounds to 1234.
        Return (Convert.ToInt32(v * FactorConversionMoneda))
    End Function

    '-- Devuelve el dinero como DECIMAL
    Public Function IntegerToDecimal(n As Integer) As Decimal
        ' Integer divided by Decimal gives Decimal. Example: 1234 / 100 = 12.34.
        Return (n / FactorConversionMoneda)
    End Function

    Public Enum TipoVisualizacion
        Total
        DineroEntrado
        Almacen
        Stacker
    End Enum

    Public Function DesgloseToString(Tipo As TipoVisualizacion) As String
        Dim TStr As String


        TStr = ""
        For Each m In ListaDinero
            Select Case Tipo
                ' The euro sign is fixed in the text, and every line ends with CRLF.
                Case TipoVisualizacion.Total : TStr &= String.Format("{0} * {1} = {2}€{3}", m.Descriptor, m.TotalUds, m.TotalDecimal, vbCrLf)
                Case TipoVisualizacion.DineroEntrado : TStr &= String.Format("{0} * {1} = {2}€{3}", m.Descriptor, m.EntradaDineroUds, m.EntradaDineroDecimal, vbCrLf)
                Case TipoVisualizacion.Almacen : TStr &= String.Format("{0} * {1} = {2}€{3}", m.Descriptor, m.TotalAlmacenUds, m.TotalAlmacenDecimal, vbCrLf)
                Case TipoVisualizacion.Stacker : TStr &= String.Format("{0} * {1} = {2}€{3}", m.Descriptor, m.TotalStackerUds, m.TotalStackerDecimal, vbCrLf)
            End Select
        Next

        Return (TStr)
    End Function

    Public Sub CargarInfoUsuario(ValorDecimal As Decimal, Descriptor As String, FondoCajaUds As Integer, AlarmaMinUds As Integer,
                                 AlarmaMaxUds As Integer, Deshabilitar As Boolean)
        Dim m As ClsDineroCajonAutomatico

        ' An unknown value is ignored silently. Deshabilitar False does not turn Pagable or
        ' Cobrable back on.
        m = BuscarMonedaDecimal(ValorDecimal)
        If Not m Is Nothing Then
            m.Descriptor = Descriptor
            m.FondoCajaUds = FondoCajaUds
            m.AlarmaDeMinimoUds = AlarmaMinUds
            m.AlarmaDeMaximoUds = AlarmaMaxUds
            m.Deshabilitar = Deshabilitar
            If m.Deshabilitar Then
                m.Pagable = False
                m.Cobrable = False
            End If
        End If

    End Sub

    Public Sub CalcularEnvioStacker_ReposicionAlmacen(Tipo As TipoRecaudacion, Modo As ModoRecaudacion,
                                                      PriorizarFondoCaja As Boolean, FondoCajaPrioritario As Decimal)

        'PriorizarFondoCaja => Si es FALSE la recaudación garantiza el FondoCaja. Si es TRUE garantiza el FondoCajaPrioritario
        'Calcular cuanto dinero del almacén puede pasarse al stacker.
        'Este proceso es el que hay que hacer cuando se quiere recogergente. Garantiza que haya suficiente fondo de caja
        If Tipo = TipoRecaudacion.FondoCaja Then
            If PriorizarFondoCaja Then CalcularEnvioStacker_ReposicionAlmacenPrioridadFondoCaja(Modo, PriorizarFondoCaja, FondoCajaPrioritario) : Exit Sub
        End If


        ' Counters are reset for every denomination, so non-Pagable ones and the NoImplementado
        ' mode end with 0 in both.
        For Each m In ListaDinero
            m.AccionStackerUds = 0
            m.ReponerFondoCajaUds = 0
            If (m.Pagable) Then
                If Modo = ModoRecaudacion.EnviarAlStacker Then
                    Select Case Tipo
                        Case TipoRecaudacion.Total
                            m.AccionStackerUds = m.TotalAlmacenUds
                        Case TipoRecaudacion.FondoCaja
                            'Se calcula cuanto dinero puedo enviar al stacker para construir el fondo de caja
                            If m.TotalAlmacenUds > m.FondoCajaUds Then
                                ' Example: storage 12, FondoCajaUds 5 gives 7 sent. Storage 3
                                ' gives 0 sent and 2 to refill from the stacker.
                                m.AccionStackerUds = m.TotalAlmacenUds - m.FondoCajaUds : m.ReponerFondoCajaUds = 0
                            Else
                                m.AccionStackerUds = 0 : m.ReponerFondoCajaUds = m.FondoCajaUds - m.TotalAlmacenUds 'Repongo el FondocCaja con dinero del stacker
                            End If
                    End Select
                End If

                If Modo = ModoRecaudacion.MantenerEnAlmacen Then
                    Select Case Tipo
                        Case TipoRecaudacion.Total
                            m.AccionStackerUds = 0
                        Case TipoRecaudacion.FondoCaja
                            'Se calcula cuanto dinero puedo enviar al stacker para construir el fondo de caja
                            If m.TotalAlmacenUds > m.FondoCajaUds Then
                                ' In this mode AccionStackerUds holds FondoCajaUds, the units
                                ' kept, in both branches.
                                m.AccionStackerUds = m.FondoCajaUds
                                m.ReponerFondoCajaUds = 0
                            Else
                                m.AccionStackerUds = m.FondoCajaUds : m.ReponerFondoCajaUds = m.FondoCajaUds - m.TotalAlmacenUds
                            End If
                    End Select
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Greedy split, highest value first. It is only reached from
    ''' CalcularEnvioStacker_ReposicionAlmacen with FondoCaja and PriorizarFondoCaja set. Example:
    ''' storage 100, FondoCajaPrioritario 30, so 70 to send. Two 50 notes give one unit (remaining
    ''' 20), then one 20 unit (remaining 0), and the loop stops. Any remainder that no unit fits
    ''' stays in the storage.
    ''' </summary>
    Public Sub CalcularEnvioStacker_ReposicionAlmacenPrioridadFondoCaja(Modo As ModoRecaudacion, PriorizarFondoCaja As Boolean, FondoCajaPrioritario As Decimal)
        Dim AImportarEnStacker As Decimal
        Dim ListaDineroPorUnidades_Ordenado_Descendente As List(Of ClsDineroCajonAutomatico)


        'Pongo a cero los contadores; en MantenerEnAlmacen lo pagable parte de todo el almacén
        For Each m In ListaDinero
            m.AccionStackerUds = 0
            m.ReponerFondoCajaUds = 0
            If Modo = ModoRecaudacion.MantenerEnAlmacen AndAlso m.Pagable Then m.AccionStackerUds = m.TotalAlmacenUds
        Next

        'AImportarEnStacker: Lo que me queda en caja para recaudar
        'Le resto el fondoCaja prioritario
        AImportarEnStacker = TotalAlmacen() - FondoCajaPrioritario

        If AImportarEnStacker > 0 Then
            ListaDineroPorUnidades_Ordenado_Descendente = (From x In ListaDinero Order By x.ValorDecimal Descending Select x).ToList()

            For Each m In ListaDineroPorUnidades_Ordenado_Descendente
                If AImportarEnStacker <= 0 Then Exit Sub
                If (m.Pagable) Then
                    Dim contadorBilletes As Integer

                    contadorBilletes = m.TotalAlmacenUds
                    While contadorBilletes > 0 AndAlso m.ValorDecimal <= AImportarEnStacker 'calcular almacen*valor<=necesario, depende del valor iterado
                        contadorBilletes -= 1
                        AImportarEnStacker -= m.ValorDecimal

                        If Modo = ModoRecaudacion.EnviarAlStacker Then
                            ' Under EnviarAlStacker the count holds units taken. Under
                            ' MantenerEnAlmacen it holds units still left in the storage, and
                            ' denominations never reached keep their whole storage.
                            m.AccionStackerUds = m.TotalAlmacenUds - contadorBilletes
                        Else
                            If Modo = ModoRecaudacion.MantenerEnAlmacen Then
                                m.AccionStackerUds = contadorBilletes
                            End If
                        End If
                    End While
                End If
            Next
        End If
    End Sub

    '-------------------------------------------
    '	G E S T I O N  		A V I S O S
    '-------------------------------------------
    Public Function AvisoDeLimites() As String
        Dim s As String

        s = ""
        ' Only Pagable denominations are checked, with strict comparisons. The result is an empty
        ' string when nothing is out of range, otherwise one line per warning.
        For Each m In ListaDinero
            If (m.Pagable) Then
                If (m.TotalAlmacenUds < m.AlarmaDeMinimoUds) Then
                    If s <> "" Then s &= vbCrLf
                    s &= String.Format(Traducs.Traducs.Traduc(3920), m.Descriptor, m.TotalAlmacenUds, m.AlarmaDeMinimoUds)
                End If

                If (m.TotalAlmacenUds > m.AlarmaDeMaximoUds) Then
                    If s <> "" Then s &= vbCrLf
                    s &= String.Format(Traducs.Traducs.Traduc(3921), m.Descriptor, m.TotalAlmacenUds, m.AlarmaDeMaximoUds)
                End If

            End If
        Next

        Return (s)
    End Function

    '-------------------------------------------
    '	G E S T I O N  		C O P I A  	S E G U R I D A D
    '-------------------------------------------
    Public Sub CopiaSeguridadRealizar()
        ' Replaces any earlier backup. Only counts, flags, descriptor and container IDs are
        ' captured.
        mListaDineroCopiaSeguridad = New List(Of ClsDineroCajonAutomatico)
        For Each m In ListaDinero
            mListaDineroCopiaSeguridad.Add(m.DameDuplicadoCopia())
        Next
    End Sub

    Public Sub CopiaSeguridadRestaurar(Tipo As TipoDinero)
        ' Does nothing until CopiaSeguridadRealizar has run. Denominations are matched by
        ' ValorInteger, and ones absent from the backup keep their counts.
        If Not mListaDineroCopiaSeguridad Is Nothing Then
            For Each m In ListaDinero
                For Each mCopia In mListaDineroCopiaSeguridad
                    If m.ValorInteger = mCopia.ValorInteger Then
                        ' Billetes_y_Monedas passes both filters, so every matched denomination is
                        ' restored.
                        If Not (Tipo = TipoDinero.Monedas And Not m.EsMoneda) Then
                            If Not (Tipo = TipoDinero.Billetes And Not m.EsBillete) Then
                                m.TotalUds = mCopia.TotalUds
                                m.TotalAlmacenUds = mCopia.TotalAlmacenUds
                                m.TotalStackerUds = mCopia.TotalStackerUds
                            End If
                        End If
                    End If
                Next
            Next
        End If
    End Sub

    '-------------------------------------------
    '	D U P L I C A D O
    '-------------------------------------------
    '-- se duplica la información del objeto.
    Public Function DameDuplicado() As ClsConjuntoDinero
        Dim mDuplicado As ClsConjuntoDinero

        ' The duplicate starts with the 1000 minimums until ActualizaPropiedadesAsociadas runs on
        ' it. Fondo de caja, alarms and Deshabilitar are not carried over.
        mDuplicado = New ClsConjuntoDinero(mNumDecimalesMoneda)
        For Each m In ListaDinero
            mDuplicado.ListaDinero.Add(m.DameDuplicadoCopia)
        Next
        Return (mDuplicado)
    End Function

End Class
