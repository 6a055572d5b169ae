Imports System.Windows.Forms
Imports CapaUtil
Imports FormsBasicos
Imports Xunit

' The point of sale's start (its connection step) and the customers and employees screens its menu
' opens (FormsBasicos CustomerForm, WaiterEditForm), on the SQL Server stand-in with db/TpvNet.sql.
Public Class MantenimientosTpvTests

    <Fact>
    Public Sub ElInicioConectaConLaBaseDeDatosDeSuConfiguracion()
        ' The point of sale's start (My.MyApplication) stops at the install-path check on this machine;
        ' the test goes on behind it with the rest of that start, on its TpvNetConnectionString setting.
        Dim Aplicacion = GetType(MenuGeneralForm).Assembly.GetType("My.MyApplication", True)
        Dim Fallo = CStr(Aplicacion.GetMethod("Inicializar", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(Activator.CreateInstance(Aplicacion), Nothing))
        Assert.StartsWith("T6300", Fallo)
        zClsAplicacion.InicializarVariables(39, 3, "", 2, #10/21/2026#)
        zFormBuscador.InitSelectorPorDefecto(New ClsSelectorBuscadorPorDefectoTPV(True, 2))
        Dim Ajustes = GetType(MenuGeneralForm).Assembly.GetType("My.MySettings", True).GetProperty("Default").GetValue(Nothing)
        Dim Servidor As New SqlClient.SqlConnectionStringBuilder(CStr(CallByName(Ajustes, "TpvNetConnectionString", CallType.Get)))
        Dim ConexionDatos As New zClsAplicacion.ConexBdp.ConexionSQL(zClsAplicacion.ConexBdp.ConexionSQL.EnumTipoConexionDatos.SQLBrowser, "ConexTpvNet", Servidor.DataSource, Servidor.InitialCatalog)
        ConexionDatos.Usuario = Servidor.UserID
        ConexionDatos.Password = Servidor.Password
        Dim Conex As New zClsAplicacion.ConexBdp(ConexionDatos)
        Conex.DescativarWCF()
        Dim ConexLocal As New zClsAplicacion.ConexBdp
        ConexLocal.CopiarParametros(Conex)
        zClsAplicacion.WCF_Cliente.ForzadoSinWCF = True
        Assert.Equal("", zClsAplicacion.InicializarConexion(ConexLocal, Conex, False, False, False, zClsAplicacion.TipoDispositivo.Completo, New GestorReconexionTPV))
        Assert.Equal("TpvNet", zClsAplicacion.ConexionActiva.BaseDatosConexion)
    End Sub

    ''' <summary>
    ''' The active connection the start sets, to the stand-in's TpvNet, for the screens' tests.
    ''' </summary>
    Private Shared Function Conectar() As zTableAdapter
        Dim ds As New DsConexionesRemotas()
        Dim fila = ds.ConexionesRemotas.AddConexionesRemotasRow(1, "Tienda", "127.0.0.1", 1433, "127.0.0.1", 8000, "", "usuario", "<password>", 8001, zClsAplicacion.ConexBdp.ConexionSQL.EnumTipoConexionDatos.TcpDirecta)
        Dim conexion As New zClsAplicacion.ConexBdp(fila)
        conexion.BaseDatosConexion = "TpvNet"
        GetType(zClsAplicacion).GetField("mConexActiva", Reflection.BindingFlags.Static Or Reflection.BindingFlags.NonPublic).SetValue(Nothing, conexion)
        zClsAplicacion.WCF_Cliente.ForzadoSinWCF = True
        Return New zTableAdapter With {.MostrarMensajesError = False}
    End Function

    <Fact>
    Public Sub UnClienteTecleadoEnElTpvSeGuarda()
        Dim Ta = Conectar()
        Dim n As Integer
        Assert.True(Ta.EjecutarNonQuery(n, "DELETE FROM Clientes WHERE Codigo = 3301"))
        ' As the menu's Clientes option opens it: a code typed, Nuevo, the name, Grabar (asking once).
        Using frm As New CustomerForm
            Dim Mensajes As New List(Of String)
            BackOfficeTests.Ventanas(Sub() frm.Show(), Mensajes)
            Assert.Empty(Mensajes)
            CType(frm.Controls.Find("Codigo", True).Single(), TellaNoEditorNumerico).Value = 3301
            Assert.Empty(FormsBasicosTests.Pulsar(frm, "tsbNuevo"))
            FormsBasicosTests.Escribir(frm, "Nombre_Fiscal", "CLIENTE 3301")
            Assert.Equal({Traducs.Traducs.Traduc(7849)}, FormsBasicosTests.Pulsar(frm, "tsbGrabar").ToArray())
        End Using
        Assert.Equal("CLIENTE 3301", Ta.EjecutarEscalarString("SELECT Nombre_Fiscal FROM Clientes WHERE Codigo = 3301"))
    End Sub

    <Fact>
    Public Sub LaPreguntaTrasGrabarUnArticuloMuestraSusBotonesYDevuelveLaEleccion()
        ' As Artículos asks after a save (UpdateArticleProfiles): the button "all profiles" is the control
        ' seen at its place on the window, and pressing it gives 3.
        Dim Opcion As Integer = 0
        Using frm As New FormsBasicos.ActionButtonsForm, t As New Timer With {.Interval = 100}
            AddHandler t.Tick, Sub()
                                   If Not frm.Visible Then Return
                                   t.Stop()
                                   Dim Todos = frm.Controls.Find("ThirdButton", True).Single()
                                   Dim Visto As Control = frm
                                   Do While Visto IsNot Todos AndAlso Visto.GetChildAtPoint(Visto.PointToClient(Todos.PointToScreen(New Drawing.Point(5, 5)))) IsNot Nothing
                                       Visto = Visto.GetChildAtPoint(Visto.PointToClient(Todos.PointToScreen(New Drawing.Point(5, 5))))
                                   Loop
                                   ' Its Click, as a tap raises it (the button takes no focus, so PerformClick does nothing).
                                   If Visto Is Todos AndAlso Todos.Text <> "" Then GetType(Button).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(Todos, {EventArgs.Empty}) Else frm.Close()
                               End Sub
            t.Start()
            frm.SeleccionarAsignacionPerfil(Opcion, False, True, False, True, False)
        End Using
        Assert.Equal(3, Opcion)
    End Sub

    <Fact>
    Public Sub ElNuevoDeUnEmpleadoNoDaError()
        Dim Ta = Conectar()
        Dim n As Integer
        Assert.True(Ta.EjecutarNonQuery(n, "DELETE FROM Camareros WHERE Codigo = 3301"))
        Using frm As New WaiterEditForm
            frm.Show()
            Application.DoEvents()
            CType(frm.Controls.Find("Codigo", True).Single(), TellaNoEditorNumerico).Value = 3301
            Assert.Empty(FormsBasicosTests.Pulsar(frm, "tsbNuevo"))
            Assert.Equal(zModTipos.TipoModoMto.Edicion, frm.ModoMantenimiento)
        End Using
    End Sub

    <Fact>
    Public Sub CadaCasillaDePermisosNuevosDelEmpleadoGuardaSuPropioBit()
        ' The three checks of the employees screen that share NuevosPermisos, each handed the row's
        ' string (all off) as its binding to that one column does; only the closing reprint one ticked.
        Using frm As New WaiterEditForm
            Dim Casillas = {"Opc_AsignarCliente", "Opc_RestriccionFechasAsignarCliente", "Opc_ReimpresionCierre"}.Select(Function(nombre) CType(frm.Controls.Find(nombre, True).Single(), TellaNoEditorCheck)).ToArray()
            For Each Casilla In Casillas
                Casilla.DataBindings.Clear()
                Casilla.BitArrayString = "NNNNNNNNNN"
            Next
            Casillas(2).CheckState = CheckState.Checked
            Dim Guardado = Casillas(2).BitArrayString
            For Each Casilla In Casillas
                Casilla.BitArrayString = Guardado
            Next
            Assert.Equal({False, False, True}, Casillas.Select(Function(c) c.Checked).ToArray())
        End Using
    End Sub

End Class
