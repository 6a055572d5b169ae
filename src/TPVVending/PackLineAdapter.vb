Imports CapaDatos

''' <summary>
''' The pack of an order line being edited on the pack screen: its definition (Pack, with its
''' articles by group in PlatosPack_Lineas), the articles chosen for the line (TablaLineas, the
''' order's Comandas_Packs rows of the line) and their supplements (TablaSuplementos).
''' </summary>
Public Class PackLineAdapter

    Protected TpvRuntime As VendingTerminal
    Protected Pack As CapaDatosProcesos.BreakdownRules
    Protected PlatosPack_Lineas As DsDefinicionPacks.DefinicionPacks_LineasDataTable
    Protected Procesador As PrepaidCardSaleProcessor
    Protected LineaPack As DsComandas.Comandas_LineasRow

    Public ReadOnly TablaLineas As New DsComandas.Comandas_PacksDataTable
    Public ReadOnly TablaSuplementos As New DsComandas.Comandas_SuplementosDataTable

    ''' <summary>
    ''' The group whose choice is being made (0 when none).
    ''' </summary>
    Public GrupoAparcado As Integer

    Protected ReadOnly Property ColorSubtitulos As Integer
        Get
            Return TpvRuntime.General.Color_Letra_Articulos_SubTitulos_Packs
        End Get
    End Property

    Protected ReadOnly Property Color_Fondo_PantallaLinea As Integer
        Get
            Return TpvRuntime.General.Color_Fondo_PantallaPacks
        End Get
    End Property

    ''' <summary>
    ''' The profile's price column of the pack's price type (PVP1 to PVP5), else of the mode's.
    ''' </summary>
    Protected ReadOnly Property NombreColumnaPrecio As String
        Get
            Dim Tipo As Decimal = If(Pack Is Nothing OrElse Pack.Cabecera.IsNull("Tipo_Precio") OrElse Pack.Cabecera.Tipo_Precio <= 0, TpvRuntime.General.Tipo_Precio, Pack.Cabecera.Tipo_Precio)
            If Tipo < 1 OrElse Tipo > 5 Then Return ""
            Return "PVP" & CInt(Tipo)
        End Get
    End Property

    ''' <summary>
    ''' Reads the pack of the order line Linea (its PLU is the pack's code) and the articles and
    ''' supplements the order holds for it.
    ''' </summary>
    Public Sub CargarLineas(ByVal Pedido As PrepaidCardSaleProcessor, ByVal Linea As DsComandas.Comandas_LineasRow, ByVal Terminal As VendingTerminal)
        Procesador = Pedido
        LineaPack = Linea
        TpvRuntime = Terminal
        TablaLineas.Clear()
        TablaSuplementos.Clear()
        Pack = New CapaDatosProcesos.BreakdownRules(True)
        If Not Pack.Leer(Linea.PLU) Then
            PlatosPack_Lineas = Nothing
            Return
        End If
        PlatosPack_Lineas = CType(Pack.Lin(1), DsDefinicionPacks.DefinicionPacks_LineasDataTable)
        For Each Fila As DataRow In Pedido.Lin(CapaDatosProcesos.Order2.Tabla.Packs).Select("Linea_Comanda = " & CapaUtil.zSQL.Numero(Linea.Linea))
            TablaLineas.ImportRow(Fila)
        Next
        For Each Fila As DataRow In Pedido.Lin(CapaDatosProcesos.Order2.Tabla.Suplementos).Select("Linea_Comandas = " & CapaUtil.zSQL.Numero(Linea.Linea))
            TablaSuplementos.ImportRow(Fila)
        Next
        TablaLineas.AcceptChanges()
        TablaSuplementos.AcceptChanges()
    End Sub

    Public ReadOnly Property HayLineas As Boolean
        Get
            Return PlatosPack_Lineas IsNot Nothing AndAlso PlatosPack_Lineas.Count > 0
        End Get
    End Property

    Public Sub DeshacerCambios()
        TablaLineas.RejectChanges()
        TablaSuplementos.RejectChanges()
    End Sub

    ''' <summary>
    ''' The articles chosen replace the line's pack articles in the order.
    ''' </summary>
    Public Sub ConfirmarCambios()
        Dim Packs As DataTable = Procesador.Lin(CapaDatosProcesos.Order2.Tabla.Packs)
        For Each Fila As DataRow In Packs.Select("Linea_Comanda = " & CapaUtil.zSQL.Numero(LineaPack.Linea))
            Fila.Delete()
        Next
        For Each Fila As DataRow In TablaLineas.Select()
            Packs.ImportRow(Fila)
        Next
        TablaLineas.AcceptChanges()
        TablaSuplementos.AcceptChanges()
    End Sub

    Public Sub CerrarPack()
        TablaLineas.Clear()
        TablaSuplementos.Clear()
        PlatosPack_Lineas = Nothing
        Pack = Nothing
        GrupoAparcado = 0
    End Sub

End Class
