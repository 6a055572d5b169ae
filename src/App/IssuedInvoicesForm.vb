' Sets up the form's issued-invoice grid and its validation helper. It registers both date editors
' and the grid with ObjFoco, makes the grid read-only with row selection, and hides every column
' before showing a fixed subset. It then orders, sizes, captions and right-aligns the columns,
' including five numbered groups of tax columns. Integer-coded columns get drop-down value lists
' from AEAT.SII_Convertir so they show text. Filters, edit filters and free edit mode are applied
' last, once the layout is complete.
Option Strict Off
Option Explicit On

Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid

Partial Public Class IssuedInvoicesForm
    Inherits CapaUtil.FormBaseVisual

    Private SplashEspere As CapaUtil.SplashEspere
    ''' <summary>
    ''' Shared validation and focus helper. AnyadirRestricciones uses it from its first line without
    ''' a null check, so it must exist before that method runs.
    ''' </summary>
    Private ObjFoco As CapaUtil.zClsFoco
    Private MostrandoModoPruebas As Boolean = False
    Private MostrandoGestionAvanzada As Boolean = False

    ''' <summary>
    ''' Applies all grid and validation settings in one pass. It indexes columns by key, so band 0
    ''' must already be bound to a source that has every named column.
    ''' </summary>
    Private Sub AnyadirRestricciones()

        ' Both date editors are registered as always validated, while the grid is registered with
        ' no restriction.
        ObjFoco.Add(FechaInicial, CapaUtil.zModTipos.TipoRes.SiempreValidar)
        ObjFoco.Add(EndDateEditor, CapaUtil.zModTipos.TipoRes.SiempreValidar)
        ObjFoco.AddGrid(InvoiceGrid, CapaUtil.zModTipos.TipoRes.Ninguna)

        With InvoiceGrid
            With .DisplayLayout.Bands(0)

                ' Adding, deleting, updating and moving columns are all switched off, so users can
                ' only view and select rows.
                .Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
                .Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
                .Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
                .Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False

                .Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect

                Dim i As Integer


                ' Every column is hidden first, so any column not re-shown below stays hidden.
                ' That includes columns the source has that this method never names. Eleven
                ' columns end up visible.
                For i = 0 To .Columns.Count - 1
                    .Columns(i).Hidden = True
                Next

                .Columns("ID_Factura").Hidden = False
                .Columns("ID_FacturaFinalAsiento").Hidden = False
                .Columns("FechaEmision").Hidden = False

                .Columns("ContraparteNIF").Hidden = False
                .Columns("ContraparteRazon").Hidden = False
                .Columns("NIF_NoCensado").Hidden = False

                .Columns("EstadoRegistro").Hidden = False
                .Columns("Modificada").Hidden = False
                .Columns("ErrorCodigo").Hidden = False
                .Columns("ErrorDescripcion").Hidden = False

                .Columns("TotalFactura").Hidden = False

                ' The eleven visible columns take positions 0 to 10 and appear in that order. The
                ' hidden ones get 11 to 41, so they keep a fixed order if they are ever shown.
                .Columns("Modificada").Header.VisiblePosition = 0
                .Columns("EstadoRegistro").Header.VisiblePosition = 1
                .Columns("ID_Factura").Header.VisiblePosition = 2
                .Columns("ID_FacturaFinalAsiento").Header.VisiblePosition = 3

                .Columns("FechaEmision").Header.VisiblePosition = 4
                .Columns("TotalFactura").Header.VisiblePosition = 5

                .Columns("ContraparteNIF").Header.VisiblePosition = 6
                .Columns("ContraparteRazon").Header.VisiblePosition = 7
                .Columns("NIF_NoCensado").Header.VisiblePosition = 8

                .Columns("ErrorCodigo").Header.VisiblePosition = 9
                .Columns("ErrorDescripcion").Header.VisiblePosition = 10

                .Columns("TipoDocumento").Header.VisiblePosition = 11
                .Columns("Regimen").Header.VisiblePosition = 12

                .Columns("TimeStampPresentacion").Header.VisiblePosition = 13
                .Columns("TimeStampUltimaModificacion").Header.VisiblePosition = 14
                .Columns("CSV").Header.VisiblePosition = 15

                .Columns("Descripcion").Header.VisiblePosition = 16

                .Columns("IVA1_Tipo").Header.VisiblePosition = 17
                .Columns("IVA1_Base").Header.VisiblePosition = 18
                .Columns("IVA1_Cuota").Header.VisiblePosition = 19
                .Columns("IVA1_TipoRE").Header.VisiblePosition = 20
                .Columns("IVA1_CuotaRE").Header.VisiblePosition = 21

                .Columns("IVA2_Tipo").Header.VisiblePosition = 22
                .Columns("IVA2_Base").Header.VisiblePosition = 23
                .Columns("IVA2_Cuota").Header.VisiblePosition = 24
                .Columns("IVA2_TipoRE").Header.VisiblePosition = 25
                .Columns("IVA2_CuotaRE").Header.VisiblePosition = 26

                .Columns("IVA3_Tipo").Header.VisiblePosition = 27
                .Columns("IVA3_Base").Header.VisiblePosition = 28
                .Columns("IVA3_Cuota").Header.VisiblePosition = 29
                .Columns("IVA3_TipoRE").Header.VisiblePosition = 30
                .Columns("IVA3_CuotaRE").Header.VisiblePosition = 31


                ' Each tax group n takes five positions starting at 17 + 5 × (n − 1). For group 4
                ' that is 17 + 15 = 32 for IVA4_Tipo, running through 36 for IVA4_CuotaRE.
                .Columns("IVA4_Tipo").Header.VisiblePosition = 32
                .Columns("IVA4_Base").Header.VisiblePosition = 33
                .Columns("IVA4_Cuota").Header.VisiblePosition = 34
                .Columns("IVA4_TipoRE").Header.VisiblePosition = 35
                .Columns("IVA4_CuotaRE").Header.VisiblePosition = 36

                .Columns("IVA5_Tipo").Header.VisiblePosition = 37
                .Columns("IVA5_Base").Header.VisiblePosition = 38
                .Columns("IVA5_Cuota").Header.VisiblePosition = 39
                .Columns("IVA5_TipoRE").Header.VisiblePosition = 40
                .Columns("IVA5_CuotaRE").Header.VisiblePosition = 41


                ' The narrow widths given to Modificada (10) and NIF_NoCensado (20) match their
                ' one- and two-letter captions set below.
                .Columns("ID_Factura").Width = 170
                .Columns("ID_FacturaFinalAsiento").Width = 170
                .Columns("FechaEmision").Width = 70

                .Columns("TipoDocumento").Width = 150
                .Columns("Regimen").Width = 120
                .Columns("Descripcion").Width = 200

                .Columns("ContraparteNIF").Width = 70
                .Columns("ContraparteRazon").Width = 200
                .Columns("NIF_NoCensado").Width = 20
                .Columns("EstadoRegistro").Width = 130
                .Columns("Modificada").Width = 10
                .Columns("ErrorCodigo").Width = 60
                .Columns("ErrorDescripcion").Width = 200

                .Columns("TimeStampPresentacion").Width = 80
                .Columns("TimeStampUltimaModificacion").Width = 80
                .Columns("CSV").Width = 85

                .Columns("TotalFactura").Width = 85

                ' Column keys for the five tax groups are built with String.Format. For example, i
                ' = 3 gives "IVA3_Base". Rate columns get width 50 and amount columns get 80.
                For i = 1 To 5
                    .Columns(String.Format("IVA{0}_Tipo", i)).Width = 50
                    .Columns(String.Format("IVA{0}_Base", i)).Width = 80
                    .Columns(String.Format("IVA{0}_Cuota", i)).Width = 80
                    .Columns(String.Format("IVA{0}_TipoRE", i)).Width = 50
                    .Columns(String.Format("IVA{0}_CuotaRE", i)).Width = 80
                Next

                .Columns("ID_Factura").Header.Caption = "Identificador"
                ' ID_FacturaFinalAsiento and ErrorDescripcion get empty captions. They sit right
                ' after Identificador (position 2 then 3) and Error (9 then 10), so they read as
                ' continuations of those columns.
                .Columns("ID_FacturaFinalAsiento").Header.Caption = ""
                .Columns("FechaEmision").Header.Caption = "Fecha"

                .Columns("TipoDocumento").Header.Caption = "Tipo"
                .Columns("Regimen").Header.Caption = "Régimen"
                .Columns("Descripcion").Header.Caption = "Descripción"

                .Columns("ContraparteNIF").Header.Caption = "NIF"
                .Columns("ContraparteRazon").Header.Caption = "Razón"
                .Columns("NIF_NoCensado").Header.Caption = "nc"
                .Columns("EstadoRegistro").Header.Caption = "Estado"
                .Columns("Modificada").Header.Caption = "M"
                .Columns("ErrorCodigo").Header.Caption = "Error"
                .Columns("ErrorDescripcion").Header.Caption = ""

                .Columns("TimeStampPresentacion").Header.Caption = "Timestamp 1"
                .Columns("TimeStampUltimaModificacion").Header.Caption = "Timestamp 2"
                .Columns("CSV").Header.Caption = "CSV"

                .Columns("TotalFactura").Header.Caption = "Total"

                For i = 1 To 5
                    ' For i = 2 the captions become "%IVA 2", "Base 2", "Cuota 2", "%RE 2" and "RE
                    ' 2".
                    .Columns(String.Format("IVA{0}_Tipo", i)).Header.Caption = String.Format("%IVA {0}", i)
                    .Columns(String.Format("IVA{0}_Base", i)).Header.Caption = String.Format("Base {0}", i)
                    .Columns(String.Format("IVA{0}_Cuota", i)).Header.Caption = String.Format("Cuota {0}", i)
                    .Columns(String.Format("IVA{0}_TipoRE", i)).Header.Caption = String.Format("%RE {0}", i)
                    .Columns(String.Format("IVA{0}_CuotaRE", i)).Header.Caption = String.Format("RE {0}", i)
                Next

                ' Amount columns are right-aligned in both header and cells, so the header text
                ' lines up with the figures below it.
                .Columns("TotalFactura").Header.Appearance.TextHAlign = Infragistics.Win.HAlign.Right
                .Columns("TotalFactura").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right

                For i = 1 To 5
                    ' Each tax-group column gets the same right alignment, for both its header and
                    ' its cells.
                    .Columns(String.Format("IVA{0}_Tipo", i)).Header.Appearance.TextHAlign = Infragistics.Win.HAlign.Right
                    .Columns(String.Format("IVA{0}_Base", i)).Header.Appearance.TextHAlign = Infragistics.Win.HAlign.Right
                    .Columns(String.Format("IVA{0}_Cuota", i)).Header.Appearance.TextHAlign = Infragistics.Win.HAlign.Right
                    .Columns(String.Format("IVA{0}_TipoRE", i)).Header.Appearance.TextHAlign = Infragistics.Win.HAlign.Right
                    .Columns(String.Format("IVA{0}_CuotaRE", i)).Header.Appearance.TextHAlign = Infragistics.Win.HAlign.Right
                    .Columns(String.Format("IVA{0}_Tipo", i)).CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
                    .Columns(String.Format("IVA{0}_Base", i)).CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
                    .Columns(String.Format("IVA{0}_Cuota", i)).CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
                    .Columns(String.Format("IVA{0}_TipoRE", i)).CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
                    .Columns(String.Format("IVA{0}_CuotaRE", i)).CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
                Next


            End With 'For Band(0)

            ' This step runs after the band block closes, because AnyadirColumnasCombo reaches
            ' band 0 through InvoiceGrid itself. Each list turns a stored integer into display
            ' text for its column.
            AnyadirColumnasCombo("TipoDocumento", AEAT.SII_Convertir.DameListaTipoDocumento())
            AnyadirColumnasCombo("EstadoRegistro", AEAT.SII_Convertir.DameListaEstadoRegistro())
            AnyadirColumnasCombo("Regimen", AEAT.SII_Convertir.DameListaRegimen())

            ' The layout is limited to a single row scroll region and a single column scroll
            ' region, so the grid cannot be split into separate scrolling panes.
            .DisplayLayout.MaxRowScrollRegions = 1
            .DisplayLayout.MaxColScrollRegions = 1
            .DisplayLayout.ScrollBounds = ScrollBounds.ScrollToLastItem
        End With

        ' Filtering is enabled under the key "SII_FacturasEmitidas". This happens only after the
        ' columns are configured.
        InvoiceGrid.RestricActivaFiltros("SII_FacturasEmitidas") 'No necesita combos ni busquedas

        ' Edit filters are assigned to the whole form once the editors and grid have been
        ' registered above.
        ObjFoco.AsignarFiltrosEdicion(Me)

        ' Editing mode is set last, to free mode, after every control has been registered.
        ObjFoco.AsignarModoEdicion(CapaUtil.zModTipos.TipoModoMto.xLibre, True)

    End Sub

    ''' <summary>
    ''' Shows a band 0 column's coded values through a drop-down list of the given keys and texts.
    ''' </summary>
    Private Sub AnyadirColumnasCombo(ByVal Columna As String, ByVal Lista As List(Of KeyValuePair(Of Integer, String)))
        ' Builds one value list per column, using the column name as the list key. Each entry maps
        ' the integer stored in the cell to the text the grid displays.
        With InvoiceGrid.DisplayLayout
            Dim Valores As Infragistics.Win.ValueList = .ValueLists.Add(Columna)
            For Each Elemento As KeyValuePair(Of Integer, String) In Lista
                Valores.ValueListItems.Add(Elemento.Key, Elemento.Value)
            Next
            ' The list is attached to the column only after it is filled. After that, cells whose
            ' value matches a key show that key's text.
            .Bands(0).Columns(Columna).ValueList = Valores
        End With
    End Sub

End Class
