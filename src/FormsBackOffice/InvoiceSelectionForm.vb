' Sets up a form's grid to show rows of the VistaDocRemesasHosSEPA view, with a selection column
' and payment amounts. PropiedadesControles first registers the grid with the FocoGrid helper
' under a grid-level restriction. It then hides every column of the first band and shows eleven
' named ones again. Next it registers one restriction per visible column and calls
' AsignarFiltrosEdicion once, after all of those registrations. Last it applies translated
' captions, numeric masks, widths and display order to the same band.
Partial Public Class InvoiceSelectionForm

    ''' <summary>
    ''' Receives every grid and column registration made in PropiedadesControles, so it must already
    ''' hold an instance when that method runs.
    ''' </summary>
    Private WithEvents FocoGrid As CapaUtil.zClsFoco 'Para añadirle componentes

#Region "VARIABLES GRID"

    Private DtemDocum As CapaDatos.DsDocumentos.VistaDocRemesasHosSEPADataTable
    Private Trabajando As Boolean
#End Region

#Region "FUNCIONES PRIVADAS"

    ''' <summary>
    ''' Each column is looked up by name, so the grid's first band must already contain the view's
    ''' columns before this runs.
    ''' </summary>
    Private Sub PropiedadesControles()

        ' VistaDocRemesasHosSEPA --> Terminal + Numero_Documento + Fecha_Sistema + Codigo_Cliente + Nombre_Fiscal + Total_Documento + Seleccion + Importe_Pendiente + Total_A_Pagar + Comentario_Error  + Importe_Pagado 

        ' Lectura 
        Dim Res As CapaUtil.zClsRestriccion
        ' The grid is registered as GridNoEditable, with this restriction passed alongside it and
        ' GridPermitirModificarLineas set to True.
        Res = New CapaUtil.zClsRestriccion(CapaUtil.zModTipos.TipoRes.SiempreValidar)
        Res.GridPermitirModificarLineas = True

        ' No editable 
        Dim ResNoEditar As New CapaUtil.zClsRestriccion(CapaUtil.zModTipos.TipoRes.ColumnaNoEditable)
        ResNoEditar.ColumnaEditable = False


        ' Editables / no obligatorias 
        Dim ResEditOpc As New CapaUtil.zClsRestriccion(CapaUtil.zModTipos.TipoRes.ColumnaNoEditable)
        ResEditOpc.ColumnaEditable = True

        ' Fecha por defecto 
        Dim ResFechaDef As New CapaUtil.zClsRestriccion(CapaUtil.zModTipos.TipoRes.FechaCorta)
        ResFechaDef.ValorPorDefecto = CapaUtil.zSQL.FechaMinima

        ' Boton Busqueda
        Dim ResBusq As New CapaUtil.zClsRestriccion(CapaUtil.zModTipos.TipoRes.ColumnaBotonBusqueda)
        ResBusq.ColumnaBotonBusqueda = True
        ResBusq.SQL_Tabla = "MedioDeCobros"
        ResBusq.SQL_Columnas = "Codigo,Descripcion"
        ResBusq.ColumnaBotonBusqueda = True
        ' AddGrid( , tipo, restriccion)
        FocoGrid.AddGrid(Grid, CapaUtil.zModTipos.TipoRes.GridNoEditable, Res)

        ' Hiding every column first means any column the view gains later stays hidden unless it
        ' is added to the list that follows.
        With Grid.DisplayLayout.Bands(0)
            ' Ocultar columnas 
            For f As Integer = 0 To .Columns.Count - 1
                .Columns(f).Hidden = True
            Next
            ' Quitar el Hidden si se requiere ver la columna en cuestión
            .Columns.Item("Terminal").Hidden = False
            .Columns.Item("Numero_Documento").Hidden = False
            .Columns.Item("Fecha_Sistema").Hidden = False
            .Columns.Item("Codigo_Cliente").Hidden = False
            .Columns.Item("Nombre_Fiscal").Hidden = False
            .Columns.Item("Total_Documento").Hidden = False
            .Columns.Item("Seleccion").Hidden = False
            .Columns.Item("Importe_Pendiente").Hidden = False
            .Columns.Item("Total_A_Pagar").Hidden = False
            .Columns.Item("Comentario_Error").Hidden = False
            .Columns.Item("Importe_Pagado").Hidden = False

        End With

        ' Seven columns take the ColumnaNoEditable type directly. The rest take Ninguna, with
        ' either a restriction object or, for Seleccion, False as the fourth argument.
        FocoGrid.AddGridR(Grid, "Terminal", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        FocoGrid.AddGridR(Grid, "Numero_Documento", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        FocoGrid.AddGridR(Grid, "Fecha_Sistema", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        FocoGrid.AddGridR(Grid, "Codigo_Cliente", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        FocoGrid.AddGridR(Grid, "Seleccion", CapaUtil.zModTipos.TipoRes.Ninguna, False, Nothing)
        FocoGrid.AddGridR(Grid, "Nombre_Fiscal", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        FocoGrid.AddGridR(Grid, "Total_Documento", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, ResNoEditar)
        FocoGrid.AddGridR(Grid, "Importe_Pendiente", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, ResNoEditar)
        FocoGrid.AddGridR(Grid, "Total_A_Pagar", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, ResEditOpc)
        FocoGrid.AddGridR(Grid, "Comentario_Error", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        FocoGrid.AddGridR(Grid, "Importe_Pagado", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        ' Called once, after every AddGridR call, with the form itself as the first argument.
        FocoGrid.AsignarFiltrosEdicion(Me, Nothing, Nothing)

        With Grid.DisplayLayout.Bands(0)
            '--> PROPIEDADES COLUMNAS GRID
            ' VistaDocRemesasHosSEPA  --> Terminal + Numero_Documento + Fecha_Sistema + Codigo_Cliente + Nombre_Fiscal + Total_Documento + Seleccion + Importe_Pendiente + Total_A_Pagar + Comentario_Error  + Importe_Pagado 
            .Columns.Item("Numero_Documento").Header.Caption = Traducs.Traducs.Traduc(3789)
            .Columns.Item("Seleccion").Header.Caption = Traducs.Traducs.Traduc(4692)
            .Columns.Item("Fecha_Sistema").Header.Caption = Traducs.Traducs.Traduc(4105)
            .Columns.Item("Codigo_Cliente").Header.Caption = Traducs.Traducs.Traduc(4041)
            .Columns.Item("Nombre_Fiscal").Header.Caption = Traducs.Traducs.Traduc(4043)
            .Columns.Item("Total_Documento").Header.Caption = Traducs.Traducs.Traduc(4693)
            .Columns.Item("Importe_Pendiente").Header.Caption = Traducs.Traducs.Traduc(4694)
            .Columns.Item("Total_A_Pagar").Header.Caption = Traducs.Traducs.Traduc(4695)
            .Columns.Item("Comentario_Error").Header.Caption = Traducs.Traducs.Traduc(4696)
            .Columns.Item("Importe_Pagado").Header.Caption = Traducs.Traducs.Traduc(4697)
            '--> PROPIEDADES COLUMNAS GRID
            .Columns("Total_Documento").MaskInput = "{LOC}{double:-10." & CapaUtil.zDecimales.PrecioParaTotal & "}"
            .Columns("Total_Documento").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right

            ' Same mask as Total_Documento: a signed double with up to ten integer digits and
            ' PrecioParaTotal decimal places, in locale format. If PrecioParaTotal were 2, the
            ' mask would read {LOC}{double:-10.2}, so -1234.5 would be shown as -1234.50,
            ' right-aligned.
            .Columns("Importe_Pendiente").MaskInput = "{LOC}{double:-10." & CapaUtil.zDecimales.PrecioParaTotal & "}"
            .Columns("Importe_Pendiente").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right

            .Columns("Total_A_Pagar").MaskInput = "{LOC}{double:-10." & CapaUtil.zDecimales.PrecioParaTotal & "}"
            .Columns("Total_A_Pagar").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right

            .Columns("Importe_Pagado").MaskInput = "{LOC}{double:-10." & CapaUtil.zDecimales.PrecioParaTotal & "}"
            .Columns("Importe_Pagado").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right

            ' Nombre_Fiscal and Comentario_Error get the widest columns, since they hold free
            ' text.
            .Columns("Terminal").Width = 50
            .Columns("Numero_Documento").Width = 90
            .Columns("Fecha_Sistema").Width = 70
            .Columns("Total_Documento").Width = 80
            .Columns("Seleccion").Width = 50
            .Columns("Codigo_Cliente").Width = 50
            .Columns("Nombre_Fiscal").Width = 250
            .Columns("Importe_Pendiente").Width = 80
            .Columns("Total_A_Pagar").Width = 80
            .Columns("Comentario_Error").Width = 350
            .Columns("Importe_Pagado").Width = 80

            ' Positions 0 to 10 cover the eleven visible columns once each, so this order is what
            ' the user sees. It differs from the view's column order: Total_Documento comes before
            ' Nombre_Fiscal, and Importe_Pagado before Importe_Pendiente.
            .Columns("Terminal").Header.VisiblePosition = 0
            .Columns("Numero_Documento").Header.VisiblePosition = 1
            .Columns("Fecha_Sistema").Header.VisiblePosition = 2
            .Columns("Codigo_Cliente").Header.VisiblePosition = 3
            .Columns("Total_Documento").Header.VisiblePosition = 4
            .Columns("Nombre_Fiscal").Header.VisiblePosition = 5
            .Columns("Importe_Pagado").Header.VisiblePosition = 6
            .Columns("Importe_Pendiente").Header.VisiblePosition = 7
            .Columns("Total_A_Pagar").Header.VisiblePosition = 8
            .Columns("Seleccion").Header.VisiblePosition = 9
            .Columns("Comentario_Error").Header.VisiblePosition = 10

        End With
    End Sub

#End Region

End Class
