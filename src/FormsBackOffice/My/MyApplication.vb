Imports CapaUtil

Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' The back office starts as the other programs do: translations, paths, version, the
        ''' search and design selectors, then the connection. A failed start shows
        ''' its reason and ends the program before the menu opens.
        ''' </summary>
        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            Dim strError As String = Inicializar()
            If Not String.IsNullOrEmpty(strError) Then
                zInterCU.MessageBoxOk("ERROR EN LA INICIALIZACIÓN: " & strError, zMsgBox.EstiloBasico.ModalSistema)
                e.Cancel = True
            End If
        End Sub

        ''' <summary>
        ''' "" or the reason the start failed. The server, database and SQL login are those of the
        ''' TpvNetConnectionString setting (this machine by default).
        ''' </summary>
        Private Shared Function Inicializar() As String
            Traducs.Traducs.Inicializar()

            zClsAplicacion.Rutas.Inicializar()
            If zClsAplicacion.Rutas.ErroresInicializacion() <> "" Then
                Return zClsAplicacion.Rutas.ErroresInicializacion()
            End If

            ' The suite's version (39.3, as Cocina's InfoVersion); the build date is not kept.
            zClsAplicacion.InicializarVariables(39, 3, "", 2, zSQL.FechaMinima())

            Dim Falta As String = zClsAplicacion.Rutas.Inicializar_ConEmpresaYVersion
            If Falta <> "" Then
                Return Falta
            End If

            zFormBuscador.InitSelectorPorDefecto(New ClsSelectorBuscadorPorDefectoTPV(False, 2))
            zModImpresionDeclaracions.SetDisenyosdelaAplicacion = New ClsSelectorDisenyosTPVv31()

            Dim Servidor As New System.Data.SqlClient.SqlConnectionStringBuilder(My.Settings.TpvNetConnectionString)
            Dim ConexionDatos As New zClsAplicacion.ConexBdp.ConexionSQL(zClsAplicacion.ConexBdp.ConexionSQL.EnumTipoConexionDatos.SQLBrowser, "ConexGestion", Servidor.DataSource, Servidor.InitialCatalog)
            ConexionDatos.Usuario = Servidor.UserID
            ConexionDatos.Password = Servidor.Password
            Dim Conex As New zClsAplicacion.ConexBdp(ConexionDatos)
            Conex.DescativarWCF()

            Dim ConexLocal As New zClsAplicacion.ConexBdp
            ConexLocal.CopiarParametros(Conex)

            zClsAplicacion.WCF_Cliente.ForzadoSinWCF = True

            Return zClsAplicacion.InicializarConexion(ConexLocal, Conex, False, False, False, zClsAplicacion.TipoDispositivo.NoDispositivo, New GestorReconexionTPV)
        End Function

    End Class

End Namespace
