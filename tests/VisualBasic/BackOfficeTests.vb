Imports CapaUtil
Imports System.Windows.Forms
Imports Xunit

' FormsBackOffice: the back office's main menu and its customer screen, on the SQL Server stand-in.
Public Class BackOfficeTests

    ' The active connection the back office's start sets (zClsAplicacion.InicializarConexion): the stand-in's TpvNet.
    Public Sub New()
        Dim ds As New DsConexionesRemotas()
        Dim fila = ds.ConexionesRemotas.AddConexionesRemotasRow(1, "Tienda", "127.0.0.1", 1433, "127.0.0.1", 8000, "", "usuario", "<password>", 8001, zClsAplicacion.ConexBdp.ConexionSQL.EnumTipoConexionDatos.TcpDirecta)
        Dim conexion As New zClsAplicacion.ConexBdp(fila)
        conexion.BaseDatosConexion = "TpvNet"
        GetType(zClsAplicacion).GetField("mConexActiva", Reflection.BindingFlags.Static Or Reflection.BindingFlags.NonPublic).SetValue(Nothing, conexion)
        zClsAplicacion.WCF_Cliente.ForzadoSinWCF = True
        ' The installation's general parameters, which the screens read (CapaDatosProcesos AppState.GeneralParams).
        Dim Ta As New zTableAdapter With {.MostrarMensajesError = False}
        Dim n As Integer
        Registro(New CapaDatos.DsParamGenerales.ParamGeneralesDataTable, 1)
    End Sub

    ''' <summary>
    ''' A row of the table with the code (in its key column Clave), unless one stands: its other values (those the database holds) at their type's empty value.
    ''' </summary>
    Friend Shared Sub Registro(Tabla As DataTable, Codigo As Object, Optional Clave As String = "Codigo")
        Dim Ta As New zTableAdapter With {.MostrarMensajesError = False}
        Dim n As Integer
        Dim Valor As String = If(TypeOf Codigo Is String, $"'{Codigo}'", CStr(Codigo))
        If Ta.EjecutarEscalarInt($"SELECT COUNT(*) FROM {Tabla.TableName} WHERE {Clave} = {Valor}") > 0 Then Exit Sub
        Dim Bd As New DataTable
        Ta.FillRaw(Bd, $"SELECT * FROM {Tabla.TableName} WHERE 1 = 0", True, True)
        Dim Columnas = Tabla.Columns.Cast(Of DataColumn)().Where(Function(c) Bd.Columns.Contains(c.ColumnName)).ToList()
        Dim Valores = Columnas.Select(Function(c) If(c.ColumnName = Clave, Valor, If(c.DataType Is GetType(String), "''", If(c.DataType Is GetType(Date), "'2000-01-01'", "0"))))
        Assert.True(Ta.EjecutarNonQuery(n, $"INSERT INTO {Tabla.TableName} ({String.Join(", ", Columnas.Select(Function(c) c.ColumnName))}) VALUES ({String.Join(", ", Valores)})"), Ta.ErrorDescripcion)
    End Sub

    ''' <summary>
    ''' Runs the click, answering each window it opens: a message is accepted (its first button) and its
    ''' text kept, any other window closed. Gives the windows' types and the messages' texts.
    ''' </summary>
    Friend Shared Function Ventanas(Clic As Action, Optional Mensajes As List(Of String) = Nothing) As List(Of Type)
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

    ''' <summary>
    ''' A person's click in the control (WM_LBUTTONDOWN and UP at the point) and the keys then pressed.
    ''' </summary>
    Friend Shared Sub Clic(c As Control, x As Integer, y As Integer, ParamArray Teclas() As Object)
        For Each Msg In {&H201, &H202}
            Mensaje(c, Msg, 1, (y << 16) Or x)
        Next
        Teclear(c.FindForm(), Teclas)
    End Sub

    ''' <summary>
    ''' Keys pressed (a text is typed character by character), each to the control that holds the focus as the message
    ''' loop hands it on: WM_KEYDOWN unless the control takes it first as a command or dialog key, with its WM_CHAR, then WM_KEYUP.
    ''' </summary>
    Friend Shared Sub Teclear(frm As Form, ParamArray Teclas() As Object)
        For Each Tecla In Teclas
            If TypeOf Tecla Is String Then
                For Each Caracter In CStr(Tecla)
                    Pulsar(frm, If(Caracter = "."c, Keys.OemPeriod, CType(AscW(Char.ToUpper(Caracter)), Keys)), Caracter)
                Next
            Else
                Pulsar(frm, Tecla, If(Tecla = Keys.Space, " "c, Nothing))
            End If
        Next
    End Sub

    Private Shared Sub Pulsar(frm As Form, Tecla As Keys, Caracter As Char)
        Dim Foco = Enfocado(frm)
        If Not Foco.PreProcessMessage(Message.Create(Foco.Handle, &H100, New IntPtr(Tecla), IntPtr.Zero)) Then
            Mensaje(Foco, &H100, Tecla, 0)
            If Caracter <> Nothing Then Mensaje(Foco, &H102, AscW(Caracter), 0)
        End If
        Mensaje(If(Enfocado(frm), Foco), &H101, Tecla, 0)
    End Sub

    Private Shared Sub Mensaje(c As Control, Msg As Integer, w As Integer, l As Integer)
        If c Is Nothing OrElse c.IsDisposed Then Return ' A window gone (an editing cell's, once its row is saved) takes no message.
        GetType(Control).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {Message.Create(c.Handle, Msg, New IntPtr(w), New IntPtr(l))})
        Application.DoEvents()
    End Sub

    Private Shared Function Enfocado(c As Control) As Control
        If c.Focused Then Return c
        Return c.Controls.Cast(Of Control)().Select(Function(h) Enfocado(h)).FirstOrDefault(Function(h) h IsNot Nothing)
    End Function

    ''' <summary>Runs the steps once the screen has shown (zFormBase takes no key before its Shown ends), as a person waits for it.</summary>
    Friend Shared Sub AlMostrarse(frm As zFormBase, Pasos As Action)
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               If Not CBool(GetType(zFormBase).GetField("mOnShownFinalizado", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(frm)) Then Return
                               t.Dispose()
                               Pasos()
                           End Sub
        t.Start()
    End Sub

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

    <Fact>
    Public Sub UnAlbaranSeFacturaYLaFacturaLlevaSusTotales()
        Dim Ta As New zTableAdapter With {.MostrarMensajesError = False}
        Dim n As Integer
        For Each Tabla In {"AlbaranesVenta_Cabecera", "AlbaranesVenta_Lineas", "FacturasVenta_Cabecera", "FacturasVenta_Lineas", "FacturasVenta_Vto"}
            Assert.True(Ta.EjecutarNonQuery(n, $"DELETE FROM {Tabla} WHERE Serie = 'F22'"), Ta.ErrorDescripcion)
        Next
        ' The customer, its payment method, representative and rate, the warehouse and a 0 % tax, each on file.
        Registro(New CapaDatos.DsIva.IvaDataTable, 90)
        Registro(New CapaDatos.DsFormasDePago.FormasDePagoDataTable, 90)
        Registro(New CapaDatos_Gestion.DsRepresentantes.RepresentantesDataTable, 90)
        Registro(New CapaDatos_Gestion.DsTarifas.TarifasDataTable, 90)
        Registro(New CapaDatos_Stocks.DsAlmacenes.AlmacenesDataTable, 90)
        Registro(New CapaDatos.DsClientes.ClientesDataTable, 9023)
        Assert.True(Ta.EjecutarNonQuery(n, "UPDATE Clientes SET Forma_Pago = 90, Representante = 90, Tarifa_Cliente = 90 WHERE Codigo = 9023"), Ta.ErrorDescripcion)
        If Ta.EjecutarEscalarInt("SELECT COUNT(*) FROM Series WHERE Serie = 'F22'") = 0 Then Assert.True(Ta.EjecutarNonQuery(n, "INSERT INTO Series (Serie, Descripcion) VALUES ('F22', 'F22')"), Ta.ErrorDescripcion)

        ' A delivery note of two lines (2 x 10.00 at 10 % off, 1 x 5.00) made and saved by the delivery
        ' note screen's maintenance, then invoiced.
        Dim Mensajes As New List(Of String)
        Dim Errores As String = "", Importe As Decimal
        Ventanas(Sub()
                     Dim Albaran As New CapaDatosProcesos.SalesNoteMaintenance(True, True)
                     Albaran.Nuevo()
                     Albaran.CabeceraActual.Serie = "F22"
                     Albaran.CabeceraActual.Num_Albaran = 0 ' as the point of sale's CopyCommandLines: GrabarAlbaran numbers it
                     Albaran.CabeceraActual.Codigo_Cliente = 9023
                     Albaran.CabeceraActual.Fecha_Albaran = Date.Today
                     Albaran.CabeceraActual.Almacen = 90
                     For Each Valores In {({2D, 10D, 10D}), ({1D, 5D, 0D})}
                         Dim Linea = CType(Albaran.Lin(1).NewRow(), CapaDatos_Gestion.DsAlbaranesGestion.AlbaranesVenta_LineasRow)
                         Linea.Serie = "F22"
                         Linea.Linea = Albaran.Lin(1).Rows.Count + 1
                         Linea.Descripcion = "LINEA"
                         Linea.Unidades = Valores(0)
                         Linea.Precio = Valores(1)
                         Linea.Dto1 = Valores(2)
                         Linea.Dto2 = 0
                         Linea.Iva = 90
                         Linea.Porcen_Iva = 0
                         Linea.Porcen_Recargo = 0
                         Albaran.Lin(1).Rows.Add(Linea)
                     Next
                     Errores = Albaran.GrabarAlbaran(1, False)
                     Dim Factura As CapaDatosProcesos.NativeInvoiceDocument = Nothing
                     If Errores = "" Then Errores = Albaran.Facturar(Date.Today, Factura, 1, Importe)
                 End Sub, Mensajes)
        Assert.True(Errores = "" AndAlso Mensajes.Count = 0, Errores & String.Join(" | ", Mensajes))
        Assert.Equal(23D, Ta.EjecutarEscalarDec("SELECT Total_Albaran FROM AlbaranesVenta_Cabecera WHERE Serie = 'F22' AND Num_Albaran = 1"))

        ' The invoice holds the note as its line, with its totals; the note is marked invoiced.
        Assert.Equal(23D, Importe)
        Assert.Equal(23D, Ta.EjecutarEscalarDec("SELECT Total_Factura FROM FacturasVenta_Cabecera WHERE Serie = 'F22' AND Num_Factura = 1"))
        Assert.Equal(23D, Ta.EjecutarEscalarDec("SELECT Total FROM FacturasVenta_Lineas WHERE Serie = 'F22' AND Num_Factura = 1 AND Num_Albaran = 1"))
        Assert.Equal(1, Ta.EjecutarEscalarInt("SELECT COUNT(*) FROM AlbaranesVenta_Cabecera WHERE Serie = 'F22' AND Num_Albaran = 1 AND Facturado = 1"))
    End Sub

    <Fact>
    Public Sub UnaRemesaSeGrabaEnSuPantallaYSeLee()
        Dim Ta As New zTableAdapter With {.MostrarMensajesError = False}
        Dim n As Integer
        For Each Tabla In {"Remesas_Cabecera_SEPA", "Remesas_Lineas_SEPA"}
            Assert.True(Ta.EjecutarNonQuery(n, $"DELETE FROM {Tabla} WHERE Num_Remesa IN (9024, 9025)"), Ta.ErrorDescripcion)
        Next
        Registro(New CapaDatos_Gestion.DsMedioDeCobros.MedioDeCobrosDataTable, 90)
        Dim Mensajes As New List(Of String)

        ' A new remittance typed in on the remittances screen (its collection medium on file) and saved
        ' after the screen's confirmation (answered from a timer). No file gathers due dates into its
        ' lines: the screen's Generate, Manual selection, Group and Manual due date buttons have no
        ' handler (README).
        Using frm As New FormsBackOffice.SepaBatchForm With {.EditarDirectamente = "9024"}
            Ventanas(Sub() frm.Show())
            Dim Fichero = CType(frm.Controls.Find("Nombre_Fichero", True).Single(), TellaNoEditorTexto)
            frm.Enfocar(Fichero)
            Fichero.Value = "REMESA9024"
            Dim Medio = CType(frm.Controls.Find("Medio_Cobro", True).Single(), TellaNoEditorNumerico)
            frm.Enfocar(Medio)
            Medio.Value = 90
            Dim Cargo = CType(frm.Controls.Find("Fecha_Cargo", True).Single(), TellaNoEditorFecha)
            frm.Enfocar(Cargo)
            Cargo.Value = Date.Today
            frm.Enfocar(Fichero)
            ' Saved, the screen opened for this remittance closes while its Save is still running (as the customer's).
            Try
                Ventanas(Sub() Grabar(frm), Mensajes)
            Catch ex As NullReferenceException When frm.IsDisposed
            End Try
        End Using
        Assert.Equal({Traducs.Traducs.Traduc(7849)}, Mensajes)
        Assert.Equal("REMESA9024", Ta.EjecutarEscalarString("SELECT Nombre_Fichero FROM Remesas_Cabecera_SEPA WHERE Num_Remesa = 9024"))
        Assert.Equal(90D, Ta.EjecutarEscalarDec("SELECT Medio_Cobro FROM Remesas_Cabecera_SEPA WHERE Num_Remesa = 9024"))
        Assert.Equal(Date.Today, Ta.EjecutarEscalarFecha("SELECT Fecha_Cargo FROM Remesas_Cabecera_SEPA WHERE Num_Remesa = 9024", Date.MinValue))

        ' A remittance with the receipt of an invoice's due date as its line (inserted here, as no file
        ' gathers it), opened on the screen: the line's account changed in its grid is saved with it.
        Assert.True(Ta.EjecutarNonQuery(n, "INSERT INTO Remesas_Cabecera_SEPA (Num_Remesa, Medio_Cobro, Fecha_Cargo, Nombre_Fichero, Total_Remesa, Remesa_Emitida) VALUES (9025, 90, '2026-01-31 00:00:00.000', 'REMESA9025', 23, 0)"), Ta.ErrorDescripcion)
        Assert.True(Ta.EjecutarNonQuery(n, "INSERT INTO Remesas_Lineas_SEPA (Num_Remesa, Linea, Num_Serie, Num_Factura, Num_Recibo, Codigo_Cliente, Nombre_Cliente, Importe, Fecha_Vto, Estado_Recibo, Cta_Cliente, Apunte_Agrupado, Recibo_Impreso, Apunte_Manual) VALUES (9025, 1, 'F24', 1, 1, 9024, 'CLIENTE 9024', 23, '2026-01-31 00:00:00.000', 1, '', 0, 0, 0)"), Ta.ErrorDescripcion)
        Mensajes.Clear()
        Using frm As New FormsBackOffice.SepaBatchForm With {.EditarDirectamente = "9025"}
            Ventanas(Sub() frm.Show())
            Dim Grid = CType(frm.Controls.Find("GridRemesas_Lineas", True).Single(), TellaNoGrid)
            Assert.Equal(23D, CDec(Grid.Rows(0).Cells("Importe").Value))
            Grid.Rows(0).Cells("Cta_Cliente").Value = "ES7620770024003102575766"
            Try
                Ventanas(Sub() Grabar(frm), Mensajes)
            Catch ex As NullReferenceException When frm.IsDisposed
            End Try
        End Using
        Assert.Equal({Traducs.Traducs.Traduc(7849)}, Mensajes)
        Assert.Equal("ES7620770024003102575766", Ta.EjecutarEscalarString("SELECT Cta_Cliente FROM Remesas_Lineas_SEPA WHERE Num_Remesa = 9025 AND Linea = 1"))
    End Sub

    <Fact>
    Public Sub EnUnaLineaDeRemesaUnValorTecleadoYEnterPasanALaSiguienteColumnaEditable()
        ' Remittance 9026 with one line (inserted here, as no file gathers it), on the screen as the menu opens it: its number
        ' typed and Enter read it, F4 edits it; a click on the line's IBAN, the IBAN typed and Enter.
        Dim Ta As New zTableAdapter With {.MostrarMensajesError = False}
        Dim n As Integer
        For Each Tabla In {"Remesas_Cabecera_SEPA", "Remesas_Lineas_SEPA"}
            Assert.True(Ta.EjecutarNonQuery(n, $"DELETE FROM {Tabla} WHERE Num_Remesa = 9026"), Ta.ErrorDescripcion)
        Next
        Registro(New CapaDatos_Gestion.DsMedioDeCobros.MedioDeCobrosDataTable, 90)
        Assert.True(Ta.EjecutarNonQuery(n, "INSERT INTO Remesas_Cabecera_SEPA (Num_Remesa, Medio_Cobro, Fecha_Cargo, Nombre_Fichero, Total_Remesa, Remesa_Emitida) VALUES (9026, 90, '2026-01-31 00:00:00.000', 'REMESA9026', 23, 0)"), Ta.ErrorDescripcion)
        Assert.True(Ta.EjecutarNonQuery(n, "INSERT INTO Remesas_Lineas_SEPA (Num_Remesa, Linea, Num_Serie, Num_Factura, Num_Recibo, Codigo_Cliente, Nombre_Cliente, Importe, Fecha_Vto, Estado_Recibo, Cta_Cliente, Apunte_Agrupado, Recibo_Impreso, Apunte_Manual) VALUES (9026, 1, 'F24', 1, 1, 9024, 'CLIENTE 9024', 23, '2026-01-31 00:00:00.000', 1, '', 0, 0, 0)"), Ta.ErrorDescripcion)
        Using frm As New FormsBackOffice.SepaBatchForm
            Ventanas(Sub() frm.Show())
            Dim Numero = CType(frm.Controls.Find("Num_Remesa", True).Single(), TellaNoEditorNumerico)
            frm.Enfocar(Numero)
            Numero.Value = 9026
            Ventanas(Sub() Teclear(frm, Keys.Enter, Keys.F4))
            Dim Grid = CType(frm.Controls.Find("GridRemesas_Lineas", True).Single(), TellaNoGrid)
            Dim Vista = Grid.Controls.OfType(Of DataGridView)().Single()
            Dim Celda = Vista.GetCellDisplayRectangle(Vista.Columns("Cta_IBAN").Index, 0, False)
            Clic(Vista, Celda.X + 5, Celda.Y + 5, "ES7620770024003102575766", Keys.Enter)
            Assert.Equal("ES7620770024003102575766", CStr(Grid.Rows(0).Cells("Cta_IBAN").Value))
            Assert.Equal("Cta_Cliente", Grid.ActiveCell.Column.Key)
            Assert.True(Grid.ActiveCell.IsInEditMode)
        End Using
    End Sub

    <Fact>
    Public Sub UnaAgenciaDeTransporteSeGrabaConSuCodigoYSeLee()
        Dim Ta As New zTableAdapter With {.MostrarMensajesError = False}
        Dim n As Integer
        Assert.True(Ta.EjecutarNonQuery(n, "DELETE FROM Agencias_Transporte WHERE Codigo IN (0, 31)"))
        Dim Mensajes As New List(Of String)

        ' A new carrier opened on its screen under code 31, its name typed in and saved.
        Using frm As New FormsBackOffice.AgenciasTransporteForm With {.EditarDirectamente = "31"}
            Ventanas(Sub() frm.Show())
            Dim Nombre = CType(frm.Controls.Find("Nombre", True).Single(), TellaNoEditorTexto)
            frm.Enfocar(Nombre)
            Nombre.Value = "AGENCIA 31"
            frm.Enfocar(frm.Controls.Find("Direccion", True).Single())
            Try
                Ventanas(Sub() Grabar(frm), Mensajes)
            Catch ex As NullReferenceException When frm.IsDisposed
            End Try
        End Using
        Assert.Equal({Traducs.Traducs.Traduc(7849)}, Mensajes)
        Assert.Equal("AGENCIA 31", Ta.EjecutarEscalarString("SELECT Nombre FROM Agencias_Transporte WHERE Codigo = 31"))
        Assert.Equal(0, Ta.EjecutarEscalarInt("SELECT COUNT(*) FROM Agencias_Transporte WHERE Codigo = 0"))
    End Sub

    <Fact>
    Public Sub UnaZonaSeGrabaConLaDescripcionTecleada()
        Dim Ta As New zTableAdapter With {.MostrarMensajesError = False}
        Dim n As Integer
        Assert.True(Ta.EjecutarNonQuery(n, "DELETE FROM Zonas WHERE Codigo IN (0, 31)"))
        Dim Mensajes As New List(Of String)

        ' A new zone under code 31, its description typed in and saved at once (the focus still on it).
        Using frm As New FormsBasicos.FormZonas With {.EditarDirectamente = "31"}
            Ventanas(Sub() frm.Show())
            Dim Descripcion = CType(frm.Controls.Find("Descripcion", True).Single(), TellaNoEditorTexto)
            frm.Enfocar(Descripcion)
            Descripcion.Value = "ZONA 31"
            Try
                Ventanas(Sub() Grabar(frm), Mensajes)
            Catch ex As NullReferenceException When frm.IsDisposed
            End Try
        End Using
        Assert.Equal({Traducs.Traducs.Traduc(7849)}, Mensajes)
        Assert.Equal("ZONA 31", Ta.EjecutarEscalarString("SELECT Descripcion FROM Zonas WHERE Codigo = 31"))
    End Sub

    <Fact>
    Public Sub UnMedioDeCobroSeGrabaConSuCodigo()
        Dim Ta As New zTableAdapter With {.MostrarMensajesError = False}
        Dim n As Integer
        Assert.True(Ta.EjecutarNonQuery(n, "DELETE FROM MedioDeCobros WHERE Codigo IN (0, 746)"))
        Dim Mensajes As New List(Of String)

        ' A new collection medium under code 746, its description typed in and saved.
        Using frm As New FormsBackOffice.MedioDeCobrosForm With {.EditarDirectamente = "746"}
            Ventanas(Sub() frm.Show())
            Dim Descripcion = CType(frm.Controls.Find("Descripcion", True).Single(), TellaNoEditorTexto)
            frm.Enfocar(Descripcion)
            Descripcion.Value = "MEDIO 746"
            Try
                Ventanas(Sub() Grabar(frm), Mensajes)
            Catch ex As NullReferenceException When frm.IsDisposed
            End Try
        End Using
        Assert.Equal({Traducs.Traducs.Traduc(7849)}, Mensajes)
        Assert.Equal("MEDIO 746", Ta.EjecutarEscalarString("SELECT Descripcion FROM MedioDeCobros WHERE Codigo = 746"))
        Assert.Equal(0, Ta.EjecutarEscalarInt("SELECT COUNT(*) FROM MedioDeCobros WHERE Codigo = 0"))
    End Sub

    <Fact>
    Public Sub UnClienteDeComercioSeGraba()
        Dim Ta As New zTableAdapter With {.MostrarMensajesError = False}
        Dim n As Integer
        Assert.True(Ta.EjecutarNonQuery(n, "DELETE FROM Clientes WHERE Codigo = 9461"))
        Dim Mensajes As New List(Of String)

        ' A new customer under code 9461 on the commercial customers screen, its name typed in and saved.
        Using frm As New FormsBasicos.TradeAccountForm With {.EditarDirectamente = "9461"}
            Ventanas(Sub() frm.Show())
            Dim Nombre = CType(frm.Controls.Find("Nombre_Fiscal", True).Single(), TellaNoEditorTexto)
            frm.Enfocar(Nombre)
            Nombre.Value = "CLIENTE 9461"
            Try
                Ventanas(Sub() Grabar(frm), Mensajes)
            Catch ex As NullReferenceException When frm.IsDisposed
            End Try
        End Using
        Assert.Equal({Traducs.Traducs.Traduc(7849)}, Mensajes)
        Assert.Equal("CLIENTE 9461", Ta.EjecutarEscalarString("SELECT Nombre_Fiscal FROM Clientes WHERE Codigo = 9461"))
    End Sub

    <Fact>
    Public Sub FinEnFacturasMuestraLaUltimaConSusVencimientos()
        Dim Ta As New zTableAdapter With {.MostrarMensajesError = False}
        Dim n As Integer
        Assert.True(Ta.EjecutarNonQuery(n, "DELETE FROM FacturasVenta_Vto WHERE Serie = 'ZZ42'"), Ta.ErrorDescripcion)
        ' The last invoice (number 999042, series ZZ42) with its two due dates.
        Registro(New CapaDatos_Gestion.DsFacturasGestion.FacturasVenta_CabeceraDataTable, "ZZ42", "Serie")
        Assert.True(Ta.EjecutarNonQuery(n, "UPDATE FacturasVenta_Cabecera SET Num_Factura = 999042 WHERE Serie = 'ZZ42'"), Ta.ErrorDescripcion)
        For Each Linea In {1, 2}
            Assert.True(Ta.EjecutarNonQuery(n, $"INSERT INTO FacturasVenta_Vto (Serie, Num_Factura, Linea, Fecha, Importe) VALUES ('ZZ42', 999042, {Linea}, '2026-12-1{Linea}', 10)"), Ta.ErrorDescripcion)
        Next
        Dim Mensajes As New List(Of String)

        ' The invoices screen's End button shows it with its due dates.
        Using frm As New FormsBackOffice.DeliveryNoteForm2
            Ventanas(Sub() frm.Show())
            Ventanas(Sub() Boton(frm, "tsbUltimo"), Mensajes)
            Assert.Empty(Mensajes)
            Assert.Equal(999042D, CDec(CType(frm.Controls.Find("Num_Factura", True).Single(), TellaNoEditorNumerico).Value))
            Assert.Equal(2, CType(frm.Controls.Find("Grid_Resumen_Forma_Pago", True).Single(), TellaNoGrid).Rows.Count)
        End Using
    End Sub

    ' The sales documents' tests: customer 9041 (payment method, representative, rate and warehouse 41),
    ' articles 90411 (14.50, VAT 41 at 10 %) and 90412 (6.20, VAT 42 at 21 %), series V41 (the article's VAT) and
    ' no document of that series.
    Private Shared Sub DatosDocumentos()
        Dim Ta As New zTableAdapter With {.MostrarMensajesError = False}
        Dim n As Integer
        For Each Tabla In {"PresupuestosVenta_Cabecera", "PresupuestosVenta_Lineas", "PedidosVenta_Cabecera", "PedidosVenta_Lineas", "AlbaranesVenta_Cabecera", "AlbaranesVenta_Lineas"}
            Assert.True(Ta.EjecutarNonQuery(n, $"DELETE FROM {Tabla} WHERE Serie = 'V41'"), Ta.ErrorDescripcion)
        Next
        Registro(New CapaDatos.DsFormasDePago.FormasDePagoDataTable, 41)
        Registro(New CapaDatos_Gestion.DsRepresentantes.RepresentantesDataTable, 41)
        Registro(New CapaDatos_Gestion.DsTarifas.TarifasDataTable, 41)
        Registro(New CapaDatos_Stocks.DsAlmacenes.AlmacenesDataTable, 41)
        Registro(New CapaDatos.DsClientes.ClientesDataTable, 9041)
        Registro(New CapaDatos.DsSeries.SeriesDataTable, "V41", "Serie")
        For Each Orden In {"UPDATE Clientes SET Nombre_Fiscal = 'CLIENTE 9041', Forma_Pago = 41, Representante = 41, Tarifa_Cliente = 41 WHERE Codigo = 9041",
                         "UPDATE Series SET Iva_Articulo_o_Iva_Cliente_Ventas = 1 WHERE Serie = 'V41'"}
            Assert.True(Ta.EjecutarNonQuery(n, Orden), Ta.ErrorDescripcion)
        Next
        For Each Valores In {({90411D, 41D, 14.5D, 10D}), ({90412D, 42D, 6.2D, 21D})}
            Registro(New CapaDatos.DsIva.IvaDataTable, Valores(1))
            Registro(New CapaDatos.DsArticulos.ArticulosDataTable, Valores(0))
            Assert.True(Ta.EjecutarNonQuery(n, $"UPDATE Iva SET Iva = {Valores(3)} WHERE Codigo = {Valores(1)}"), Ta.ErrorDescripcion)
            Assert.True(Ta.EjecutarNonQuery(n, $"UPDATE Articulos SET Descripcion = 'ARTICULO {Valores(0)}', PVP1 = {Valores(2).ToString(Globalization.CultureInfo.InvariantCulture)}, Codigo_IVA_Venta = {Valores(1)}, Es_Articulo_Vendible_Gestion = 1 WHERE Codigo = {Valores(0)}"), Ta.ErrorDescripcion)
        Next
    End Sub

    ''' <summary>
    ''' A new document made on its screen as the menu opens it: the series shown, its number typed and F7, the
    ''' customer (and the note's warehouse) typed, two lines typed in its grid (Linea fills a line's cells:
    ''' 3 x 90411, 4 x 90412), F5.
    ''' </summary>
    Private Shared Sub NuevoDocumento(frm As zFormBase, Numero As String, Grid As String, Linea As Action(Of Infragistics.Win.UltraWinGrid.UltraGridRow, Integer))
        Dim Mensajes As New List(Of String)
        ' V41 is the configuration's sales series in memory only for the test.
        Dim Serie = CapaDatosProcesos.AppState.GeneralParams.SerieFacturacion_Por_Defecto
        CapaDatosProcesos.AppState.GeneralParams.SerieFacturacion_Por_Defecto = "V41"
        Try
            Ventanas(Sub() frm.Show())
            Assert.Equal("V41", CStr(CType(frm.Controls.Find("Serie", True).Single(), TellaNoLabelFormat).Value))
            For Each Campo In {Numero, "Codigo_Cliente", "Almacen"}
                For Each Editor In frm.Controls.Find(Campo, True).OfType(Of TellaNoEditorNumerico)()
                    frm.Enfocar(Editor)
                    Editor.Value = If(Campo = Numero, 1, If(Campo = "Almacen", 41, 9041))
                    If Campo = Numero Then Ventanas(Sub() Boton(frm, "tsbNuevo"), Mensajes)
                Next
            Next
            Dim Lineas = CType(frm.Controls.Find(Grid, True).Single(), TellaNoGrid)
            frm.Enfocar(Lineas)
            For i = 0 To 1
                Linea(Lineas.DisplayLayout.Bands(0).AddNew(), i)
                Lineas.UpdateData()
            Next
            Ventanas(Sub() Boton(frm, "tsbGrabar"), Mensajes)
        Finally
            frm.Close()
            CapaDatosProcesos.AppState.GeneralParams.SerieFacturacion_Por_Defecto = Serie
        End Try
        Assert.Equal({Traducs.Traducs.Traduc(7849)}, Mensajes)
    End Sub

    <Fact>
    Public Sub UnPresupuestoSeHaceEnSuPantallaConDosLineasYSusTotales()
        DatosDocumentos()
        NuevoDocumento(New FormsBackOffice.BudgetForm, "Num_Presupuesto", "GridPresupuestosVenta_Lineas", AddressOf LineaTecleada)
        Dim Presupuesto As New CapaDatosProcesos.SalesQuoteRecord
        Assert.True(Presupuesto.Leer("V41", 1D))
        Assert.Equal(2, Presupuesto.Lin(1).Rows.Count)
        Assert.Equal({68.3D, 9.56D, 77.86D}, {Presupuesto.Cabecera.Total_Bases, Presupuesto.Cabecera.Total_Ivas, Presupuesto.Cabecera.Total_Presupuesto})
    End Sub

    <Fact>
    Public Sub UnPedidoSeHaceEnSuPantallaConDosLineasYSusTotales()
        DatosDocumentos()
        NuevoDocumento(New FormsBackOffice.DeliveryNoteForm3, "Num_Pedido", "GridPedidosVenta_Lineas", AddressOf LineaTecleada)
        Dim Pedido As New CapaDatosProcesos.SalesOrderRecord
        Assert.True(Pedido.Leer("V41", 1D))
        Assert.Equal(2, Pedido.Lin(1).Rows.Count)
        Assert.Equal({68.3D, 9.56D, 77.86D}, {Pedido.Cabecera.Total_Bases, Pedido.Cabecera.Total_Ivas, Pedido.Cabecera.Total_Pedido})
    End Sub

    <Fact>
    Public Sub UnAlbaranSeHaceEnSuPantallaConDosLineasYSusTotales()
        DatosDocumentos()
        ' The note's lines take their price and VAT from the article typed.
        NuevoDocumento(New FormsBackOffice.DeliveryNoteForm, "Num_Albaran", "GridAlbaranesVenta_Lineas",
                       Sub(Fila, i)
                           Fila.Cells("Articulo").Value = {90411D, 90412D}(i)
                           Fila.Cells("Unidades").Value = {3D, 4D}(i)
                       End Sub)
        Dim Albaran As New CapaDatosProcesos.SalesNoteMaintenance(True, False)
        Assert.True(Albaran.Leer("V41", 1D))
        Assert.Equal(2, Albaran.Lin(1).Rows.Count)
        Assert.Equal({68.3D, 9.56D, 77.86D}, {Albaran.CabeceraActual.Total_Bases, Albaran.CabeceraActual.Total_Ivas, Albaran.CabeceraActual.Total_Albaran})
    End Sub

    <Fact>
    Public Sub UnaLineaDeAlbaranTecleadaConEnterSeGrabaConLaTeclaF5()
        ' The screen as the menu opens it: number 1 typed and F7, the customer and warehouse typed; a click into the lines grid and Space give
        ' a line, whose article and units are typed with Enter (which leaves the next column editing); then the F5 key.
        DatosDocumentos()
        Dim Serie = CapaDatosProcesos.AppState.GeneralParams.SerieFacturacion_Por_Defecto
        CapaDatosProcesos.AppState.GeneralParams.SerieFacturacion_Por_Defecto = "V41"
        Dim Mensajes As New List(Of String)
        Using frm As New FormsBackOffice.DeliveryNoteForm
            Ventanas(Sub() frm.Show())
            For Each Campo In {"Num_Albaran", "Codigo_Cliente", "Almacen"}
                Dim Editor = CType(frm.Controls.Find(Campo, True).Single(), TellaNoEditorNumerico)
                frm.Enfocar(Editor)
                Editor.Value = If(Campo = "Num_Albaran", 1, If(Campo = "Almacen", 41, 9041))
                If Campo = "Num_Albaran" Then Ventanas(Sub() Boton(frm, "tsbNuevo"), Mensajes)
            Next
            Dim Grid = CType(frm.Controls.Find("GridAlbaranesVenta_Lineas", True).Single(), TellaNoGrid)
            frm.Enfocar(Grid)
            Dim Vista = Grid.Controls.OfType(Of DataGridView)().Single()
            Clic(Vista, 50, 100, Keys.Space)
            Dim Celda = Vista.GetCellDisplayRectangle(Vista.Columns("Articulo").Index, 0, False)
            Clic(Vista, Celda.X + 5, Celda.Y + 5, "90411", Keys.Enter, "3", Keys.Enter)
            Assert.True(Grid.IsInEditMode)
            Ventanas(Sub() Teclear(frm, Keys.F5), Mensajes)
        End Using
        CapaDatosProcesos.AppState.GeneralParams.SerieFacturacion_Por_Defecto = Serie
        Assert.Equal({Traducs.Traducs.Traduc(7849)}, Mensajes)
        Dim Albaran As New CapaDatosProcesos.SalesNoteMaintenance(True, False)
        Assert.True(Albaran.Leer("V41", 1D))
        Assert.Equal({90411D, 3D}, {Albaran.Lin(1).Rows(0)("Articulo"), Albaran.Lin(1).Rows(0)("Unidades")})
    End Sub

    <Fact>
    Public Sub ConF9EnUnCampoLasTeclasDelTecladoTactilSeEscribenEnElYNoSeSolapan()
        ' A new note on Albaranes opened as the menu opens it (ShowDialog; number 1 and F7), F9 (the keyboard shown, hidden and
        ' shown again) and x typed in Referencia, and the touch keyboard's keys A, 1, Space and B clicked through the window system
        ' (no shift: lower case; A and 1 lie over the screen's window). Under X, SendKeys types into the active window, which
        ' takes a window manager.
        Dim Wm = If(IO.File.Exists("/usr/bin/openbox"), Process.Start("openbox"), Nothing)
        DatosDocumentos()
        Dim Serie = CapaDatosProcesos.AppState.GeneralParams.SerieFacturacion_Por_Defecto
        CapaDatosProcesos.AppState.GeneralParams.SerieFacturacion_Por_Defecto = "V41"
        Try
            Using Menu As New FormsBackOffice.MainMenuForm, frm As New FormsBackOffice.DeliveryNoteForm
                Menu.Show()
                Dim Texto As String = Nothing, Solapadas As List(Of String) = Nothing, fallo As Exception = Nothing
                AlMostrarse(frm,
                    Sub()
                        Try
                            Dim Numero = frm.Controls.Find("Num_Albaran", True).OfType(Of TellaNoEditorNumerico)().First()
                            frm.Enfocar(Numero)
                            Numero.Value = 1
                            Boton(frm, "tsbNuevo")
                            Dim Referencia = frm.Controls.Find("Referencia", True).Single()
                            frm.Enfocar(Referencia)
                            Teclear(frm, Keys.F9, Keys.F9, Keys.F9, "x")
                            Dim Teclado = Application.OpenForms.OfType(Of zFormTeclado)().Single()
                            For Each Tecla In {"ZLaTecla30", "ZLaTecla2", "ZLaTecla58", "ZLaTecla47"}
                                Dim c = Teclado.Controls.Find(Tecla, True).Single(), p = c.PointToScreen(New Drawing.Point(c.Width \ 2, c.Height \ 2))
                                Process.Start("xdotool", $"mousemove {p.X} {p.Y} click 1").WaitForExit()
                                For i = 1 To 20 : Application.DoEvents() : Threading.Thread.Sleep(50) : Next
                            Next
                            Texto = Referencia.Text
                            Dim Teclas = Teclado.Controls.Find("TableLayoutTeclado", True).Single().Controls.Cast(Of Control)().ToList()
                            Solapadas = Teclas.Where(Function(t) Teclas.Any(Function(o) o IsNot t AndAlso o.Bounds.IntersectsWith(t.Bounds))).Select(Function(t) t.Name).ToList()
                        Catch ex As Exception
                            fallo = ex
                        End Try
                        FormsBasicosTests.Pulsar(frm, "tsbCancelar") : frm.Close()
                    End Sub)
                frm.ShowDialog(Menu)
                Assert.Null(fallo)
                Assert.Equal("xa1 b", Texto)
                Assert.Empty(Solapadas)
            End Using
        Finally
            CapaDatosProcesos.AppState.GeneralParams.SerieFacturacion_Por_Defecto = Serie
            Wm?.Kill()
        End Try
    End Sub

    <Fact>
    Public Sub ConF9EnUnaCeldaDelGridElTecladoTactilEscribeEnEllaYLaSigue()
        ' A new note on Albaranes as the menu opens it, a line added in its grid (a click and Space), a click on its article and
        ' 9 typed (as the window system hands a key on); the F9 button, the keyboard's key 1 clicked, then Enter: the article
        ' is 91, and the keyboard stands just below the next cell being edited.
        Dim Wm = If(IO.File.Exists("/usr/bin/openbox"), Process.Start("openbox"), Nothing)
        DatosDocumentos()
        Dim Serie = CapaDatosProcesos.AppState.GeneralParams.SerieFacturacion_Por_Defecto
        CapaDatosProcesos.AppState.GeneralParams.SerieFacturacion_Por_Defecto = "V41"
        Try
            Using frm As New FormsBackOffice.DeliveryNoteForm
                Ventanas(Sub() frm.Show())
                Dim Numero = frm.Controls.Find("Num_Albaran", True).OfType(Of TellaNoEditorNumerico)().First()
                frm.Enfocar(Numero)
                Numero.Value = 1
                Ventanas(Sub() Boton(frm, "tsbNuevo"))
                Dim Grid = CType(frm.Controls.Find("GridAlbaranesVenta_Lineas", True).Single(), TellaNoGrid)
                frm.Enfocar(Grid)
                Dim Vista = Grid.Controls.OfType(Of DataGridView)().Single()
                Clic(Vista, 50, 100, Keys.Space)
                Dim Celda = Vista.GetCellDisplayRectangle(Vista.Columns("Articulo").Index, 0, False)
                Clic(Vista, Celda.X + 5, Celda.Y + 5)
                frm.Activate() ' As a person brings the screen to the front first (the window manager has just started).
                For i = 1 To 40
                    If Form.ActiveForm Is frm Then Exit For
                    Application.DoEvents() : Threading.Thread.Sleep(50)
                Next
                SendKeys.SendWait("9")
                Boton(frm, "tsbTecladoTactil")
                Dim Teclado = Application.OpenForms.OfType(Of zFormTeclado)().Single()
                Clic(Teclado.Controls.Find("ZLaTecla2", True).Single(), 5, 5)
                Teclear(frm, Keys.Enter)
                Assert.Equal(91D, Grid.Rows(0).Cells("Articulo").Value)
                Dim Siguiente = Vista.GetCellDisplayRectangle(Vista.CurrentCell.ColumnIndex, 0, False)
                Assert.True(Grid.IsInEditMode AndAlso Teclado.Visible)
                Assert.Equal(Vista.PointToScreen(New Drawing.Point(0, Siguiente.Bottom)).Y + 1, Teclado.Top)
            End Using
        Finally
            CapaDatosProcesos.AppState.GeneralParams.SerieFacturacion_Por_Defecto = Serie
            Wm?.Kill()
        End Try
    End Sub

    ' A quote's or order's line as typed: article, units, price and VAT (those screens look up no article).
    Private Shared Sub LineaTecleada(Fila As Infragistics.Win.UltraWinGrid.UltraGridRow, i As Integer)
        Fila.Cells("Articulo").Value = {90411D, 90412D}(i)
        Fila.Cells("Descripcion").Value = $"ARTICULO {Fila.Cells("Articulo").Value}"
        Fila.Cells("Unidades").Value = {3D, 4D}(i)
        Fila.Cells("Precio").Value = {14.5D, 6.2D}(i)
        Fila.Cells("Iva").Value = {41D, 42D}(i)
        Fila.Cells("Porcen_Iva").Value = {10D, 21D}(i)
    End Sub

    ' The screen's tool bar button (tsbNuevo F7, tsbGrabar F5), once the screen has opened.
    Private Shared Sub Boton(frm As zFormBase, Nombre As String)
        For i = 1 To 10
            Application.DoEvents()
            Threading.Thread.Sleep(50)
        Next
        CType(GetType(zFormBase).GetProperty(Nombre, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(frm), ToolStripButton).PerformClick()
    End Sub

    ' The screen's Save button (F5) on its tool bar, once the screen has opened.
    Private Shared Sub Grabar(frm As zFormBase)
        Boton(frm, "tsbGrabar")
    End Sub

    <Fact>
    Public Sub UnPedidoProgramadoSeHaceEnSuPantallaConDosLineasYSusTotales()
        ' Customer 9044, the configuration's sales series P41 with no scheduled order; the screen as the menu opens it:
        ' the series shown, number 1 typed and F7, the customer typed, a line typed in its grid (3 x 14.50 at VAT 41
        ' of 10 %) and F5, then F4 and a second line (4 x 6.20 at VAT 42 of 21 %) and F5.
        Dim Ta As New zTableAdapter With {.MostrarMensajesError = False}
        Dim n As Integer
        For Each Tabla In {"PedidosProgramadosVenta_Cabecera", "PedidosProgramadosVenta_Lineas"}
            Assert.True(Ta.EjecutarNonQuery(n, $"DELETE FROM {Tabla} WHERE Serie = 'P41'"), Ta.ErrorDescripcion)
        Next
        Registro(New CapaDatos.DsClientes.ClientesDataTable, 9044)
        Dim Serie = CapaDatosProcesos.AppState.GeneralParams.SerieFacturacion_Por_Defecto
        CapaDatosProcesos.AppState.GeneralParams.SerieFacturacion_Por_Defecto = "P41"
        Dim Mensajes As New List(Of String)
        Using frm As New FormsBackOffice.PedidosProgramadosForm
            Ventanas(Sub() frm.Show())
            Assert.Equal("P41", CStr(CType(frm.Controls.Find("Serie", True).Single(), TellaNoLabelFormat).Value))
            For Each Campo In {"Num_Pedido", "Codigo_Cliente"}
                Dim Editor = CType(frm.Controls.Find(Campo, True).Single(), TellaNoEditorNumerico)
                frm.Enfocar(Editor)
                Editor.Value = If(Campo = "Num_Pedido", 1, 9044)
                If Campo = "Num_Pedido" Then Ventanas(Sub() Boton(frm, "tsbNuevo"), Mensajes)
            Next
            ' Each line as a person adds it: a click into the lines grid and Space give a new line; a click on its units, which
            ' are typed with its price, VAT % and VAT (Tab from cell to cell, Enter); F5 with that line active. The second
            ' line is added once the order is read again (its number and Enter) and edited (F4).
            Dim Grid = CType(frm.Controls.Find("Grid", True).Single(), TellaNoGrid)
            Dim Vista = Grid.Controls.OfType(Of DataGridView)().Single()
            For Each Linea In {({"3", "14.5", "10", "41"}), ({"4", "6.2", "21", "42"})}.Select(Function(v, i) (v, i))
                If Linea.i = 1 Then
                    Dim Numero = CType(frm.Controls.Find("Num_Pedido", True).Single(), TellaNoEditorNumerico)
                    frm.Enfocar(Numero)
                    Numero.Value = 1
                    Ventanas(Sub() Teclear(frm, Keys.Enter, Keys.F4), Mensajes)
                End If
                Clic(Vista, 50, 100, Keys.Space)
                Dim Celda = Vista.GetCellDisplayRectangle(Vista.Columns("Unidades").Index, Linea.i, False)
                Clic(Vista, Celda.X + 5, Celda.Y + 5, Linea.v(0), Keys.Tab, Linea.v(1), Keys.Tab, Keys.Tab, Keys.Tab, Keys.Tab, Linea.v(2), Keys.Tab, Linea.v(3), Keys.Enter)
                Ventanas(Sub() Teclear(frm, Keys.F5), Mensajes)
            Next
        End Using
        CapaDatosProcesos.AppState.GeneralParams.SerieFacturacion_Por_Defecto = Serie
        Assert.Equal({Traducs.Traducs.Traduc(7849), Traducs.Traducs.Traduc(7849)}, Mensajes)

        ' Read back with its lines and totals.
        Dim Pedido As New CapaDatosProcesos.ScheduledOrderRecord
        Assert.True(Pedido.Leer("P41", 1D))
        Assert.Equal(9044D, Pedido.Cabecera.Codigo_Cliente)
        Assert.Equal(2, Pedido.Lin(1).Rows.Count)
        Assert.Equal({68.3D, 9.56D, 77.86D}, {Pedido.Cabecera.Total_Bases, Pedido.Cabecera.Total_Ivas, Pedido.Cabecera.Total_Pedido})
    End Sub

End Class
