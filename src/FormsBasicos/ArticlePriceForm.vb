Imports Traducs.Traducs
Imports CapaUtil.zModTipos
Imports CapaUtil.zModMensajes

''' <summary>
''' Edits one article's prices, with one grid row per customer profile. The column keys used below
''' must match the columns of the ModifPrecioUnArticulo band built in the designer. The checklist
''' indexes read in ShowSelectedColumns must match the order in which the PriceList items are
''' filled.
''' </summary>
Public Class ArticlePriceForm

    ''' <summary>
    ''' Declared WithEvents so that Handles clauses in this class can subscribe to its events.
    ''' ConfigureFocus calls its methods directly, so the field must refer to an instance before
    ''' that method runs, or the first AddGrid call throws NullReferenceException.
    ''' </summary>
    Private WithEvents FocusManager As CapaUtil.zClsFoco
    ''' <summary>
    ''' Typed table for the ModifPrecioUnArticulo data. Because it is declared WithEvents, this
    ''' class can handle its row and column events through Handles clauses.
    ''' </summary>
    Private WithEvents PriceTable As CapaDatos.DsArticulos.ModifPrecioUnArticuloDataTable

#Region "INICIALIZACION"

    ''' <summary>
    ''' Registers the grid and each editable column with FocusManager, giving the entry type for
    ''' each. Perfil and Descripcion are text, and all prices use Decimal2. The five discounts use
    ''' TipoRes.Decimal instead.
    ''' </summary>
    Private Sub ConfigureFocus()

        '--- Creacion del objeto FOCO ------
        Dim restriction As CapaUtil.zClsRestriccion
        ' The restriction is built with the same TipoRes.Comb that is passed to AddGrid below.
        restriction = New CapaUtil.zClsRestriccion(TipoRes.GridEditable)
        ' The row set is fixed by the loaded data, so the user can change values in existing rows
        ' but can neither add nor delete rows.
        restriction.GridPermitirNuevasLineas = False
        ' Both restriction flags are set before the object is passed to AddGrid below, so the
        ' restriction that FocusManager receives already carries them.
        restriction.GridPermitirBorrarLineas = False
        ' The grid itself is registered before any of its columns.
        FocusManager.AddGrid(PriceGrid, TipoRes.GridEditable, restriction)

        ' Column keys are plain strings repeated here, in ConfigureGrid and in
        ' ShowSelectedColumns. Renaming a column in the ModifPrecioUnArticulo table needs the same
        ' change in all three places.
        FocusManager.AddGridR(PriceGrid, "Perfil", TipoRes.Texto, Nothing, Nothing)
        ' The two text columns pass Nothing as the fourth argument. Every numeric column
        ' registered after them passes 0D in that place.
        FocusManager.AddGridR(PriceGrid, "Descripcion", TipoRes.Texto, Nothing, Nothing)

        ' From here to the end of the method, every numeric column is registered with the same
        ' TipoRes.Precio and 0D pair. That covers the sale prices, discounts, base, auxiliary and
        ' proportional columns, so giving one column different entry handling means editing its
        ' own line.
        FocusManager.AddGridR(PriceGrid, "PVP1", TipoRes.Precio, 0D, Nothing)
        FocusManager.AddGridR(PriceGrid, "PVP2", TipoRes.Precio, 0D, Nothing)
        FocusManager.AddGridR(PriceGrid, "PVP3", TipoRes.Precio, 0D, Nothing)
        FocusManager.AddGridR(PriceGrid, "PVP4", TipoRes.Precio, 0D, Nothing)
        FocusManager.AddGridR(PriceGrid, "PVP5", TipoRes.Precio, 0D, Nothing)

        ' Discounts are registered as TipoRes.Decimal, not Decimal2 like the price columns around
        ' them.
        FocusManager.AddGridR(PriceGrid, "Dto1", TipoRes.Precio, 0D, Nothing)
        ' Dto2 to Dto5 repeat Dto1's arguments exactly. Discount cells are therefore registered
        ' the same way as the PVP cells: TipoRes.Precio with 0D.
        FocusManager.AddGridR(PriceGrid, "Dto2", TipoRes.Precio, 0D, Nothing)
        FocusManager.AddGridR(PriceGrid, "Dto3", TipoRes.Precio, 0D, Nothing)
        FocusManager.AddGridR(PriceGrid, "Dto4", TipoRes.Precio, 0D, Nothing)
        FocusManager.AddGridR(PriceGrid, "Dto5", TipoRes.Precio, 0D, Nothing)

        ' The five base and five auxiliary combined columns are registered on every call, with no
        ' feature flag test here, even though only the long layout in ShowSelectedColumns ever
        ' makes them visible.
        FocusManager.AddGridR(PriceGrid, "Precio_Base_Combinado_1", TipoRes.Precio, 0D, Nothing)
        FocusManager.AddGridR(PriceGrid, "Precio_Base_Combinado_2", TipoRes.Precio, 0D, Nothing)
        FocusManager.AddGridR(PriceGrid, "Precio_Base_Combinado_3", TipoRes.Precio, 0D, Nothing)
        FocusManager.AddGridR(PriceGrid, "Precio_Base_Combinado_4", TipoRes.Precio, 0D, Nothing)
        FocusManager.AddGridR(PriceGrid, "Precio_Base_Combinado_5", TipoRes.Precio, 0D, Nothing)

        ' Aux 1 to Aux 5 follow Base 1 to Base 5 here, the same order they take in the checklist
        ' (items 45 to 54) and on screen (positions 12 to 21).
        FocusManager.AddGridR(PriceGrid, "Precio_Aux_Combinado_1", TipoRes.Precio, 0D, Nothing)
        FocusManager.AddGridR(PriceGrid, "Precio_Aux_Combinado_2", TipoRes.Precio, 0D, Nothing)
        FocusManager.AddGridR(PriceGrid, "Precio_Aux_Combinado_3", TipoRes.Precio, 0D, Nothing)
        FocusManager.AddGridR(PriceGrid, "Precio_Aux_Combinado_4", TipoRes.Precio, 0D, Nothing)
        FocusManager.AddGridR(PriceGrid, "Precio_Aux_Combinado_5", TipoRes.Precio, 0D, Nothing)

        ' These are the 40 proportional columns: proportions 2 to 9 for each of the five sale
        ' prices.
        FocusManager.AddGridR(PriceGrid, "PVP1_Proporcion_2", TipoRes.Precio, 0D, Nothing)
        ' PVP1 block: k runs from 2 to 9 in steps of one. These columns match checklist items 5 to
        ' 12 in ShowSelectedColumns and positions 22 to 29 in ConfigureGrid.
        FocusManager.AddGridR(PriceGrid, "PVP1_Proporcion_3", TipoRes.Precio, 0D, Nothing)
        FocusManager.AddGridR(PriceGrid, "PVP1_Proporcion_4", TipoRes.Precio, 0D, Nothing)
        FocusManager.AddGridR(PriceGrid, "PVP1_Proporcion_5", TipoRes.Precio, 0D, Nothing)
        FocusManager.AddGridR(PriceGrid, "PVP1_Proporcion_6", TipoRes.Precio, 0D, Nothing)
        FocusManager.AddGridR(PriceGrid, "PVP1_Proporcion_7", TipoRes.Precio, 0D, Nothing)
        FocusManager.AddGridR(PriceGrid, "PVP1_Proporcion_8", TipoRes.Precio, 0D, Nothing)
        FocusManager.AddGridR(PriceGrid, "PVP1_Proporcion_9", TipoRes.Precio, 0D, Nothing)

        ' PVP2 block, matching checklist items 13 to 20 and positions 30 to 37. No column key
        ' ending in Proporcion_1 is named anywhere in this class.
        FocusManager.AddGridR(PriceGrid, "PVP2_Proporcion_2", TipoRes.Precio, 0D, Nothing)
        FocusManager.AddGridR(PriceGrid, "PVP2_Proporcion_3", TipoRes.Precio, 0D, Nothing)
        FocusManager.AddGridR(PriceGrid, "PVP2_Proporcion_4", TipoRes.Precio, 0D, Nothing)
        FocusManager.AddGridR(PriceGrid, "PVP2_Proporcion_5", TipoRes.Precio, 0D, Nothing)
        FocusManager.AddGridR(PriceGrid, "PVP2_Proporcion_6", TipoRes.Precio, 0D, Nothing)
        FocusManager.AddGridR(PriceGrid, "PVP2_Proporcion_7", TipoRes.Precio, 0D, Nothing)
        FocusManager.AddGridR(PriceGrid, "PVP2_Proporcion_8", TipoRes.Precio, 0D, Nothing)
        FocusManager.AddGridR(PriceGrid, "PVP2_Proporcion_9", TipoRes.Precio, 0D, Nothing)

        ' PVP3 block, matching checklist items 21 to 28 and positions 38 to 45.
        FocusManager.AddGridR(PriceGrid, "PVP3_Proporcion_2", TipoRes.Precio, 0D, Nothing)
        FocusManager.AddGridR(PriceGrid, "PVP3_Proporcion_3", TipoRes.Precio, 0D, Nothing)
        FocusManager.AddGridR(PriceGrid, "PVP3_Proporcion_4", TipoRes.Precio, 0D, Nothing)
        FocusManager.AddGridR(PriceGrid, "PVP3_Proporcion_5", TipoRes.Precio, 0D, Nothing)
        FocusManager.AddGridR(PriceGrid, "PVP3_Proporcion_6", TipoRes.Precio, 0D, Nothing)
        FocusManager.AddGridR(PriceGrid, "PVP3_Proporcion_7", TipoRes.Precio, 0D, Nothing)
        FocusManager.AddGridR(PriceGrid, "PVP3_Proporcion_8", TipoRes.Precio, 0D, Nothing)
        FocusManager.AddGridR(PriceGrid, "PVP3_Proporcion_9", TipoRes.Precio, 0D, Nothing)

        ' PVP4 block, matching checklist items 29 to 36 and positions 46 to 53.
        FocusManager.AddGridR(PriceGrid, "PVP4_Proporcion_2", TipoRes.Precio, 0D, Nothing)
        FocusManager.AddGridR(PriceGrid, "PVP4_Proporcion_3", TipoRes.Precio, 0D, Nothing)
        FocusManager.AddGridR(PriceGrid, "PVP4_Proporcion_4", TipoRes.Precio, 0D, Nothing)
        FocusManager.AddGridR(PriceGrid, "PVP4_Proporcion_5", TipoRes.Precio, 0D, Nothing)
        FocusManager.AddGridR(PriceGrid, "PVP4_Proporcion_6", TipoRes.Precio, 0D, Nothing)
        FocusManager.AddGridR(PriceGrid, "PVP4_Proporcion_7", TipoRes.Precio, 0D, Nothing)
        FocusManager.AddGridR(PriceGrid, "PVP4_Proporcion_8", TipoRes.Precio, 0D, Nothing)
        FocusManager.AddGridR(PriceGrid, "PVP4_Proporcion_9", TipoRes.Precio, 0D, Nothing)

        ' PVP5 block, matching checklist items 37 to 44 and positions 54 to 61. This brings the
        ' proportional count to 40 and the total column registrations to 62.
        FocusManager.AddGridR(PriceGrid, "PVP5_Proporcion_2", TipoRes.Precio, 0D, Nothing)
        FocusManager.AddGridR(PriceGrid, "PVP5_Proporcion_3", TipoRes.Precio, 0D, Nothing)
        FocusManager.AddGridR(PriceGrid, "PVP5_Proporcion_4", TipoRes.Precio, 0D, Nothing)
        FocusManager.AddGridR(PriceGrid, "PVP5_Proporcion_5", TipoRes.Precio, 0D, Nothing)
        FocusManager.AddGridR(PriceGrid, "PVP5_Proporcion_6", TipoRes.Precio, 0D, Nothing)
        FocusManager.AddGridR(PriceGrid, "PVP5_Proporcion_7", TipoRes.Precio, 0D, Nothing)
        FocusManager.AddGridR(PriceGrid, "PVP5_Proporcion_8", TipoRes.Precio, 0D, Nothing)
        FocusManager.AddGridR(PriceGrid, "PVP5_Proporcion_9", TipoRes.Precio, 0D, Nothing)

        '--- FOCO asigna al modo en Grid por defecto
        FocusManager.AsignarFiltrosEdicion(Me, Nothing, Nothing)
        ' The edit mode is set last, after the grid, all 62 column registrations and the
        ' AsignarFiltrosEdicion call for this form. No other mode is selected anywhere in this
        ' method.
        FocusManager.AsignarModoEdicion(TipoModoMto.Edicion, True)

    End Sub

    ''' <summary>
    ''' Sets the starting layout. Only profile, description and the five sale prices are visible at
    ''' first. Captions and positions are set for the hidden columns too, so they are ready when the
    ''' user shows them through the price list.
    ''' </summary>
    Private Sub ConfigureGrid()

        ' The grid has a single band, bound to the ModifPrecioUnArticulo table.
        Dim band As Infragistics.Win.UltraWinGrid.UltraGridBand = PriceGrid.DisplayLayout.Bands(0)

        ' Loop index over the band's columns by position, so the hide step below needs no column
        ' names and also reaches columns never named in this class.
        Dim i As Integer
        ' Hiding every column first also hides Articulo, which nothing on this form makes visible
        ' again. It also keeps the discount, base, auxiliary and proportional columns hidden until
        ' ShowSelectedColumns turns them on.
        For i = 0 To band.Columns.Count - 1
            ' Columns.Count is evaluated once when the For loop starts. Every column in the band
            ' is hidden before any is shown again.
            band.Columns(i).Hidden = True
        Next

        ' The seven starting columns are unhidden only after the blanket hide. Swapping the two
        ' steps would leave every column hidden, including Perfil and Descripcion, which
        ' ShowSelectedColumns never reveals.
        band.Columns("Perfil").Hidden = False
        band.Columns("Descripcion").Hidden = False
        band.Columns("PVP1").Hidden = False
        band.Columns("PVP2").Hidden = False
        band.Columns("PVP3").Hidden = False
        band.Columns("PVP4").Hidden = False
        band.Columns("PVP5").Hidden = False


        ' Only the Perfil, Descripcion and sale price captions go through Traduc. The discount,
        ' base, auxiliary and proportional captions are fixed text and stay the same in every
        ' language. PVP2, for example, shows the Traduc(2837) text followed by " 2".
        band.Columns("Perfil").Header.Caption = Traduc(1)
        band.Columns("Descripcion").Header.Caption = Traduc(51)
        ' All five sale-price headers share Traduc(2837), and only the appended digit tells them
        ' apart. Changing that one text changes all five headers at once.
        band.Columns("PVP1").Header.Caption = Traduc(2837) & " " & "1"
        band.Columns("PVP2").Header.Caption = Traduc(2837) & " " & "2"
        band.Columns("PVP3").Header.Caption = Traduc(2837) & " " & "3"
        band.Columns("PVP4").Header.Caption = Traduc(2837) & " " & "4"
        band.Columns("PVP5").Header.Caption = Traduc(2837) & " " & "5"
        ' Discount captions join "DTO." and the digit with no space, giving "DTO.1". Sale-price,
        ' base and auxiliary captions put a space before the digit.
        band.Columns("Dto1").Header.Caption = "DTO." & "1"
        band.Columns("Dto2").Header.Caption = "DTO." & "2"
        band.Columns("Dto3").Header.Caption = "DTO." & "3"
        band.Columns("Dto4").Header.Caption = "DTO." & "4"
        band.Columns("Dto5").Header.Caption = "DTO." & "5"

        ' Base and auxiliary captions follow the pattern "Base n" and "Aux n". For example,
        ' Precio_Aux_Combinado_4 reads "Aux 4".
        band.Columns("Precio_Base_Combinado_1").Header.Caption = "Base" & " " & "1"
        band.Columns("Precio_Base_Combinado_2").Header.Caption = "Base" & " " & "2"
        band.Columns("Precio_Base_Combinado_3").Header.Caption = "Base" & " " & "3"
        band.Columns("Precio_Base_Combinado_4").Header.Caption = "Base" & " " & "4"
        band.Columns("Precio_Base_Combinado_5").Header.Caption = "Base" & " " & "5"
        band.Columns("Precio_Aux_Combinado_1").Header.Caption = "Aux" & " " & "1"
        band.Columns("Precio_Aux_Combinado_2").Header.Caption = "Aux" & " " & "2"
        band.Columns("Precio_Aux_Combinado_3").Header.Caption = "Aux" & " " & "3"
        band.Columns("Precio_Aux_Combinado_4").Header.Caption = "Aux" & " " & "4"
        band.Columns("Precio_Aux_Combinado_5").Header.Caption = "Aux" & " " & "5"

        ' Captions follow the pattern "Precio n Prop. k", so PVP3_Proporcion_5 reads "Precio 3
        ' Prop. 5".
        band.Columns("PVP1_Proporcion_2").Header.Caption = "Precio" & " " & "1" & " " & "Prop." & " " & "2"
        band.Columns("PVP1_Proporcion_3").Header.Caption = "Precio" & " " & "1" & " " & "Prop." & " " & "3"
        band.Columns("PVP1_Proporcion_4").Header.Caption = "Precio" & " " & "1" & " " & "Prop." & " " & "4"
        band.Columns("PVP1_Proporcion_5").Header.Caption = "Precio" & " " & "1" & " " & "Prop." & " " & "5"
        band.Columns("PVP1_Proporcion_6").Header.Caption = "Precio" & " " & "1" & " " & "Prop." & " " & "6"
        band.Columns("PVP1_Proporcion_7").Header.Caption = "Precio" & " " & "1" & " " & "Prop." & " " & "7"
        band.Columns("PVP1_Proporcion_8").Header.Caption = "Precio" & " " & "1" & " " & "Prop." & " " & "8"
        band.Columns("PVP1_Proporcion_9").Header.Caption = "Precio" & " " & "1" & " " & "Prop." & " " & "9"

        ' Each proportional block repeats the same pattern, with the sale-price number fixed and k
        ' running from 2 to 9. For example, PVP2_Proporcion_7 reads "Precio 2 Prop. 7".
        band.Columns("PVP2_Proporcion_2").Header.Caption = "Precio" & " " & "2" & " " & "Prop." & " " & "2"
        band.Columns("PVP2_Proporcion_3").Header.Caption = "Precio" & " " & "2" & " " & "Prop." & " " & "3"
        band.Columns("PVP2_Proporcion_4").Header.Caption = "Precio" & " " & "2" & " " & "Prop." & " " & "4"
        band.Columns("PVP2_Proporcion_5").Header.Caption = "Precio" & " " & "2" & " " & "Prop." & " " & "5"
        band.Columns("PVP2_Proporcion_6").Header.Caption = "Precio" & " " & "2" & " " & "Prop." & " " & "6"
        band.Columns("PVP2_Proporcion_7").Header.Caption = "Precio" & " " & "2" & " " & "Prop." & " " & "7"
        band.Columns("PVP2_Proporcion_8").Header.Caption = "Precio" & " " & "2" & " " & "Prop." & " " & "8"
        band.Columns("PVP2_Proporcion_9").Header.Caption = "Precio" & " " & "2" & " " & "Prop." & " " & "9"

        band.Columns("PVP3_Proporcion_2").Header.Caption = "Precio" & " " & "3" & " " & "Prop." & " " & "2"
        band.Columns("PVP3_Proporcion_3").Header.Caption = "Precio" & " " & "3" & " " & "Prop." & " " & "3"
        band.Columns("PVP3_Proporcion_4").Header.Caption = "Precio" & " " & "3" & " " & "Prop." & " " & "4"
        band.Columns("PVP3_Proporcion_5").Header.Caption = "Precio" & " " & "3" & " " & "Prop." & " " & "5"
        band.Columns("PVP3_Proporcion_6").Header.Caption = "Precio" & " " & "3" & " " & "Prop." & " " & "6"
        band.Columns("PVP3_Proporcion_7").Header.Caption = "Precio" & " " & "3" & " " & "Prop." & " " & "7"
        band.Columns("PVP3_Proporcion_8").Header.Caption = "Precio" & " " & "3" & " " & "Prop." & " " & "8"
        band.Columns("PVP3_Proporcion_9").Header.Caption = "Precio" & " " & "3" & " " & "Prop." & " " & "9"

        band.Columns("PVP4_Proporcion_2").Header.Caption = "Precio" & " " & "4" & " " & "Prop." & " " & "2"
        band.Columns("PVP4_Proporcion_3").Header.Caption = "Precio" & " " & "4" & " " & "Prop." & " " & "3"
        band.Columns("PVP4_Proporcion_4").Header.Caption = "Precio" & " " & "4" & " " & "Prop." & " " & "4"
        band.Columns("PVP4_Proporcion_5").Header.Caption = "Precio" & " " & "4" & " " & "Prop." & " " & "5"
        band.Columns("PVP4_Proporcion_6").Header.Caption = "Precio" & " " & "4" & " " & "Prop." & " " & "6"
        band.Columns("PVP4_Proporcion_7").Header.Caption = "Precio" & " " & "4" & " " & "Prop." & " " & "7"
        band.Columns("PVP4_Proporcion_8").Header.Caption = "Precio" & " " & "4" & " " & "Prop." & " " & "8"
        band.Columns("PVP4_Proporcion_9").Header.Caption = "Precio" & " " & "4" & " " & "Prop." & " " & "9"

        ' The PVP5 block closes the 40 proportional captions. In each caption the two digits must
        ' match the n and k in the column key, because nothing derives one from the other.
        band.Columns("PVP5_Proporcion_2").Header.Caption = "Precio" & " " & "5" & " " & "Prop." & " " & "2"
        band.Columns("PVP5_Proporcion_3").Header.Caption = "Precio" & " " & "5" & " " & "Prop." & " " & "3"
        band.Columns("PVP5_Proporcion_4").Header.Caption = "Precio" & " " & "5" & " " & "Prop." & " " & "4"
        band.Columns("PVP5_Proporcion_5").Header.Caption = "Precio" & " " & "5" & " " & "Prop." & " " & "5"
        band.Columns("PVP5_Proporcion_6").Header.Caption = "Precio" & " " & "5" & " " & "Prop." & " " & "6"
        band.Columns("PVP5_Proporcion_7").Header.Caption = "Precio" & " " & "5" & " " & "Prop." & " " & "7"
        band.Columns("PVP5_Proporcion_8").Header.Caption = "Precio" & " " & "5" & " " & "Prop." & " " & "8"
        band.Columns("PVP5_Proporcion_9").Header.Caption = "Precio" & " " & "5" & " " & "Prop." & " " & "9"

        ' These positions replace the designer's order. The discounts move from positions 57 to 61
        ' up to 7 to 11, right after the sale prices, followed by the base, auxiliary and
        ' proportional blocks. Positions run from 0 to 61 and cover every column except Articulo,
        ' which gets no position here.
        band.Columns("Perfil").Header.VisiblePosition = 0
        band.Columns("Descripcion").Header.VisiblePosition = 1
        band.Columns("PVP1").Header.VisiblePosition = 2
        band.Columns("PVP2").Header.VisiblePosition = 3
        band.Columns("PVP3").Header.VisiblePosition = 4
        band.Columns("PVP4").Header.VisiblePosition = 5
        band.Columns("PVP5").Header.VisiblePosition = 6

        ' The discounts take positions 7 to 11, so when shown, each one sits right after the five
        ' sale prices rather than at the far end of the grid.
        band.Columns("Dto1").Header.VisiblePosition = 7
        band.Columns("Dto2").Header.VisiblePosition = 8
        band.Columns("Dto3").Header.VisiblePosition = 9
        band.Columns("Dto4").Header.VisiblePosition = 10
        band.Columns("Dto5").Header.VisiblePosition = 11

        ' Base 1 to 5 take positions 12 to 16 and Aux 1 to 5 take 17 to 21. That is the checklist
        ' index minus 33 in both cases: item 45 becomes 12, and item 54 becomes 21.
        band.Columns("Precio_Base_Combinado_1").Header.VisiblePosition = 12
        band.Columns("Precio_Base_Combinado_2").Header.VisiblePosition = 13
        band.Columns("Precio_Base_Combinado_3").Header.VisiblePosition = 14
        band.Columns("Precio_Base_Combinado_4").Header.VisiblePosition = 15
        band.Columns("Precio_Base_Combinado_5").Header.VisiblePosition = 16
        band.Columns("Precio_Aux_Combinado_1").Header.VisiblePosition = 17
        band.Columns("Precio_Aux_Combinado_2").Header.VisiblePosition = 18
        band.Columns("Precio_Aux_Combinado_3").Header.VisiblePosition = 19
        band.Columns("Precio_Aux_Combinado_4").Header.VisiblePosition = 20
        band.Columns("Precio_Aux_Combinado_5").Header.VisiblePosition = 21

        ' The position of PVPn_Proporcion_k is 22 + (n - 1) * 8 + (k - 2), which is its checklist
        ' index plus 17. For PVP3_Proporcion_5 that gives 22 + 16 + 3 = 41, the value set below.
        band.Columns("PVP1_Proporcion_2").Header.VisiblePosition = 22
        band.Columns("PVP1_Proporcion_3").Header.VisiblePosition = 23
        band.Columns("PVP1_Proporcion_4").Header.VisiblePosition = 24
        band.Columns("PVP1_Proporcion_5").Header.VisiblePosition = 25
        band.Columns("PVP1_Proporcion_6").Header.VisiblePosition = 26
        band.Columns("PVP1_Proporcion_7").Header.VisiblePosition = 27
        band.Columns("PVP1_Proporcion_8").Header.VisiblePosition = 28
        band.Columns("PVP1_Proporcion_9").Header.VisiblePosition = 29

        band.Columns("PVP2_Proporcion_2").Header.VisiblePosition = 30
        band.Columns("PVP2_Proporcion_3").Header.VisiblePosition = 31
        band.Columns("PVP2_Proporcion_4").Header.VisiblePosition = 32
        band.Columns("PVP2_Proporcion_5").Header.VisiblePosition = 33
        band.Columns("PVP2_Proporcion_6").Header.VisiblePosition = 34
        band.Columns("PVP2_Proporcion_7").Header.VisiblePosition = 35
        band.Columns("PVP2_Proporcion_8").Header.VisiblePosition = 36
        band.Columns("PVP2_Proporcion_9").Header.VisiblePosition = 37

        band.Columns("PVP3_Proporcion_2").Header.VisiblePosition = 38
        band.Columns("PVP3_Proporcion_3").Header.VisiblePosition = 39
        band.Columns("PVP3_Proporcion_4").Header.VisiblePosition = 40
        band.Columns("PVP3_Proporcion_5").Header.VisiblePosition = 41
        band.Columns("PVP3_Proporcion_6").Header.VisiblePosition = 42
        band.Columns("PVP3_Proporcion_7").Header.VisiblePosition = 43
        band.Columns("PVP3_Proporcion_8").Header.VisiblePosition = 44
        band.Columns("PVP3_Proporcion_9").Header.VisiblePosition = 45

        band.Columns("PVP4_Proporcion_2").Header.VisiblePosition = 46
        band.Columns("PVP4_Proporcion_3").Header.VisiblePosition = 47
        band.Columns("PVP4_Proporcion_4").Header.VisiblePosition = 48
        band.Columns("PVP4_Proporcion_5").Header.VisiblePosition = 49
        band.Columns("PVP4_Proporcion_6").Header.VisiblePosition = 50
        band.Columns("PVP4_Proporcion_7").Header.VisiblePosition = 51
        band.Columns("PVP4_Proporcion_8").Header.VisiblePosition = 52
        band.Columns("PVP4_Proporcion_9").Header.VisiblePosition = 53

        ' The last block ends at 61. A new column placed after the proportional columns would
        ' start at position 62.
        band.Columns("PVP5_Proporcion_2").Header.VisiblePosition = 54
        band.Columns("PVP5_Proporcion_3").Header.VisiblePosition = 55
        band.Columns("PVP5_Proporcion_4").Header.VisiblePosition = 56
        band.Columns("PVP5_Proporcion_5").Header.VisiblePosition = 57
        band.Columns("PVP5_Proporcion_6").Header.VisiblePosition = 58
        band.Columns("PVP5_Proporcion_7").Header.VisiblePosition = 59
        band.Columns("PVP5_Proporcion_8").Header.VisiblePosition = 60
        band.Columns("PVP5_Proporcion_9").Header.VisiblePosition = 61

        ' Only profile, description, sale prices and discounts get an explicit width. The base,
        ' auxiliary and proportional columns keep the grid's default width.
        band.Columns("Perfil").Width = 70
        band.Columns("Descripcion").Width = 250
        ' With only the seven starting columns visible, the grid's explicit widths add up to 70 +
        ' 250 + 5 × 67 = 655.
        band.Columns("PVP1").Width = 67
        band.Columns("PVP2").Width = 67
        band.Columns("PVP3").Width = 67
        band.Columns("PVP4").Width = 67
        band.Columns("PVP5").Width = 67
        ' The discount columns start hidden, so their width of 50 only matters once the checklist
        ' shows them. All five discounts shown add 5 × 50 = 250 to the 655.
        band.Columns("Dto1").Width = 50
        band.Columns("Dto2").Width = 50
        band.Columns("Dto3").Width = 50
        band.Columns("Dto4").Width = 50
        band.Columns("Dto5").Width = 50

        ' Only the description column gets its own cell colour. Every other cell uses the row
        ' appearances set in the designer.
        band.Columns("Descripcion").CellAppearance.BackColor = Color.LightYellow

        ' This clears only the local reference. It does not dispose or detach the band, which
        ' stays part of PriceGrid.DisplayLayout.
        band = Nothing

    End Sub
    ''' <summary>
    ''' Applies the PriceList checkboxes to the grid. Every column this method covers is set to
    ''' shown or hidden on each call, so the result depends only on the current checks, not on what
    ''' was visible before. Perfil and Descripcion are never touched here and keep the visibility
    ''' ConfigureGrid gave them.
    ''' </summary>
    Private Sub ShowSelectedColumns()

        ' Declared without a value. Each branch assigns it from Bands(0) before its first use, so
        ' any new path through this method needs the same first step.
        Dim band As Infragistics.Win.UltraWinGrid.UltraGridBand
        ' Both flags share one 60-item list layout. If either flag is on, the list is read with
        ' proportional, base and auxiliary entries in it, so PriceList must hold all 60 items even
        ' when only one of the two features is enabled. GetItemChecked throws
        ' ArgumentOutOfRangeException for an index past the last item.
        If FeatureFlags.ProportionalPricesEnabled() OrElse FeatureFlags.CombinedPricesEnabled() Then
            ' OrElse skips the CombinedPricesEnabled call when ProportionalPricesEnabled already
            ' returns True. Either way, the same 60-item layout is read.
            band = PriceGrid.DisplayLayout.Bands(0)
            ' Every If in this method sets Hidden to the opposite of the check. A checked item
            ' shows its column and an unchecked one hides it, so calling the method twice with the
            ' same checks changes nothing.
            If PriceList.GetItemChecked(0) = True Then
                band.Columns("PVP1").Hidden = False
            Else
                band.Columns("PVP1").Hidden = True
            End If
            If PriceList.GetItemChecked(1) = True Then
                band.Columns("PVP2").Hidden = False
            Else
                band.Columns("PVP2").Hidden = True
            End If
            If PriceList.GetItemChecked(2) = True Then
                band.Columns("PVP3").Hidden = False
            Else
                band.Columns("PVP3").Hidden = True
            End If
            If PriceList.GetItemChecked(3) = True Then
                band.Columns("PVP4").Hidden = False
            Else
                band.Columns("PVP4").Hidden = True
            End If
            If PriceList.GetItemChecked(4) = True Then
                band.Columns("PVP5").Hidden = False
            Else
                band.Columns("PVP5").Hidden = True
            End If
            ' Items 5 to 44 are the proportional prices, eight for each sale price. The index of
            ' PVPn_Proporcion_k is 5 + (n - 1) * 8 + (k - 2). For example, PVP3_Proporcion_5 is 5
            ' + 16 + 3 = 24, and PVP5_Proporcion_9 is 5 + 32 + 7 = 44.
            If PriceList.GetItemChecked(5) = True Then
                band.Columns("PVP1_Proporcion_2").Hidden = False
            Else
                band.Columns("PVP1_Proporcion_2").Hidden = True
            End If
            If PriceList.GetItemChecked(6) = True Then
                band.Columns("PVP1_Proporcion_3").Hidden = False
            Else
                band.Columns("PVP1_Proporcion_3").Hidden = True
            End If
            If PriceList.GetItemChecked(7) = True Then
                band.Columns("PVP1_Proporcion_4").Hidden = False
            Else
                band.Columns("PVP1_Proporcion_4").Hidden = True
            End If
            If PriceList.GetItemChecked(8) = True Then
                band.Columns("PVP1_Proporcion_5").Hidden = False
            Else
                band.Columns("PVP1_Proporcion_5").Hidden = True
            End If
            If PriceList.GetItemChecked(9) = True Then
                band.Columns("PVP1_Proporcion_6").Hidden = False
            Else
                band.Columns("PVP1_Proporcion_6").Hidden = True
            End If
            If PriceList.GetItemChecked(10) = True Then
                band.Columns("PVP1_Proporcion_7").Hidden = False
            Else
                band.Columns("PVP1_Proporcion_7").Hidden = True
            End If
            If PriceList.GetItemChecked(11) = True Then
                band.Columns("PVP1_Proporcion_8").Hidden = False
            Else
                band.Columns("PVP1_Proporcion_8").Hidden = True
            End If
            If PriceList.GetItemChecked(12) = True Then
                band.Columns("PVP1_Proporcion_9").Hidden = False
            Else
                band.Columns("PVP1_Proporcion_9").Hidden = True
            End If
            ' Index 13 starts the PVP2 block: 5 + 1 × 8 + 0 = 13.
            If PriceList.GetItemChecked(13) = True Then
                band.Columns("PVP2_Proporcion_2").Hidden = False
            Else
                band.Columns("PVP2_Proporcion_2").Hidden = True
            End If
            If PriceList.GetItemChecked(14) = True Then
                band.Columns("PVP2_Proporcion_3").Hidden = False
            Else
                band.Columns("PVP2_Proporcion_3").Hidden = True
            End If
            If PriceList.GetItemChecked(15) = True Then
                band.Columns("PVP2_Proporcion_4").Hidden = False
            Else
                band.Columns("PVP2_Proporcion_4").Hidden = True
            End If
            If PriceList.GetItemChecked(16) = True Then
                band.Columns("PVP2_Proporcion_5").Hidden = False
            Else
                band.Columns("PVP2_Proporcion_5").Hidden = True
            End If
            If PriceList.GetItemChecked(17) = True Then
                band.Columns("PVP2_Proporcion_6").Hidden = False
            Else
                band.Columns("PVP2_Proporcion_6").Hidden = True
            End If
            If PriceList.GetItemChecked(18) = True Then
                band.Columns("PVP2_Proporcion_7").Hidden = False
            Else
                band.Columns("PVP2_Proporcion_7").Hidden = True
            End If
            If PriceList.GetItemChecked(19) = True Then
                band.Columns("PVP2_Proporcion_8").Hidden = False
            Else
                band.Columns("PVP2_Proporcion_8").Hidden = True
            End If
            If PriceList.GetItemChecked(20) = True Then
                band.Columns("PVP2_Proporcion_9").Hidden = False
            Else
                band.Columns("PVP2_Proporcion_9").Hidden = True
            End If
            ' Index 21 starts the PVP3 block: 5 + 2 × 8 + 0 = 21.
            If PriceList.GetItemChecked(21) = True Then
                band.Columns("PVP3_Proporcion_2").Hidden = False
            Else
                band.Columns("PVP3_Proporcion_2").Hidden = True
            End If
            If PriceList.GetItemChecked(22) = True Then
                band.Columns("PVP3_Proporcion_3").Hidden = False
            Else
                band.Columns("PVP3_Proporcion_3").Hidden = True
            End If
            If PriceList.GetItemChecked(23) = True Then
                band.Columns("PVP3_Proporcion_4").Hidden = False
            Else
                band.Columns("PVP3_Proporcion_4").Hidden = True
            End If
            If PriceList.GetItemChecked(24) = True Then
                band.Columns("PVP3_Proporcion_5").Hidden = False
            Else
                band.Columns("PVP3_Proporcion_5").Hidden = True
            End If
            If PriceList.GetItemChecked(25) = True Then
                band.Columns("PVP3_Proporcion_6").Hidden = False
            Else
                band.Columns("PVP3_Proporcion_6").Hidden = True
            End If
            If PriceList.GetItemChecked(26) = True Then
                band.Columns("PVP3_Proporcion_7").Hidden = False
            Else
                band.Columns("PVP3_Proporcion_7").Hidden = True
            End If
            If PriceList.GetItemChecked(27) = True Then
                band.Columns("PVP3_Proporcion_8").Hidden = False
            Else
                band.Columns("PVP3_Proporcion_8").Hidden = True
            End If
            If PriceList.GetItemChecked(28) = True Then
                band.Columns("PVP3_Proporcion_9").Hidden = False
            Else
                band.Columns("PVP3_Proporcion_9").Hidden = True
            End If
            ' Index 29 starts the PVP4 block: 5 + 3 × 8 + 0 = 29.
            If PriceList.GetItemChecked(29) = True Then
                band.Columns("PVP4_Proporcion_2").Hidden = False
            Else
                band.Columns("PVP4_Proporcion_2").Hidden = True
            End If
            If PriceList.GetItemChecked(30) = True Then
                band.Columns("PVP4_Proporcion_3").Hidden = False
            Else
                band.Columns("PVP4_Proporcion_3").Hidden = True
            End If
            If PriceList.GetItemChecked(31) = True Then
                band.Columns("PVP4_Proporcion_4").Hidden = False
            Else
                band.Columns("PVP4_Proporcion_4").Hidden = True
            End If
            If PriceList.GetItemChecked(32) = True Then
                band.Columns("PVP4_Proporcion_5").Hidden = False
            Else
                band.Columns("PVP4_Proporcion_5").Hidden = True
            End If
            If PriceList.GetItemChecked(33) = True Then
                band.Columns("PVP4_Proporcion_6").Hidden = False
            Else
                band.Columns("PVP4_Proporcion_6").Hidden = True
            End If
            If PriceList.GetItemChecked(34) = True Then
                band.Columns("PVP4_Proporcion_7").Hidden = False
            Else
                band.Columns("PVP4_Proporcion_7").Hidden = True
            End If
            If PriceList.GetItemChecked(35) = True Then
                band.Columns("PVP4_Proporcion_8").Hidden = False
            Else
                band.Columns("PVP4_Proporcion_8").Hidden = True
            End If
            If PriceList.GetItemChecked(36) = True Then
                band.Columns("PVP4_Proporcion_9").Hidden = False
            Else
                band.Columns("PVP4_Proporcion_9").Hidden = True
            End If
            ' Index 37 starts the PVP5 block: 5 + 4 × 8 + 0 = 37. The block runs to 44, the last
            ' proportional item.
            If PriceList.GetItemChecked(37) = True Then
                band.Columns("PVP5_Proporcion_2").Hidden = False
            Else
                band.Columns("PVP5_Proporcion_2").Hidden = True
            End If
            If PriceList.GetItemChecked(38) = True Then
                band.Columns("PVP5_Proporcion_3").Hidden = False
            Else
                band.Columns("PVP5_Proporcion_3").Hidden = True
            End If
            If PriceList.GetItemChecked(39) = True Then
                band.Columns("PVP5_Proporcion_4").Hidden = False
            Else
                band.Columns("PVP5_Proporcion_4").Hidden = True
            End If
            If PriceList.GetItemChecked(40) = True Then
                band.Columns("PVP5_Proporcion_5").Hidden = False
            Else
                band.Columns("PVP5_Proporcion_5").Hidden = True
            End If
            If PriceList.GetItemChecked(41) = True Then
                band.Columns("PVP5_Proporcion_6").Hidden = False
            Else
                band.Columns("PVP5_Proporcion_6").Hidden = True
            End If
            If PriceList.GetItemChecked(42) = True Then
                band.Columns("PVP5_Proporcion_7").Hidden = False
            Else
                band.Columns("PVP5_Proporcion_7").Hidden = True
            End If
            If PriceList.GetItemChecked(43) = True Then
                band.Columns("PVP5_Proporcion_8").Hidden = False
            Else
                band.Columns("PVP5_Proporcion_8").Hidden = True
            End If
            If PriceList.GetItemChecked(44) = True Then
                band.Columns("PVP5_Proporcion_9").Hidden = False
            Else
                band.Columns("PVP5_Proporcion_9").Hidden = True
            End If
            ' Items 45 to 49 are Base 1 to Base 5, and items 50 to 54 are Aux 1 to Aux 5.
            If PriceList.GetItemChecked(45) = True Then
                band.Columns("Precio_Base_Combinado_1").Hidden = False
            Else
                band.Columns("Precio_Base_Combinado_1").Hidden = True
            End If
            If PriceList.GetItemChecked(46) = True Then
                band.Columns("Precio_Base_Combinado_2").Hidden = False
            Else
                band.Columns("Precio_Base_Combinado_2").Hidden = True
            End If
            If PriceList.GetItemChecked(47) = True Then
                band.Columns("Precio_Base_Combinado_3").Hidden = False
            Else
                band.Columns("Precio_Base_Combinado_3").Hidden = True
            End If
            If PriceList.GetItemChecked(48) = True Then
                band.Columns("Precio_Base_Combinado_4").Hidden = False
            Else
                band.Columns("Precio_Base_Combinado_4").Hidden = True
            End If
            If PriceList.GetItemChecked(49) = True Then
                band.Columns("Precio_Base_Combinado_5").Hidden = False
            Else
                band.Columns("Precio_Base_Combinado_5").Hidden = True
            End If
            ' Item 50 moves from the base block to the auxiliary block. Base n is item 44 + n and
            ' Aux n is item 49 + n, so Aux 1 is 50 and Aux 5 is 54.
            If PriceList.GetItemChecked(50) = True Then
                band.Columns("Precio_Aux_Combinado_1").Hidden = False
            Else
                band.Columns("Precio_Aux_Combinado_1").Hidden = True
            End If
            If PriceList.GetItemChecked(51) = True Then
                band.Columns("Precio_Aux_Combinado_2").Hidden = False
            Else
                band.Columns("Precio_Aux_Combinado_2").Hidden = True
            End If
            If PriceList.GetItemChecked(52) = True Then
                band.Columns("Precio_Aux_Combinado_3").Hidden = False
            Else
                band.Columns("Precio_Aux_Combinado_3").Hidden = True
            End If
            If PriceList.GetItemChecked(53) = True Then
                band.Columns("Precio_Aux_Combinado_4").Hidden = False
            Else
                band.Columns("Precio_Aux_Combinado_4").Hidden = True
            End If
            If PriceList.GetItemChecked(54) = True Then
                band.Columns("Precio_Aux_Combinado_5").Hidden = False
            Else
                band.Columns("Precio_Aux_Combinado_5").Hidden = True
            End If
            ' Discounts come last in this layout, at items 55 to 59, although ConfigureGrid places
            ' their columns right after the sale prices. The checklist order and the on-screen
            ' column order are independent of each other.
            If PriceList.GetItemChecked(55) = True Then
                band.Columns("Dto1").Hidden = False
            Else
                band.Columns("Dto1").Hidden = True
            End If
            ' Dto n is item 54 + n in this layout, so Dto2 is 56 and Dto5 is 59, the last index
            ' read.
            If PriceList.GetItemChecked(56) = True Then
                band.Columns("Dto2").Hidden = False
            Else
                band.Columns("Dto2").Hidden = True
            End If
            If PriceList.GetItemChecked(57) = True Then
                band.Columns("Dto3").Hidden = False
            Else
                band.Columns("Dto3").Hidden = True
            End If
            If PriceList.GetItemChecked(58) = True Then
                band.Columns("Dto4").Hidden = False
            Else
                band.Columns("Dto4").Hidden = True
            End If
            If PriceList.GetItemChecked(59) = True Then
                band.Columns("Dto5").Hidden = False
            Else
                band.Columns("Dto5").Hidden = True
            End If
            ' Reaching this line means all 60 reads succeeded. Had an index been missing, the
            ' exception would have left the columns before it already updated and the ones after
            ' it unchanged.
            band = Nothing
        Else
            ' Short layout of 10 items: 0 to 4 are the sale prices and 5 to 9 are Dto1 to Dto5.
            ' Item 7 here is Dto3, while in the long layout item 7 is PVP1_Proporcion_4, so the
            ' list contents and the flag test above must agree on which layout is in use.
            band = PriceGrid.DisplayLayout.Bands(0)
            ' Items 0 to 4 mean the same sale prices in both layouts. Only the items from 5 onward
            ' change meaning between the branches.
            If PriceList.GetItemChecked(0) = True Then
                band.Columns("PVP1").Hidden = False
            Else
                band.Columns("PVP1").Hidden = True
            End If
            If PriceList.GetItemChecked(1) = True Then
                band.Columns("PVP2").Hidden = False
            Else
                band.Columns("PVP2").Hidden = True
            End If
            If PriceList.GetItemChecked(2) = True Then
                band.Columns("PVP3").Hidden = False
            Else
                band.Columns("PVP3").Hidden = True
            End If
            If PriceList.GetItemChecked(3) = True Then
                band.Columns("PVP4").Hidden = False
            Else
                band.Columns("PVP4").Hidden = True
            End If
            If PriceList.GetItemChecked(4) = True Then
                band.Columns("PVP5").Hidden = False
            Else
                band.Columns("PVP5").Hidden = True
            End If
            ' This branch never touches the proportional, base and auxiliary columns, so they keep
            ' their current Hidden value, which after ConfigureGrid is hidden.
            If PriceList.GetItemChecked(5) = True Then
                band.Columns("Dto1").Hidden = False
            Else
                band.Columns("Dto1").Hidden = True
            End If
            If PriceList.GetItemChecked(6) = True Then
                band.Columns("Dto2").Hidden = False
            Else
                band.Columns("Dto2").Hidden = True
            End If
            ' Dto n is item 4 + n here, against 54 + n in the long layout. For Dto3 that is item 7
            ' here and item 57 above.
            If PriceList.GetItemChecked(7) = True Then
                band.Columns("Dto3").Hidden = False
            Else
                band.Columns("Dto3").Hidden = True
            End If
            If PriceList.GetItemChecked(8) = True Then
                band.Columns("Dto4").Hidden = False
            Else
                band.Columns("Dto4").Hidden = True
            End If
            ' Item 9 is the last index read in this layout. If the list holds fewer than 10 items,
            ' GetItemChecked throws at the first missing index, after the earlier columns have
            ' already been set.
            If PriceList.GetItemChecked(9) = True Then
                band.Columns("Dto5").Hidden = False
            Else
                band.Columns("Dto5").Hidden = True
            End If

            ' As in the long branch, this clears only the local reference and leaves the band in
            ' PriceGrid.DisplayLayout.
            band = Nothing
        End If

    End Sub


#End Region

End Class
