' Holds what a fiscal control session needs: the fiscal platform, the signing certificate,
' software, hardware and presenter data, the database link and the VAT configuration list. An
' instance is built either from ready-made objects or, through the terminal constructor, from the
' user configuration. In that case a per-terminal entry overrides the user's certificate settings
' before the platform, hardware and certificate are derived from them. The constructors can leave
' members unset, so callers ask ErrorInicializacion afterwards, where an empty string is the only
' success signal. Shared fields hold process-wide settings, including the log directory that Log
' writes to.
Imports ControlFiscal.EnumeracionesFiscales
Imports System.Security.Cryptography.X509Certificates

Public Class InfoGlobalControlFiscal

    ''' <summary>
    ''' Shared fields apply to every instance in the process; leaving DirectorioLogs empty makes Log
    ''' do nothing.
    ''' </summary>
    Public Shared GenerarErrorXML_TesteoZuzendu As Boolean
    Public Shared RetencionFiscal As Boolean = False
    Public Shared RetencionFiscalPorcentaje As Decimal = 7
    Public Shared DirectorioLogs As String = ""

    Public ReadOnly PlataformaFiscal As PlataformaFiscal

    Public ReadOnly Certificado As X509Certificate2
    Public ReadOnly InfoSoftware As InfoSoftware
    Public ReadOnly InfoHardware As InfoHardware
    Public ReadOnly InfoPresentador As InfoPresentador

    Public ReadOnly BaseDatos As IControlFiscalBaseDatos

    Public ReadOnly ListaConfigIVA As List(Of InfoConfiguracionIVA)

    Public ReadOnly ConfigUsuario As IConfigUsuario
    ''' <summary>
    ''' These certificate selection fields are filled only by the terminal constructor; in the other
    ''' two constructors they keep their defaults, so ID_Certificado stays Nothing there.
    ''' </summary>
    Private _TerminalPropio As Integer
    Private TipoCertificado As TipoCertificado
    Private ID_Certificado As String
    Private NumSerieDispositivo As String
    Private disposedValue As Boolean

    ''' <summary>
    ''' Bounds of the three VAT regime slots read by RegimenIVA_Get; the validation loops run from 1
    ''' to 3 inclusive.
    ''' </summary>
    Private Const IndexIVA_MIN As Integer = 1
    Private Const IndexIVA_MAX As Integer = 3


    ''' <summary>
    ''' Resolves the certificate itself from the given selection; ConfigUsuario stays Nothing, so
    ''' ErrorInicializacion stops at the user configuration check.
    ''' </summary>
    Public Sub New(TipoCertificadoSeleccionado As TipoCertificado,
           IdentificadorSeleccionado As String,
           NumeroSerieDispositivo As String,
           InfoSoftware As InfoSoftware,
           PlataformaFiscal As PlataformaFiscal,
           InfoHardware As InfoHardware,
           BaseDatos As IControlFiscalBaseDatos,
           InfoPresentador As InfoPresentador,
           ListaConfigIVA As List(Of InfoConfiguracionIVA))

        Certificado = UtilsCertificados.ObtenerCertificado(TipoCertificadoSeleccionado, IdentificadorSeleccionado, PlataformaFiscal, NumeroSerieDispositivo)
        Me.InfoSoftware = InfoSoftware

        Me.PlataformaFiscal = PlataformaFiscal
        Me.InfoHardware = InfoHardware
        Me.BaseDatos = BaseDatos
        Me.InfoPresentador = InfoPresentador

        Me.ListaConfigIVA = ListaConfigIVA
    End Sub

    ''' <summary>
    ''' Same as the previous constructor, but takes a certificate that is already loaded.
    ''' </summary>
    Public Sub New(certificado As X509Certificate2,
           infoSoftware As InfoSoftware,
           PlataformaFiscal As PlataformaFiscal,
           infoHardware As InfoHardware,
           BaseDatos As IControlFiscalBaseDatos,
           infoPresentador As InfoPresentador,
           listaConfigIVA As List(Of InfoConfiguracionIVA))

        Me.Certificado = certificado
        Me.InfoSoftware = infoSoftware

        Me.PlataformaFiscal = PlataformaFiscal
        Me.InfoHardware = infoHardware
        Me.BaseDatos = BaseDatos
        Me.InfoPresentador = infoPresentador
        Me.ListaConfigIVA = listaConfigIVA
    End Sub

    Public Sub New(TerminalPropio As Integer,
                   InfoSoftware As InfoSoftware,
                   BaseDatos As IControlFiscalBaseDatos,
                   ConfigUsuario As IConfigUsuarioEntity,
                   Optional ListaNumSerieDispositivoDEBUG As List(Of String) = Nothing)
        Me.InfoSoftware = InfoSoftware
        Me.BaseDatos = BaseDatos

        Me.ConfigUsuario = ConfigUsuario
        _TerminalPropio = TerminalPropio

        ' A missing start date (either extreme value) is replaced by today with manual production
        ' mode. This writes into the caller's configuration object and must run before the Factory
        ' call, which reads both values.
        If ConfigUsuario.LROE_FechaInicial = Date.MinValue OrElse ConfigUsuario.LROE_FechaInicial = Date.MaxValue Then

            ' 21-05-2023 No hay fecha inicial para los libros registros. Al primer uso se crea como "manual"
            ConfigUsuario.LROE_FechaInicial = Date.Today
            ConfigUsuario.LROE_Modo = ModoLROE.Produccion_Manual
        End If


        ' 31-08-2022 Configuración por terminal
        Dim InfoTerm = ConfigEspecificaTerminal(TerminalPropio)
        ' A matching terminal entry supplies all three certificate settings together; otherwise
        ' all three come from the user level, so the two sources are never mixed.
        If InfoTerm IsNot Nothing Then
            TipoCertificado = InfoTerm.TipoCertificado
            ID_Certificado = InfoTerm.ID_Certificado
            NumSerieDispositivo = InfoTerm.NumSerieDispositivo
        Else
            TipoCertificado = ConfigUsuario.TipoCertificado
            ID_Certificado = ConfigUsuario.ID_Certificado
            NumSerieDispositivo = ConfigUsuario.NumSerieDispositivo
        End If

        Me.PlataformaFiscal = Global.ControlFiscal.PlataformaFiscal.Factory(ConfigUsuario.Plataforma,
                                                                           ConfigUsuario.LROE_Modo,
                                                                           ConfigUsuario.LROE_FechaInicial)
        ' When the factory returns Nothing, hardware, certificate, presenter and VAT list stay
        ' unset. InfoSoftware and BaseDatos are already assigned, so ErrorInicializacion then
        ' reports the missing platform.
        If Me.PlataformaFiscal Is Nothing Then
            Return
        End If

        ' Copies the platform's series and number length limits into the database object so both
        ' enforce the same limits.
        Me.BaseDatos.SerieMaxLength = Me.PlataformaFiscal.SerieMaxLength
        Me.BaseDatos.NumeroMaxLength = Me.PlataformaFiscal.NumeroMaxLength

        ' Device certificates get hardware info bound to the device serial, with the optional
        ' debug serial list passed through; other certificate types get an empty InfoHardware.
        If TipoCertificado = EnumeracionesFiscales.TipoCertificado.Dispositivo Then
            Me.InfoHardware = New InfoHardware(Me.PlataformaFiscal, NumSerieDispositivo, ListaNumSerieDispositivoDEBUG)
        Else
            Me.InfoHardware = New InfoHardware()
        End If

        ' Resolved only after the platform exists, because the lookup takes the platform as an
        ' argument.
        Me.Certificado = UtilsCertificados.ObtenerCertificado(TipoCertificado, ID_Certificado, Me.PlataformaFiscal, NumSerieDispositivo)
        Me.InfoPresentador = New InfoPresentador(ConfigUsuario)
        Me.ListaConfigIVA = ConfigUsuario.ListaConfigIVA
    End Sub

    ''' <summary>
    ''' Linear search where the first entry with a matching terminal code wins; returns Nothing when
    ''' the configuration or its list is missing or nothing matches.
    ''' </summary>
    Private Function ConfigEspecificaTerminal(Term As Integer) As InfoConfiguracionTERMINAL

        If ConfigUsuario Is Nothing OrElse ConfigUsuario.ListaConfigTERMINAL Is Nothing Then
            Return Nothing
        End If

        For Each infoTERM In ConfigUsuario.ListaConfigTERMINAL
            If infoTERM.CodigoTERM = Term Then
                Return infoTERM
            End If
        Next

        Return Nothing
    End Function

    ''' <summary>
    ''' Runs the checks in a fixed order and returns the message of the first one that fails. Later
    ''' checks dereference InfoPresentador, ConfigUsuario and InfoHardware only after the null
    ''' checks above them, so reordering them can throw.
    ''' </summary>
    Public Function ErrorInicializacion() As String

        If InfoSoftware Is Nothing Then
            Return "Falta la información del software"
        End If

        If BaseDatos Is Nothing Then
            Return "Falta la información de la base de datos"
        End If

        If PlataformaFiscal Is Nothing Then
            Return "Falta la información de la plataforma fiscal"
        End If

        If InfoHardware Is Nothing Then
            Return "Falta la información del hardware"
        End If

        If InfoPresentador Is Nothing Then
            Return "Falta la información del presentador fiscal"
        End If

        If ConfigUsuario Is Nothing Then
            Return "Falta la configuración de usuario"
        End If

        If ConfigUsuario.ListaConfigIVA Is Nothing Then
            Return "Falta la lista de configuraciones de IVA"
        End If

        If String.IsNullOrEmpty(InfoPresentador.IDFiscal.ValorID) Then
            Return "El NIF del presentador es incorrecto o vacío"
        End If

        If String.IsNullOrEmpty(InfoPresentador.Descripcion) Then
            Return "Falta la razón social del presentador"
        End If

        If Not (EpigrafeCorrecto(InfoPresentador.Epigrafe)) Then
            Return "El epígrafe debe estar en blanco o contener solo números"
        End If

        ' Only the terminal constructor sets ID_Certificado, so instances from the other
        ' constructors never get past the earlier user configuration check to reach this one.
        If String.IsNullOrEmpty(ID_Certificado) Then
            Return "Falta seleccionar un certificado"
        End If

        If Me.Certificado Is Nothing Then
            Return "Certificado no encontrado. Compruebe la configuración y que no esté caducado"
        End If

        ' Compares the presenter NIF with the certificate through the selection type and
        ' identifier, not through the loaded Certificado object.
        If Not (UtilsCertificados.CertificadoValidoParaNIF(TipoCertificado, ID_Certificado, InfoPresentador.IDFiscal.ValorID)) Then
            Return "El NIF del presentador no coincide con el NIF del certificado"
        End If

        ' Validar los tipos de régimen de IVA
        Dim ErrorRegimenIVA = RegimenesIVA_Validar(ConfigUsuario)
        If ErrorRegimenIVA <> "" Then
            Return ErrorRegimenIVA
        End If

        ' Hardware and database report their own setup problems as strings; a non-empty one is
        ' passed on, with a prefix for the database.
        If Me.InfoHardware.ErrorInicializacion <> "" Then
            Return Me.InfoHardware.ErrorInicializacion
        End If

        If Me.BaseDatos.ErrorInicializacion <> "" Then
            Return $"Error al iniciar la base de datos: {Me.BaseDatos.ErrorInicializacion}"
        End If

        Return ""
    End Function

    ''' <summary>
    ''' Null or empty is accepted. Char.IsNumber also counts Unicode numeric characters outside 0-9.
    ''' For example, "6511" passes and "65A" fails.
    ''' </summary>
    Private Function EpigrafeCorrecto(ByVal sEpigrafe As String) As Boolean

        If String.IsNullOrEmpty(sEpigrafe) Then
            Return True
        End If

        ' Debe ser un valor numérico
        For Each car In sEpigrafe
            If Not Char.IsNumber(car) Then
                Return False
            End If
        Next

        Return True
    End Function

    ''' <summary>
    ''' Obtenemos el regimen de IVA segun el índice:
    ''' 1: régimen principal
    ''' 2: Segundo régimen de IVA (OSS)
    ''' 3: Tercer régimen de IVA (Canarias)
    ''' </summary>
    ''' <param name="indice">Número de régimen de IVA
    ''' 1: régimen principal
    ''' 2: Segundo régimen de IVA (OSS)
    ''' 3: Tercer régimen de IVA (Canarias)
    ''' </param>
    Public Function RegimenIVA_Get(indice As Integer) As TipoRegimenIVA
        ' Reads ConfigUsuario directly, so it needs an instance built by the terminal constructor.
        ' A slot 2 or 3 holding 0, and any index outside 1-3, falls through to
        ' T999_NoSeleccionado.
        Select Case indice
            Case 1
                Return ConfigUsuario.RegimenIVA
            Case 2
                If ConfigUsuario.RegimenIVA2 <> 0 Then
                    Return ConfigUsuario.RegimenIVA2
                End If
            Case 3
                If ConfigUsuario.RegimenIVA3 <> 0 Then
                    Return ConfigUsuario.RegimenIVA3
                End If
        End Select

        ' Régimen no seleccionado
        Return TipoRegimenIVA.T999_NoSeleccionado
    End Function

    ''' <summary>
    ''' Validates in three stages: every slot is supported by the platform, the first slot is set,
    ''' and no regime appears twice. The first failure message is returned.
    ''' </summary>
    Private Function RegimenesIVA_Validar(ConfigUsuario As IConfigUsuario) As String

        For index = IndexIVA_MIN To IndexIVA_MAX
            ' Empty slots reach the platform check as T999_NoSeleccionado, so they pass only if
            ' the platform accepts that value.
            If Not PlataformaFiscal.RegimenIVAsoportado(RegimenIVA_Get(index)) Then
                Return $"Régimen de IVA no soportado: {RegimenIVA_Get(index)}"
            End If
        Next

        ' Comprobamos que no se ha seleccionado "No seleccionado" en el primer régimen
        If RegimenIVA_Get(IndexIVA_MIN) = TipoRegimenIVA.T999_NoSeleccionado Then
            Return "Debe seleccionar el primer régimen de IVA"
        End If

        ' Comprobamos los repetidos
        Dim hash = New HashSet(Of TipoRegimenIVA)
        ' Unset slots are skipped. For example, with slots (A, T999, A), the T999 is ignored and
        ' the second A is found in the set, which gives the repeated-regime error.
        For index = IndexIVA_MIN To IndexIVA_MAX
            Dim reg = RegimenIVA_Get(index)

            If reg = TipoRegimenIVA.T999_NoSeleccionado Then
                Continue For
            End If

            If hash.Contains(reg) Then
                Return $"Régimen de IVA repetido: {reg}"
            End If
            hash.Add(reg)
        Next

        Return ""
    End Function

    Public Function InfoIVAporCodigo(CodigoIVA As Integer) As InfoConfiguracionIVA
        ' Returns the first entry whose code matches, or Nothing when none does; the list must
        ' already be assigned.
        For Each infoIva In ListaConfigIVA
            If infoIva.CodigoIVA = CodigoIVA Then
                Return infoIva
            End If
        Next
        Return Nothing
    End Function

    Public Sub Log(Mensaje As String)

        ' Logging is off while the shared directory is empty.
        If String.IsNullOrEmpty(DirectorioLogs) Then
            Return
        End If

        Try
            If Not My.Computer.FileSystem.DirectoryExists(DirectorioLogs) Then
                My.Computer.FileSystem.CreateDirectory(DirectorioLogs)
            End If

            ' Every message is appended to the same ControlFiscal.log file, one line each,
            ' prefixed with a timestamp in which "/" is the current culture's date separator. The
            ' empty Catch keeps any file error from reaching the caller.
            Dim Fichero As String = System.IO.Path.Combine(DirectorioLogs, "ControlFiscal.log")
            My.Computer.FileSystem.WriteAllText(Fichero,
                                                Date.Now.ToString("yyyy/MM/dd HH:mm:ss") & " " & Mensaje & vbNewLine,
                                                True)
        Catch ex As Exception

        End Try
    End Sub

End Class
