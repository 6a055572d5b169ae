Imports System.Windows.Forms
Imports CapaUtil
Imports FormsBasicos
Imports Xunit

' FormsBasicos: the warehouses screen as the settings screens' maintenance button opens it (a zFormBase form
' on CapaDatosProcesos's WarehouseLookup), the payment methods screen, the article screen and the terminal settings
' screen, against the SQL Server stand-in with db/TpvNet.sql.
Public Class FormsBasicosTests

    Public Sub New()
        Dim ds As New DsConexionesRemotas()
        Dim fila = ds.ConexionesRemotas.AddConexionesRemotasRow(1, "Tienda", "127.0.0.1", 1433, "127.0.0.1", 8000, "", "usuario", "<password>", 8001, zClsAplicacion.ConexBdp.ConexionSQL.EnumTipoConexionDatos.TcpDirecta)
        Dim conexion As New zClsAplicacion.ConexBdp(fila)
        conexion.BaseDatosConexion = "TpvNet"
        GetType(zClsAplicacion).GetField("mConexActiva", Reflection.BindingFlags.Static Or Reflection.BindingFlags.NonPublic).SetValue(Nothing, conexion)
        ' As the back office and the point of sale start: record locks are kept in the process.
        zClsAplicacion.WCF_Cliente.ForzadoSinWCF = True
        Dim n As Integer
        Dim Ta As New zTableAdapter()
        Assert.True(Ta.EjecutarNonQuery(n, "DELETE FROM Almacenes WHERE Codigo IN (0, 71)"))
        Assert.True(Ta.EjecutarNonQuery(n, "INSERT INTO Almacenes (Codigo, Descripcion) VALUES (71, 'CENTRAL')"))
        Assert.True(Ta.EjecutarNonQuery(n, "DELETE FROM FormasDePago WHERE Codigo = 93"))
    End Sub

    ''' <summary>
    ''' Clicks a button of the form's toolbar, answering Yes to the messages it shows; gives their texts.
    ''' </summary>
    Friend Shared Function Pulsar(frm As Form, boton As String) As List(Of String)
        Dim textos As New List(Of String)
        Using t As New Timer With {.Interval = 100}
            AddHandler t.Tick, Sub()
                                   Dim m = Application.OpenForms.OfType(Of zMsgBox)().FirstOrDefault()
                                   If m IsNot Nothing AndAlso m.Visible Then
                                       textos.Add(m.Controls.Find("lblAviso", True).Single().Text)
                                       CType(m.Controls.Find("Boton1", True).Single(), CapaRecursos.BotonNaranja).PerformClick()
                                   End If
                               End Sub
            t.Start()
            CType(frm.Controls.Find("tsPrincipal", True).Single(), ToolStrip).Items(boton).PerformClick()
            Application.DoEvents()
            t.Stop()
        End Using
        Return textos
    End Function

    ''' <summary>
    ''' Opens the screen on its record as the menus do (EditarDirectamente: a dialog, which a save
    ''' closes) and runs the steps on it once shown; a screen still open is then cancelled.
    ''' </summary>
    Private Shared Sub Editar(frm As zFormBase, pasos As Action)
        Dim fallo As Runtime.ExceptionServices.ExceptionDispatchInfo = Nothing
        AddHandler frm.Shown, Sub() frm.BeginInvoke(New Action(Sub()
                                                                    Try
                                                                        pasos()
                                                                    Catch ex As Exception
                                                                        fallo = Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(ex)
                                                                    End Try
                                                                    If frm.Visible Then Pulsar(frm, "tsbCancelar")
                                                                End Sub))
        frm.LanzarFormulario()
        fallo?.Throw()
    End Sub

    Private Shared Function Leer(tabla As String, columnas As String, codigo As Integer) As DataRow
        Dim Dt As New DataTable
        Using Ta As New zTableAdapter
            Ta.FillConParametros(Dt, columnas, tabla, "Codigo = @Codigo", New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Codigo", codigo)}, "", True)
        End Using
        Return If(Dt.Rows.Count = 0, Nothing, Dt.Rows(0))
    End Function

    Private Shared Function Descripcion(codigo As Integer) As Object
        Dim Fila = Leer("Almacenes", "Descripcion", codigo)
        Return If(Fila Is Nothing, Nothing, Fila(0))
    End Function

    Friend Shared Sub Escribir(frm As Form, campo As String, valor As Object)
        Dim Editor = frm.Controls.Find(campo, True).Single()
        CallByName(Editor, "Value", CallType.Let, valor)
        Editor.DataBindings("Value").WriteValue()
    End Sub

    <Fact>
    Public Sub ElAlmacenAbiertoParaEditarSeGuardaConLaDescripcionNueva()
        Dim frm As New WarehouseMaintenanceForm With {.EditarDirectamente = "71"}
        Editar(frm, Sub()
                        Assert.Equal(zModTipos.TipoModoMto.Edicion, frm.ModoMantenimiento)
                        Assert.Equal("CENTRAL", CStr(CType(frm.Controls.Find("Descripcion", True).Single(), TellaNoEditorTexto).Value))
                        Escribir(frm, "Descripcion", "NORTE")

                        ' Saving asks for confirmation, once.
                        Assert.Single(Pulsar(frm, "tsbGrabar"))
                    End Sub)
        Assert.Equal("NORTE", Descripcion(71))
    End Sub

    <Fact>
    Public Sub LaFormaDePagoNuevaSeGuardaConSusValoresIniciales()
        Dim frm As New FormasDePagoForm()
        frm.Show()
        Application.DoEvents()
        Try
            CType(frm.Controls.Find("Codigo", True).Single(), TellaNoEditorNumerico).Value = 93
            Assert.Empty(Pulsar(frm, "tsbNuevo"))
            Assert.Equal(zModTipos.TipoModoMto.Edicion, frm.ModoMantenimiento)
            Escribir(frm, "Descripcion", "CHEQUE")
            Assert.Single(Pulsar(frm, "tsbGrabar"))
        Finally
            frm.Close()
        End Try
        ' The new record starts as "Sin Especificar" (Tipo_FP 1) with no early-payment discount.
        Dim Fila = Leer("FormasDePago", "Descripcion, Tipo_FP, Dto_Pronto_Pago", 93)
        Assert.NotNull(Fila)
        Assert.Equal("CHEQUE", Fila("Descripcion"))
        Assert.Equal(1D, CDec(Fila("Tipo_FP")))
        Assert.Equal(0D, CDec(Fila("Dto_Pronto_Pago")))
    End Sub

    <Fact>
    Public Sub SinCodigoElAlmacenNuevoSeRechazaConElAvisoDelFormulario()
        Dim frm As New WarehouseMaintenanceForm()
        frm.Show()
        Application.DoEvents()
        Try
            Dim textos = Pulsar(frm, "tsbNuevo")
            Assert.Equal({Traducs.Traducs.Traduc(7854)}, textos.ToArray())
            Assert.Equal(zModTipos.TipoModoMto.Inicial, frm.ModoMantenimiento)
            Assert.Null(Descripcion(0))
        Finally
            frm.Close()
        End Try
    End Sub

    <Fact>
    Public Sub ElArticuloAbiertoDesdeElMenuGuardaSuPrecioNuevoYSinDepartamentoSeRechaza()
        ' The installation's general parameters, which the screen reads.
        BackOfficeTests.Registro(New CapaDatos.DsParamGenerales.ParamGeneralesDataTable, 1)
        ' An article as the program keeps it: each column of the screen's table with a value.
        Dim n As Integer
        Dim Ta As New zTableAdapter()
        Assert.True(Ta.EjecutarNonQuery(n, "DELETE FROM Articulos WHERE Codigo = 5921"))
        Dim Bd As New DataTable
        Ta.FillRaw(Bd, "SELECT * FROM Articulos WHERE 1 = 0", True, True)
        Dim Columnas = New CapaDatos.DsArticulos.ArticulosDataTable().Columns.Cast(Of DataColumn)().Where(Function(c) Bd.Columns.Contains(c.ColumnName)).ToList()
        Using Cmd As New SqlClient.SqlCommand($"INSERT INTO Articulos ({String.Join(", ", Columnas.Select(Function(c) c.ColumnName))}) VALUES ({String.Join(", ", Columnas.Select(Function(c) "@" & c.ColumnName))})", Ta.Conexion())
            For Each c In Columnas
                Cmd.Parameters.AddWithValue("@" & c.ColumnName, If(c.ColumnName = "Codigo", 5921D, If(c.ColumnName = "Descripcion", "TARTA DE QUESO", If(c.ColumnName = "PVP1", CObj(3.5D),
                    If(c.DataType Is GetType(String), "", If(c.DataType Is GetType(Date), New Date(2000, 1, 1), If(c.DataType Is GetType(Boolean), CObj(False), CObj(0D))))))))
            Next
            If Cmd.Connection.State <> ConnectionState.Open Then Cmd.Connection.Open()
            Assert.Equal(1, Cmd.ExecuteNonQuery())
        End Using

        ' The screen as the point of sale's menu option "Artículos" creates it, on that article:
        ' first the price is edited and saved, then, sold at the till, it is left without its
        ' sales department.
        For Each Departamento In {7D, 0D}
            Dim frm = CType(Activator.CreateInstance(GetType(ArticleForm3)), ArticleForm3)
            frm.EditarDirectamente = "5921"
            Editar(frm, Sub()
                Assert.Equal(zModTipos.TipoModoMto.Edicion, frm.ModoMantenimiento)
                Escribir(frm, If(Departamento = 0D, "Cod_Depto_Venta", "PVP1UltraMaskedEdit"), If(Departamento = 0D, 0D, 4.25D))
                Dim Textos = Pulsar(frm, "tsbGrabar")
                Assert.Single(Textos)
                If Departamento = 0D Then
                    ' Refused with the screen's list of errors; nothing is saved.
                    Assert.StartsWith(Traducs.Traducs.Traduc(7910), Textos(0))
                    Assert.Contains(Traducs.Traducs.Traduc(5820), Textos(0))
                    Assert.Equal(7D, CDec(Leer("Articulos", "Cod_Depto_Venta", 5921)(0)))
                Else
                    ' Saving asks for confirmation once and keeps the new price.
                    Assert.Equal(Traducs.Traducs.Traduc(7849), Textos(0))
                    Assert.Equal(4.25D, CDec(Leer("Articulos", "PVP1", 5921)(0)))
                    Assert.True(Ta.EjecutarNonQuery(n, "UPDATE Articulos SET Es_Articulo_Vendible_TPV = 1, Cod_Depto_Venta = 7 WHERE Codigo = 5921"))
                End If
            End Sub)
        Next
    End Sub

    <Fact>
    Public Sub LaConfiguracionDelTerminalGuardaSuCamareroYRechazaUnoQueNoExiste()
        ' The terminal settings the point of sale's Configuracion option opens, on terminal 63.
        Dim n As Integer
        Dim Ta As New zTableAdapter()
        ' The terminal's payment method for errors must be a payment on account (Tipo_FP 25).
        For Each s In {"DELETE FROM Terminales WHERE Codigo = 63", "DELETE FROM Camareros WHERE Codigo IN (6301, 6302)", "DELETE FROM FormasDePago WHERE Codigo = 63",
                       "INSERT INTO FormasDePago (Codigo, Descripcion, Tipo_FP, FormaPago_Destino, Tipo_Pasarela, FP_SinCambio, NoAbrirCajon, Sumar_Importe_Aviso_Caja, Pagos_No_Acumulables, Recibo_Bancario, EmitirVencimientos_SinRecibos, Activar_Divisa_Gibraltar, UnaLibra_x_Euros_Gibraltar, Tipo_Pasarela_Web) VALUES (63, 'A CUENTA', 25, 0, 0, 0, 1, 0, 0, 0, 0, 0, 0, 0)",
                       "INSERT INTO Camareros (Codigo, Nombre) VALUES (6301, 'ANA')"}
            Assert.True(Ta.EjecutarNonQuery(n, s))
        Next
        ' The terminal as the program keeps it: each column of the screen's table with a value.
        Dim Bd As New DataTable
        Ta.FillRaw(Bd, "SELECT * FROM Terminales WHERE 1 = 0", True, True)
        Dim Columnas = New CapaDatos.DsTerminales.TerminalesDataTable().Columns.Cast(Of DataColumn)().Where(Function(c) Bd.Columns.Contains(c.ColumnName)).ToList()
        Using Cmd As New SqlClient.SqlCommand($"INSERT INTO Terminales ({String.Join(", ", Columnas.Select(Function(c) c.ColumnName))}) VALUES ({String.Join(", ", Columnas.Select(Function(c) "@" & c.ColumnName))})", Ta.Conexion())
            For Each c In Columnas
                Cmd.Parameters.AddWithValue("@" & c.ColumnName, If(c.ColumnName = "Codigo", 63D, If(c.ColumnName = "Descripcion", "BARRA", If(c.ColumnName = "FormaPago_ParaErrores", CObj(63D),
                    If(c.DataType Is GetType(String), "", If(c.DataType Is GetType(Date), New Date(2000, 1, 1), If(c.DataType Is GetType(Boolean), CObj(False), CObj(0D))))))))
            Next
            If Cmd.Connection.State <> ConnectionState.Open Then Cmd.Connection.Open()
            Assert.Equal(1, Cmd.ExecuteNonQuery())
        End Using
        ' Its messages answered with their first button, their texts kept.
        Dim Textos As New List(Of String)
        Using t As New Timer With {.Interval = 100}
            AddHandler t.Tick, Sub()
                                   For Each m In Application.OpenForms.OfType(Of zMsgBox)().Where(Function(x) x.Modal AndAlso x.Visible).ToList()
                                       Textos.Add(m.Controls.Find("lblAviso", True).Single().Text)
                                       CType(m.Controls.Find("Boton1", True).Single(), CapaRecursos.BotonNaranja).PerformClick()
                                   Next
                               End Sub
            t.Start()
            ' The default waiter written and saved with the screen's Save button (once it has taken the value).
            ' The texts until the save is done (a screen left open is then cancelled).
            Dim Guardar = Function(camarero As Decimal)
                              Dim Vistos As List(Of String) = Nothing
                              Using frm As New TerminalConfigForm With {.EditarDirectamente = "63"}
                                  Editar(frm, Sub()
                                                  Assert.Equal(zModTipos.TipoModoMto.Edicion, frm.ModoMantenimiento)
                                                  Escribir(frm, "Camarero_Defecto", camarero)
                                                  For i = 1 To 10
                                                      Application.DoEvents()
                                                      Threading.Thread.Sleep(50)
                                                  Next
                                                  CType(frm.Controls.Find("tsPrincipal", True).Single(), ToolStrip).Items("tsbGrabar").PerformClick()
                                                  For i = 1 To 10
                                                      Application.DoEvents()
                                                      Threading.Thread.Sleep(50)
                                                  Next
                                                  Vistos = New List(Of String)(Textos)
                                              End Sub)
                              End Using
                              Textos.Clear()
                              Return Vistos
                          End Function
            ' An employee's code: saving asks for confirmation, once.
            Assert.Equal(Traducs.Traducs.Traduc(7849), Assert.Single(Guardar(6301D)))
            Assert.Equal(6301D, Ta.EjecutarEscalarDec("SELECT Camarero_Defecto FROM Terminales WHERE Codigo = 63", -1))
            ' A code the employees don't hold: the save is refused with the screen's message.
            Dim Aviso = Assert.Single(Guardar(6302D))
            Assert.StartsWith(Traducs.Traducs.Traduc(7910), Aviso)
            Assert.Contains(Traducs.Traducs.Traduc(9010), Aviso)
        End Using
        Assert.Equal(6301D, Ta.EjecutarEscalarDec("SELECT Camarero_Defecto FROM Terminales WHERE Codigo = 63"))
    End Sub

    <Fact>
    Public Sub LaEntradaMasivaGuardaElArticuloAptoParaMenoresMarcado()
        BackOfficeTests.Registro(New CapaDatos.DsParamGenerales.ParamGeneralesDataTable, 1)
        BackOfficeTests.Registro(New CapaDatos.DsIva.IvaDataTable, 90)
        Dim n As Integer
        Dim Ta As New zTableAdapter()
        Assert.True(Ta.EjecutarNonQuery(n, "DELETE FROM Articulos WHERE Codigo = 5923"))
        ' One row typed in the grid, the suitable-for-minors box ticked, and the batch saved with Yes
        ' (the profile choice closed: no profile linking).
        Using frm As New ArticleMassEntryForm()
            frm.Show()
            Application.DoEvents()
            Dim Ds = CType(GetType(ArticleMassEntryForm).GetProperty("ArticlesDataSet", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(frm), CapaDatosProcesos.DsEntradaMasivaArticulos)
            Dim Fila = Ds.Articulos.NewArticulosRow()
            Fila.Codigo = 5923D
            Fila.Descripcion = "ZUMO NARANJA"
            Fila.Departamento = 7D
            Fila.PVP1 = 2.5D
            Fila.Codigo_Iva = 90D
            Ds.Articulos.AddArticulosRow(Fila)
            CType(frm.Controls.Find("AptoMenores", True).Single(), TellaNoEditorCheck).Checked = True
            BackOfficeTests.Ventanas(Sub() GetType(ArticleMassEntryForm).GetMethod("Grabar", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(frm, Nothing))
            frm.Close()
        End Using
        Dim Guardado = Leer("Articulos", "Descripcion, Articulo_Apto_Menores", 5923)
        Assert.NotNull(Guardado)
        Assert.Equal("ZUMO NARANJA", Guardado("Descripcion"))
        Assert.True(CBool(Guardado("Articulo_Apto_Menores")))
    End Sub

    <Fact>
    Public Sub CadaCasillaDeNumeracionDeInformesGuardaSuPropioBit()
        ' The three report numbering checks of the general settings screen, each handed the settings'
        ' string (all off) as its binding to that one column does.
        Using frm As New GeneralParamsLiteForm()
            Dim Casillas = {"InfDocumentosporSerie", "InfDocumentosporSerieAgrupado", "InfSeguimientoAbonos"}.Select(Function(nombre) CType(frm.Controls.Find(nombre, True).Single(), TellaNoEditorCheck)).ToArray()
            For Each Casilla In Casillas
                Casilla.DataBindings.Clear()
                Casilla.BitArrayString = "NNNNNNNNNN"
            Next
            ' Only "Docum. x Serie Agrupado" ticked (as a click does): the string it writes, handed
            ' back to all three, shows that one alone.
            Casillas(1).CheckState = CheckState.Checked
            Dim Guardado = Casillas(1).BitArrayString
            Assert.Equal(1, Guardado.Count(Function(ch) ch = "S"c))
            For Each Casilla In Casillas
                Casilla.BitArrayString = Guardado
            Next
            Assert.Equal({False, True, False}, Casillas.Select(Function(c) c.Checked).ToArray())
        End Using
    End Sub

End Class
