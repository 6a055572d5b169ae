''' <summary>
''' Prepares the kitchen data layer for use. It sets up the application paths, the version data and
''' the value converter, then builds an SQL connection from the CocinaConnectionString setting and
''' hands it to CapaUtil to finish the connection setup. Inicializar returns text, and any earlier
''' step that reports non-empty text stops the process and returns that text unchanged.
''' </summary>
Public Class zsCapaDatos

    Public Shared Function Inicializar(ByVal Version As Integer, ByVal SubVersion As Integer, ByVal Revision As String, ByVal IdDatos As Integer, ByVal FechaCompilacion As Date, ByVal gestorConexion As CapaUtil.IGestorReconexion) As String

        CapaUtil.zClsAplicacion.Rutas.Inicializar()

        If CapaUtil.zClsAplicacion.Rutas.ErroresInicializacion() <> "" Then
            Return CapaUtil.zClsAplicacion.Rutas.ErroresInicializacion()
        End If

        CapaUtil.zClsAplicacion.InicializarVariables(Version, SubVersion, Revision, IdDatos, FechaCompilacion)

        CapaUtil.zClsAplicacion.ObjetoConversion = New CapaDatosCocina.zConversorTPV

        ' Runs only after InicializarVariables has stored the version values, and a non-empty
        ' result stops the method before any connection is built.
        Dim Falta As String = CapaUtil.zClsAplicacion.Rutas.Inicializar_ConEmpresaYVersion

        If Falta <> "" Then
            Return Falta
        End If

        ' Connects by SQL to the server and login of the CocinaConnectionString setting (this
        ' machine by default) using the database name from CadenaNombreBD.
        Dim Servidor As New System.Data.SqlClient.SqlConnectionStringBuilder(My.MySettings.Default.CocinaConnectionString)
        Dim ConexionDatos As New CapaUtil.zClsAplicacion.ConexBdp.ConexionSQL(CapaUtil.zClsAplicacion.ConexBdp.ConexionSQL.EnumTipoConexionDatos.SQLBrowser, "ConexCocina", Servidor.DataSource, CapaUtil.zClsAplicacion.Sql.CadenaNombreBD)
        ConexionDatos.Usuario = Servidor.UserID
        ConexionDatos.Password = Servidor.Password
        ' The server, user and password come from the setting, but the database name comes from
        ' CadenaNombreBD.
        Dim Conex As New CapaUtil.zClsAplicacion.ConexBdp(ConexionDatos)
        Conex.DescativarWCF()

        Dim ConexLocal As New CapaUtil.zClsAplicacion.ConexBdp
        ' The second ConexBdp receives a copy of the same parameters, and both are passed to
        ' InicializarConexion with three False flags, the no-device type and the given
        ' reconnection manager.
        ConexLocal.CopiarParametros(Conex)

        '22/06/2011 mod
        CapaUtil.zClsAplicacion.WCF_Cliente.ForzadoSinWCF = True

        Dim tipo = CapaUtil.zClsAplicacion.TipoDispositivo.NoDispositivo
        Dim comprobarBorrarComandas = CapaUtil.zClsAplicacion.InicializarConexion(ConexLocal, Conex, False, False, False, tipo, gestorConexion)

        Return comprobarBorrarComandas

    End Function
End Class
