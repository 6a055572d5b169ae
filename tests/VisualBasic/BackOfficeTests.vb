Imports CapaUtil
Imports System.Windows.Forms
Imports Xunit

' 022 FormsBackOffice: the back office's main menu and its customer screen, on the SQL Server stand-in.
Public Class BackOfficeTests

    ' The active connection the back office's start sets (zClsAplicacion.InicializarConexion): the stand-in's TpvNet.
    Public Sub New()
        Dim ds As New DsConexionesRemotas()
        Dim fila = ds.ConexionesRemotas.AddConexionesRemotasRow(1, "Tienda", "127.0.0.1", 1433, "127.0.0.1", 8000, "", "usuario", "<password>", 8001, zClsAplicacion.ConexBdp.ConexionSQL.EnumTipoConexionDatos.TcpDirecta)
        Dim conexion As New zClsAplicacion.ConexBdp(fila)
        conexion.BaseDatosConexion = "TpvNet"
        GetType(zClsAplicacion).GetField("mConexActiva", Reflection.BindingFlags.Static Or Reflection.BindingFlags.NonPublic).SetValue(Nothing, conexion)
        zClsAplicacion.WCF_Cliente.ForzadoSinWCF = True
        ' The installation's general parameters, which the screens read (008 AppState.GeneralParams).
        Dim Ta As New zTableAdapter With {.MostrarMensajesError = False}
        Dim n As Integer
        Registro(New CapaDatos.DsParamGenerales.ParamGeneralesDataTable, 1)
    End Sub

    ''' <summary>
    ''' A row of the table with the code, unless one stands: its other values (those the database holds) at their type's empty value.
    ''' </summary>
    Friend Shared Sub Registro(Tabla As DataTable, Codigo As Integer)
        Dim Ta As New zTableAdapter With {.MostrarMensajesError = False}
        Dim n As Integer
        If Ta.EjecutarEscalarInt($"SELECT COUNT(*) FROM {Tabla.TableName} WHERE Codigo = {Codigo}") > 0 Then Exit Sub
        Dim Bd As New DataTable
        Ta.FillRaw(Bd, $"SELECT * FROM {Tabla.TableName} WHERE 1 = 0", True, True)
        Dim Columnas = Tabla.Columns.Cast(Of DataColumn)().Where(Function(c) Bd.Columns.Contains(c.ColumnName)).ToList()
        Dim Valores = Columnas.Select(Function(c) If(c.ColumnName = "Codigo", CStr(Codigo), If(c.DataType Is GetType(String), "''", If(c.DataType Is GetType(Date), "'2000-01-01'", "0"))))
        Assert.True(Ta.EjecutarNonQuery(n, $"INSERT INTO {Tabla.TableName} ({String.Join(", ", Columnas.Select(Function(c) c.ColumnName))}) VALUES ({String.Join(", ", Valores)})"), Ta.ErrorDescripcion)
    End Sub

    ''' <summary>
    ''' Runs the click, answering each window it opens: a message is accepted (its first button) and its
    ''' text kept, any other window closed. Gives the windows' types and the messages' texts.
    ''' </summary>
    Private Shared Function Ventanas(Clic As Action, Optional Mensajes As List(Of String) = Nothing) As List(Of Type)
        Dim Tipos As New List(Of Type)
        Using t As New Timer With {.Interval = 100}
            AddHandler t.Tick, Sub()
                                   For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal AndAlso x.Visible).ToList()
                                       Tipos.Add(f.GetType())
                                       Dim m = TryCast(f, zMsgBox)
                                       If m IsNot Nothing Then
                                           Mensajes?.Add(m.Controls.Find("lblAviso", True).Single().Text)
                                           m.Resultado = If(m.Controls.Find("Boton2", True).Single().Visible, DialogResult.Yes, DialogResult.OK)
                                       End If
                                       f.Close()
                                   Next
                               End Sub
            t.Start()
            Clic()
            t.Stop()
        End Using
        Return Tipos
    End Function

    <Fact>
    Public Sub LosBotonesDelMenuAbrenSusPantallasYSalirLoCierra()
        ' The screens that open with their record; the menu's others fail their load (README).
        Dim Pantallas As New Dictionary(Of String, String) From {
            {"Clientes", "FormsBackOffice.CustomerEditForm2"}, {"Clientes Comercio", "FormsBasicos.TradeAccountForm"},
            {"Albaranes", "FormsBackOffice.DeliveryNoteForm"}, {"Representantes", "FormsBackOffice.RepresentativeEditForm"},
            {"Agencias de Transporte", "FormsBackOffice.AgenciasTransporteForm"}, {"Tarifas", "FormsBackOffice.TariffForm"},
            {"Zonas", "FormsBasicos.FormZonas"}, {"Marcas", "FormsBasicos.MarcasForm"},
            {"Tipos de Clientes", "FormsBasicos.TiposClientesForm"}, {"Tipos de Artículos", "FormsBasicos.ArticleTypesForm"},
            {"Facturacion x Fechas", "FormsBackOffice.BillingManagementForm"}, {"Facturacion x Seleccion", "FormsBackOffice.DeliveryNoteInvoicingForm"},
            {"Cobros", "FormsBackOffice.CollectionsManagementForm"}, {"CCC", "FormsBackOffice.CustomerAccountForm"},
            {"Facturas", "FormsBackOffice.DeliveryNoteForm2"}, {"Medios de Cobros", "FormsBackOffice.MedioDeCobrosForm"},
            {"Tipos de Remesas", "FormsBasicos.RemittanceConfigForm"}, {"Remesas", "FormsBackOffice.SepaBatchForm"},
            {"Pedidos Programados", "FormsBackOffice.PedidosProgramadosForm"},
            {"Pedidos", "FormsBackOffice.DeliveryNoteForm3"}, {"Presupuestos", "FormsBackOffice.BudgetForm"}}
        Dim Menu As New FormsBackOffice.MainMenuForm
        Menu.Show()
        Dim Botones = Menu.Controls.OfType(Of Button)().ToList()
        Assert.Equal(22, Botones.Count)
        For Each Texto In Pantallas.Keys
            Assert.Contains(Pantallas(Texto), Ventanas(AddressOf Botones.Single(Function(x) x.Text = Texto).PerformClick).Select(Function(t) t.FullName))
        Next
        Botones.Single(Function(x) x.Text = "SALIR").PerformClick()
        Assert.True(Menu.IsDisposed)
    End Sub

    <Fact>
    Public Sub UnClienteSinFormaDePagoSeRechazaYConEllaSeCreaYSeEncuentra()
        Dim Ta As New zTableAdapter With {.MostrarMensajesError = False}
        Dim n As Integer
        Assert.True(Ta.EjecutarNonQuery(n, "DELETE FROM Clientes WHERE Codigo = 9022"))
        Dim Mensajes As New List(Of String)

        ' A new customer typed in with its required payment method left empty: the screen refuses the save with
        ' its own message naming the field, and the customer is not saved.
        ' (The screen's own message boxes are answered from a timer: no dialog stays open.)
        Using frm As New FormsBackOffice.CustomerEditForm2 With {.EditarDirectamente = "9022"}
            Ventanas(Sub() frm.Show())
            Dim Nombre = CType(frm.Controls.Find("Nombre_Fiscal", True).Single(), TellaNoEditorTexto)
            frm.Enfocar(Nombre)
            Nombre.Value = "CLIENTE 9022"
            Ventanas(Sub() Grabar(frm), Mensajes)
            Dim Mensaje As String = Assert.Single(Mensajes)
            Assert.StartsWith(Traducs.Traducs.Traduc(7910), Mensaje)
            Assert.Contains("Forma_Pago", Mensaje)
            Assert.Equal(0, Ta.EjecutarEscalarInt("SELECT COUNT(*) FROM Clientes WHERE Codigo = 9022"))

            ' With its payment method, representative, zone, tax and rate (each of them on file) it is saved.
            Registro(New CapaDatos.DsFormasDePago.FormasDePagoDataTable, 90)
            Registro(New CapaDatos_Gestion.DsRepresentantes.RepresentantesDataTable, 90)
            Registro(New CapaDatos_Gestion.DsZonasFacturacion.Zonas_FacturacionDataTable, 90)
            Registro(New CapaDatos.DsIva.IvaDataTable, 90)
            For Each Campo In {"Forma_Pago", "Representante", "Zona", "Codigo_Iva", "Tarifa_Cliente"}
                Dim Editor = CType(frm.Controls.Find(Campo, True).Single(), TellaNoEditorNumerico)
                frm.Enfocar(Editor)
                Editor.Value = If(Campo = "Tarifa_Cliente", 1, 90)
            Next
            frm.Enfocar(Nombre)
            ' Saved, the screen opened for this customer closes; shown here without a dialog, Close disposes it
            ' while its Save is still running.
            Try
                Ventanas(Sub() Grabar(frm))
            Catch ex As NullReferenceException When frm.IsDisposed
            End Try
        End Using
        Assert.Equal("CLIENTE 9022", Ta.EjecutarEscalarString("SELECT Nombre_Fiscal FROM Clientes WHERE Codigo = 9022"))
    End Sub

    ' The screen's Save button (F5) on its tool bar, once the screen has opened.
    Private Shared Sub Grabar(frm As zFormBase)
        For i = 1 To 10
            Application.DoEvents()
            Threading.Thread.Sleep(50)
        Next
        CType(GetType(zFormBase).GetProperty("tsbGrabar", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(frm), ToolStripButton).PerformClick()
    End Sub

End Class
