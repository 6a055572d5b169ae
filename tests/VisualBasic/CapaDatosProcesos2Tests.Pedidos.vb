Imports CapaDatosProcesos
Imports CapaUtil
Imports Xunit

' Orders, the articles' lists and the packages: a profile article copied into the list, a package of
' payment methods, an empty purchase note file, and an article sold with no employee set.
Partial Public Class CapaDatosProcesos2Tests

    <Fact>
    Public Sub UnArticuloDelPerfilPasaSusProporcionesYSuInvitacionAlArticuloDeLaLista()
        ' A profile article sold whole or as a half (second proportion), not to be given as an invitation.
        Dim Perfil As New LantaZa.WebLink_ComandosEncriptados_InOut.InternalProfileArticlesDataType With {
            .ArtDescription = "TORTILLA", .Proportion1Description = "ENTERA", .Proportion2Active = True, .Proportion2Description = "MEDIA",
            .Proportion2Amount = 0.5D, .Proportion2Price1 = 3.2D, .Proportion2Price5 = 3.5D, .Proportion2PluDiscount = 7201, .ApplyDiscountsInProp = True,
            .NotAllowedAsInvitation = True}
        Dim Lista As New LantaZa.WebLink_ComandosEncriptados_InOut.InternalArticleListDataType With {.ArtCode = 7201}

        Call New ArticleOrderMapper().CopyProfileArticleToList(Perfil, Lista)

        Assert.Equal("TORTILLA", Lista.ArtDescription)
        Assert.Equal({"ENTERA", "MEDIA"}, {Lista.Proportion1Description, Lista.Proportion2Description})
        Assert.True(Lista.Proportion2Active)
        Assert.Equal({0.5D, 3.2D, 3.5D}, {Lista.Proportion2Amount, Lista.Proportion2Price1, Lista.Proportion2Price5})
        Assert.Equal(7201L, Lista.Proportion2PluDiscount)
        Assert.True(Lista.ApplyDiscountsInProp)
        Assert.True(Lista.NotAllowedAsInvitation)
    End Sub

    <Fact>
    Public Sub UnPaqueteDeFormasDePagoLlevaLasDeLaBaseDeDatos()
        Dim Ta = Conectar()
        FormasDePago(Ta)
        ' The exporter as the communications screen makes it, asked for the payment methods only.
        Dim Exportador As New DataExporter()
        Dim Resultado As String = Nothing
        Dim Log As String = ConAvisos(Sub() Resultado = Exportador.ExportSelectedTables(New List(Of DataExporter.enumSeleccionOpcionesEnvio) From {DataExporter.enumSeleccionOpcionesEnvio.FormasPago}, Nothing, Nothing, Nothing, Nothing))
        Assert.True(Log = "", Log)
        Assert.Equal("", Resultado)
        Assert.Equal({"EFECTIVO", "TARJETA"}, Exportador.DsSincronizar.Tables("FormasDePago").Select("Codigo IN (1, 2)", "Codigo").Select(Function(f) CStr(f("Descripcion")).Trim()).ToArray())
    End Sub

    <Fact>
    Public Sub UnFicheroDeAlbaranesDeCompraVacioSeAnotaComoNoGrabadoYNoSeVuelveALeer()
        Dim Ta = Conectar()
        ' The import's supplier and warehouse, and the five tax rates it needs (4, 10, 21, 0 and 5%).
        BackOfficeTests.Registro(New CapaDatos_Stocks.DsProveedores.ProveedoresDataTable, 72)
        BackOfficeTests.Registro(New CapaDatos_Stocks.DsAlmacenes.AlmacenesDataTable, 72)
        Ejecutar(Ta, "DELETE FROM Iva WHERE Codigo IN (721, 722, 723, 724, 725)")
        For Each v In {(721, 4), (722, 10), (723, 21), (724, 0), (725, 5)}
            Ejecutar(Ta, $"INSERT INTO Iva (Codigo, Iva, Recargo) VALUES ({v.Item1}, {v.Item2}, 0)")
        Next
        Dim Carpeta = IO.Path.Combine(IO.Path.GetTempPath(), "imp_" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(Carpeta)
        ' A note file that came empty: no header, no lines and no CHK line to end it.
        IO.File.WriteAllText(IO.Path.Combine(Carpeta, "envfradis72.txt"), "")
        Dim Ds As New CapaDatos.DsImportaciones
        Dim R = Ds.DTZensalix4.NewDTZensalix4Row()
        Rellenar(R)
        R.Rapport = True
        R.FicheroRapport = IO.Path.Combine(Carpeta, "rapport.txt")
        R.RutaAlbaC = Carpeta
        R.AlbaCProveedor = 72
        R.AlbaCAlmacen = 72
        Ds.DTZensalix4.AddDTZensalix4Row(R)

        Dim Log As String = ConAvisos(Sub() ImportProcessor4.ImportPurchaseNotes(R, "P71", 4, 10, 21, 0, 5, False))
        Assert.True(Log = "", Log)
        ' No note to save: the report says so, and the file is renamed so the next import leaves it.
        Assert.Contains("INTENTANDO GRABAR", IO.File.ReadAllText(R.FicheroRapport))
        Assert.True(IO.File.Exists(IO.Path.Combine(Carpeta, "zenvfradis72.txt")))
        Ejecutar(Ta, "DELETE FROM Iva WHERE Codigo IN (721, 722, 723, 724, 725)")
        IO.Directory.Delete(Carpeta, True)
    End Sub

    <Fact>
    Public Sub UnArticuloVendidoSinEmpleadoEntraEnLaComandaSinEmpleado()
        ' The point of sale's terminal as PuntoVentaTests sets it up (the engine keeps the first terminal's
        ' configuration and articles for the whole process).
        Const TerminalDeVenta As Integer = 8
        Conectar()
        Dim TerminalAnterior As Decimal = zClsAplicacion.TerminalPorDefecto
        PuntoVentaTests.TerminalDeBarra()
        PuntoVentaTests.TerminalDeLaMaquina(TerminalAnterior)

        Dim Mensajes As New List(Of String)
        Using t As New System.Windows.Forms.Timer With {.Interval = 100}
            AddHandler t.Tick, Sub()
                                   For Each f In System.Windows.Forms.Application.OpenForms.OfType(Of zMsgBox)().Where(Function(x) x.Modal AndAlso x.Visible).ToList()
                                       Mensajes.Add(f.Controls.Find("lblAviso", True).Single().Text) : f.Close()
                                   Next
                               End Sub
            t.Start()
            Using Venta As New OrderEntry(TerminalDeVenta, Date.Today, 1, Nothing, 0D, Nothing)
                ' A coffee keyed in before any employee is chosen: the line goes in with no employee (0).
                Venta.ExecuteFunction(ModTiposTpv.FuncionesTpv.TpvPLU, Nothing, "5911")
                Dim Linea = DirectCast(Assert.Single(Venta.OrderLines.Select()), CapaDatos.DsComandas.Comandas_LineasRow)
                Assert.Equal({5911D, 1D, 0D}, {Linea.PLU, Linea.Unidades, Linea.Empleado})
                ' Paid in cash, still with no employee: the ticket is saved and the order left empty.
                Venta.ExecuteFunction(ModTiposTpv.FuncionesTpv.TpvImporteEntregado, Nothing, "10")
                Assert.Equal(0, Venta.OrderLines.Rows.Count)
            End Using
            t.Stop()
        End Using
        Assert.Empty(Mensajes)
    End Sub

End Class
