Imports System.Windows.Forms
Imports CapaUtil
Imports Xunit

' The point of sale (005_My + 006_My + 014_part, one program): its main menu as the program builds
' it, and an option of it opening its screen.
Public Class PuntoVentaTests

    Public Sub New()
        Dim ds As New DsConexionesRemotas()
        Dim fila = ds.ConexionesRemotas.AddConexionesRemotasRow(1, "Tienda", "127.0.0.1", 1433, "127.0.0.1", 8000, "", "usuario", "<password>", 8001, zClsAplicacion.ConexBdp.ConexionSQL.EnumTipoConexionDatos.TcpDirecta)
        Dim conexion As New zClsAplicacion.ConexBdp(fila)
        conexion.BaseDatosConexion = "TpvNet"
        GetType(zClsAplicacion).GetField("mConexActiva", Reflection.BindingFlags.Static Or Reflection.BindingFlags.NonPublic).SetValue(Nothing, conexion)
    End Sub

    Private Shared Function Botones(c As Control) As List(Of CapaRecursos.BotonGris)
        Dim r As New List(Of CapaRecursos.BotonGris)
        For Each hijo As Control In c.Controls
            If TypeOf hijo Is CapaRecursos.BotonGris Then r.Add(CType(hijo, CapaRecursos.BotonGris)) Else r.AddRange(Botones(hijo))
        Next
        Return r
    End Function

    <Fact>
    Public Sub ElMenuPrincipalMuestraSusOpcionesYListadosAbreSuPantalla()
        ' The program's main form (My.MyApplication's MainForm), by its name in the program.
        Using Menu = CType(Activator.CreateInstance(GetType(MenuGeneralForm).Assembly.GetType("MainMenuForm", True)), MenuGeneralForm)
            Menu.Show()
            ' No hospitality or hairdresser's licence here: the full menu without a mode option.
            Assert.Equal({"TPV", "Caja", "Listados", "Artículos", "Clientes", "Empleados", "Configuración", "Utilidades", "Comunicaciones", "Copias de seguridad", "Salir"},
                         Botones(Menu).Select(Function(b) b.Text).ToArray())

            ' Listados opens the listings screen as a dialog, closed here once it is up.
            Dim Abierta As Form = Nothing
            Using t As New System.Windows.Forms.Timer With {.Interval = 300}
                AddHandler t.Tick, Sub()
                                       For Each f In Application.OpenForms.Cast(Of Form)().ToList()
                                           If f.Modal Then Abierta = f : f.Close()
                                       Next
                                   End Sub
                t.Start()
                ' The button pressed with Enter (its Click, as a tap raises it).
                GetType(CapaRecursos.BotonGris).GetMethod("OnKeyDown", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(Botones(Menu).First(Function(b) b.Text = "Listados"), {New KeyEventArgs(Keys.Enter)})
            End Using
            Assert.IsType(Of ReportListForm)(Abierta)
        End Using
    End Sub

End Class
