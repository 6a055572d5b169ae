' Form that collects a terminal, a destination, a date range and two check options, then starts an
' external online process with the database connection settings in encrypted form. On load,
' inicializar sets up the terminal and destination lookup labels and sets the end date to today.
' When Send is clicked, the form reads the location of the send parameters, loads them, encrypts
' the server, user, password and database from the first row, and passes everything to
' clsUtilidades.LanzarEjecutableOnline. Any error is shown in a message box.
Imports CapaDatos.Recordset
Imports CapaDatosProcesos
Imports CapaUtil
Imports Perifericos
Imports CapaDatos.DsTerminales
Imports CapaDatos
Imports CapaUtil.zClsAplicacion.ConexBdp

Public Class TerminalUploadForm
#Region "Declaraciones"
    Private trOriEnvio As CapaDatos.DsTerminales.TerminalesRow
    Private zcxnLtac As zClsAplicacion.ConexBdp.ConexionSQL 'Conexión a la BDP de envio, Terminal LOCALTAC u OFFLINE XP2600

#End Region

#Region "Métodos Privados"
    ''' <summary>
    ''' TerminalLabel is linked to Tg02_TerminalOrigen and looks up terminal id to terminal name in
    ''' the terminals table. DestinationLabel reads the central id and name from the same table.
    ''' </summary>
    Private Sub CargarDatosTerminal()
        TerminalLabel.cfg01_ControlEnlace = Tg02_TerminalOrigen
        TerminalLabel.cfg02_TablaLectura = Terminales.NOMBRETABLA
        TerminalLabel.cfg03_ColumnaLectura = TmCfgTerminal.IDTERMINAL
        TerminalLabel.cfg04_ColumnaMostrar = TmCfgTerminal.NOMBRETERMINAL
        DestinationLabel.cfg02_TablaLectura = Terminales.NOMBRETABLA
        DestinationLabel.cfg03_ColumnaLectura = TmCfgTerminal.IDCENTRAL
        DestinationLabel.cfg04_ColumnaMostrar = TmCfgTerminal.NOMBRECENTRAL

        ' Locking edits means the terminal can only come from the linked control, not from typing.
        TerminalLabel.BloquearEdicion = True

    End Sub
    Private Sub inicializar()
        Call CargarDatosTerminal()
        ' The .Date property drops the time, so the end date is midnight today.
        EndDateLabel.Value = Date.Now.Date
        ' Si se cargan las fechas al iniciar, se duplica el código de recuperación de fechas
    End Sub
#End Region
#Region "Eventos"
    Private Sub frmEjecutar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call inicializar()
    End Sub

#End Region
#Region "Métodos Públicos"
    Public Sub New(conexion As zClsAplicacion.ConexBdp.ConexionSQL)

        zcxnLtac = conexion

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().

    End Sub
#End Region

    Private Function DatosOk() As Boolean


        Try
            Return True

        Catch : End Try

    End Function

    Private Sub btn_enviar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SendButton.Click
        Dim Servidor As String
        Dim UsuarioBD As String
        Dim ClaveBD As String
        Dim Bd As String

        Try
            Dim Encrip As New clsEncrypt()
            Dim dsParamEnv As New zClsAplicacion.ZConexBD.ZDataSetConexiones  'parametros envio offline y online
            Dim clsRecursos As CapaUtil.clsRecursos = New CapaUtil.clsRecursos() 'parametros envio offline y online
            Dim urlRuteoEnvios As String
            Dim filaEnv As zClsAplicacion.ZConexBD.ZConexionBdpCentralDataset.ParamEnviosRow

            urlRuteoEnvios = clsRecursos.Ruta_ParamEnvios()
            ' An empty path stops the send with a message, and nothing is launched.
            If urlRuteoEnvios.Equals("") = True Then
                clsUtilidades.MostrarMensajeInformacion("No está definida la ruta en la base de datos para guardar los archivos de configuración")
                Exit Sub

            End If
            dsParamEnv = clsRecursos.CargaParametrosEnvios(filaEnv, urlRuteoEnvios)
            ' Only the first ParamEnvios row is used. If the table is empty, this line throws, and
            ' the Catch below reports the error.
            filaEnv = dsParamEnv.ParamEnvios(0)

            ' All four values are encrypted with the same default password, so the launched
            ' process never gets them as plain text.
            Servidor = Encrip.Encrypt(filaEnv.Servidor, Encrip.PasswordDefault)
            UsuarioBD = Encrip.Encrypt(filaEnv.UsuarioBD, Encrip.PasswordDefault)
            ClaveBD = Encrip.Encrypt(filaEnv.ClaveBD, Encrip.PasswordDefault)
            Bd = Encrip.Encrypt(filaEnv.BaseDatos, Encrip.PasswordDefault)

            ' The labels' displayed text is passed, not their ids. The form closes only if the
            ' launch call returns without an exception.
            clsUtilidades.LanzarEjecutableOnline("Online", "", "", Bd, Servidor, UsuarioBD, ClaveBD, PresenceControlCheck.Value, Me.TerminalLabel.Text, Me.DestinationLabel.Text, FechaInicial.Value, EndDateLabel.Value, ManagementCheck.Value)
            Me.Close()
        Catch ex As Exception
            ' On any failure the form stays open and the exception text is added to the message.
            clsUtilidades.MostrarMensajeInformacion("No se ha podido completar la operación - " & ex.Message)

        End Try
    End Sub
End Class
