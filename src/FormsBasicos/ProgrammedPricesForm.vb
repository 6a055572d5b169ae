Imports CapaDatos.ModDatos
Imports CapaDatos_Gestion.ModDatos_Gestion
Imports Traducs

Partial Public Class ProgrammedPricesForm
    Inherits CapaUtil.zFormBase

    ''' <summary>
    ''' List of toggles for optional grid columns. Item i pairs with ColumnasGrid(i), so both must
    ''' be filled in the same order. Each item's initial checked state matches whether CrearAppGrid
    ''' left that column visible.
    ''' </summary>
    Private CheckColumnas As CheckedListBox
    ''' <summary>
    ''' Band column keys indexed by the position of their toggle in CheckColumnas.
    ''' </summary>
    Private ColumnasGrid() As String

    ''' <summary>
    ''' Sets up both grids with the same columns, widths and captions, and fills the column toggle
    ''' list. Columns are looked up by key, so every key used here must exist in the band built by
    ''' the designer. CheckColumnas and ColumnasGrid must exist before this runs, because items and
    ''' entries are added without creating them.
    ''' </summary>
    Private Sub CrearAppGrid()

        ' The designer leaves these Cfg values as Nothing, so the profile search button has no
        ' table or linked editor until these lines run.
        Me.PerfilBuscar.Cfg01_ControlEnlace = Me.Perfil
        ' The search lists only the Codigo and Descripcion columns of Perfiles_Terminal.
        ' ProfileDescriptionLabel below reads the same table through the same Perfil editor, so
        ' the label reads its description from the same rows this search lists.
        Me.PerfilBuscar.Cfg02_TablaSQL = "Perfiles_Terminal"
        ' The column list is a single comma separated string with no spaces. The same form is used
        ' for SQL_Columnas on the article search in Foco.
        Me.PerfilBuscar.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        ' Shows the Descripcion of the Perfiles_Terminal row whose Codigo equals the value typed
        ' in Perfil.
        Me.ProfileDescriptionLabel.Cfg01_ControlEnlace = Me.Perfil
        ' The label is tied to the same Perfil editor as the search button above, so both work
        ' from the one code typed there.
        Me.ProfileDescriptionLabel.cfg02_TablaLectura = "Perfiles_Terminal"
        ' The label matches the code typed in Perfil against this column, which is also the first
        ' column the search button lists.
        Me.ProfileDescriptionLabel.cfg03_ColumnaLectura = "Codigo"
        ' Only Descripcion is displayed, even though the search above lists Codigo as well.
        Me.ProfileDescriptionLabel.cfg04_ColumnaMostrar = "Descripcion"

        With Me.ArticlesGrid.DisplayLayout.Bands(0)

            Dim I As Integer

            ' Hide every column first so only the columns named below become visible. Codigo,
            ' Perfil, Tipo and Linea are never unhidden here. The proportional, combined and sale
            ' columns also stay hidden and can only be shown through CheckColumnas.
            For I = 0 To .Columns.Count - 1
                ' Hiding by index reaches every column the designer put in the band, including
                ' optional columns this method does not name. On a band with no columns the loop
                ' body does not run.
                .Columns(I).Hidden = True
            Next

            ' Widths are set while the columns are still hidden. A hidden column keeps its width,
            ' so the order of these width and Hidden assignments does not change the final layout.
            .Columns("Articulo").Width = 100
            .Columns("Descripcion").Width = 260
            .Columns("Pvp1").Width = 90
            .Columns("Pvp2").Width = 90
            .Columns("Pvp3").Width = 90
            .Columns("Pvp4").Width = 90
            .Columns("Pvp5").Width = 90

            ' Discounts are 60 wide against 90 for prices, so each price and discount pair that
            ' ends up side by side takes 150.
            .Columns("Dto1").Width = 60
            .Columns("Dto2").Width = 60
            .Columns("Dto3").Width = 60
            .Columns("Dto4").Width = 60
            .Columns("Dto5").Width = 60

            ' Twelve columns come back into view: Articulo, Descripcion, Pvp1 to Pvp5 and Dto1 to
            ' Dto5. These twelve match the toggles that are added checked at the end of this
            ' method.
            .Columns("Articulo").Hidden = False
            .Columns("Descripcion").Hidden = False
            .Columns("Pvp1").Hidden = False
            .Columns("Pvp2").Hidden = False
            .Columns("Pvp3").Hidden = False
            .Columns("Pvp4").Hidden = False
            .Columns("Pvp5").Hidden = False

            ' Unhiding the discounts here is what lets their toggles start checked. A discount
            ' left hidden would show a checked toggle for a column that is not on screen.
            .Columns("Dto1").Hidden = False
            .Columns("Dto2").Hidden = False
            .Columns("Dto3").Hidden = False
            .Columns("Dto4").Hidden = False
            .Columns("Dto5").Hidden = False

            ' Proportional and combined columns are sized only when one of these calculation modes
            ' is on. Otherwise they keep the designer width and stay hidden from the loop above.
            If FeatureFlags.ProportionalPricesEnabled() Or
                    FeatureFlags.CombinedPricesEnabled() Then
                ' The condition uses Or rather than OrElse, so both flag functions are called even
                ' when the first already returns True. Either flag alone turns on the whole block,
                ' proportional and combined columns together. Five prices times eight proportions
                ' gives these 40 widths of 90.
                .Columns("Pvp1_Proporcion2").Width = 90
                .Columns("Pvp1_Proporcion3").Width = 90
                .Columns("Pvp1_Proporcion4").Width = 90
                .Columns("Pvp1_Proporcion5").Width = 90
                .Columns("Pvp1_Proporcion6").Width = 90
                .Columns("Pvp1_Proporcion7").Width = 90
                .Columns("Pvp1_Proporcion8").Width = 90
                .Columns("Pvp1_Proporcion9").Width = 90

                ' The Pvp2 group repeats the Pvp1 group with proportions 2 to 9. Proportion 1 has
                ' no column in any group.
                .Columns("Pvp2_Proporcion2").Width = 90
                .Columns("Pvp2_Proporcion3").Width = 90
                .Columns("Pvp2_Proporcion4").Width = 90
                .Columns("Pvp2_Proporcion5").Width = 90
                .Columns("Pvp2_Proporcion6").Width = 90
                .Columns("Pvp2_Proporcion7").Width = 90
                .Columns("Pvp2_Proporcion8").Width = 90
                .Columns("Pvp2_Proporcion9").Width = 90

                .Columns("Pvp3_Proporcion2").Width = 90
                .Columns("Pvp3_Proporcion3").Width = 90
                .Columns("Pvp3_Proporcion4").Width = 90
                .Columns("Pvp3_Proporcion5").Width = 90
                .Columns("Pvp3_Proporcion6").Width = 90
                .Columns("Pvp3_Proporcion7").Width = 90
                .Columns("Pvp3_Proporcion8").Width = 90
                .Columns("Pvp3_Proporcion9").Width = 90

                ' Pvp4 proportions, same width of 90 as every other proportional column.
                .Columns("Pvp4_Proporcion2").Width = 90
                .Columns("Pvp4_Proporcion3").Width = 90
                .Columns("Pvp4_Proporcion4").Width = 90
                .Columns("Pvp4_Proporcion5").Width = 90
                .Columns("Pvp4_Proporcion6").Width = 90
                .Columns("Pvp4_Proporcion7").Width = 90
                .Columns("Pvp4_Proporcion8").Width = 90
                .Columns("Pvp4_Proporcion9").Width = 90

                ' The last proportional group. After it, 40 proportional columns have their width.
                .Columns("Pvp5_Proporcion2").Width = 90
                .Columns("Pvp5_Proporcion3").Width = 90
                .Columns("Pvp5_Proporcion4").Width = 90
                .Columns("Pvp5_Proporcion5").Width = 90
                .Columns("Pvp5_Proporcion6").Width = 90
                .Columns("Pvp5_Proporcion7").Width = 90
                .Columns("Pvp5_Proporcion8").Width = 90
                .Columns("Pvp5_Proporcion9").Width = 90

                ' The five base combined prices get 110, wider than the 90 used for regular and
                ' proportional prices.
                .Columns("Precio_Base_Combinado1").Width = 110
                .Columns("Precio_Base_Combinado2").Width = 110
                .Columns("Precio_Base_Combinado3").Width = 110
                .Columns("Precio_Base_Combinado4").Width = 110
                .Columns("Precio_Base_Combinado5").Width = 110

                ' The five auxiliary combined prices match the base combined width of 110.
                .Columns("Precio_Aux_Combinado1").Width = 110
                .Columns("Precio_Aux_Combinado2").Width = 110
                .Columns("Precio_Aux_Combinado3").Width = 110
                .Columns("Precio_Aux_Combinado4").Width = 110
                .Columns("Precio_Aux_Combinado5").Width = 110

            End If

            ' Sale price columns get their width only when sale prices are enabled. Their
            ' discounts use 90 like prices, not the 60 of Dto1 to Dto5.
            If FeatureFlags.FuncionesConRebajas() Then
                ' There are three sale prices and three sale discounts, against five regular
                ' prices. FuncionesConRebajas is checked on its own, so these widths are set
                ' whether or not the proportional or combined block above ran.
                .Columns("Precio_Rebajas1").Width = 90
                .Columns("Precio_Rebajas2").Width = 90
                .Columns("Precio_Rebajas3").Width = 90
                ' Sale discounts get 90, the same as sale prices, while Dto1 to Dto5 got 60 above.
                .Columns("Dto_Rebajas1").Width = 90
                .Columns("Dto_Rebajas2").Width = 90
                .Columns("Dto_Rebajas3").Width = 90
            End If

            ' Repeats the 9 point row font the designer already sets on this grid through
            ' RowAppearance.
            .Override.RowAppearance.FontData.SizeInPoints = 9
            ' Both grids bind to the same LinesBindingSource, so these filters decide which lines
            ' each grid shows. This grid keeps only lines with Perfil 0 and Tipo 0.
            .ColumnFilters("Perfil").ClearFilterConditions()
            ' 0D is a Decimal zero.
            .ColumnFilters("Perfil").FilterConditions.Add(Infragistics.Win.UltraWinGrid.FilterComparisionOperator.Equals, 0D)
            ' Each filter is cleared before its condition is added, so running this setup again
            ' leaves one Equals condition per column instead of piling up repeats.
            .ColumnFilters("Tipo").ClearFilterConditions()
            .ColumnFilters("Tipo").FilterConditions.Add(Infragistics.Win.UltraWinGrid.FilterComparisionOperator.Equals, 0D)

            ' Captions for Articulo, Descripcion and Pvp1 to Pvp5 are looked up through Traduc by
            ' number. ProfileArticlesGrid uses the very same numbers, so both grids show identical
            ' headers.
            .Columns("Articulo").Header.Caption = Traduc(1)
            .Columns("Descripcion").Header.Caption = Traduc(51)
            .Columns("Pvp1").Header.Caption = Traduc(9686)
            .Columns("Pvp2").Header.Caption = Traduc(9687)
            .Columns("Pvp3").Header.Caption = Traduc(9688)
            .Columns("Pvp4").Header.Caption = Traduc(9689)
            .Columns("Pvp5").Header.Caption = Traduc(9690)

            ' The discount captions are literal text and do not pass through Traduc, so they stay
            ' the same whatever language the translated headers around them come out in.
            .Columns("Dto1").Header.Caption = "Dto. 1"
            .Columns("Dto2").Header.Caption = "Dto. 2"
            .Columns("Dto3").Header.Caption = "Dto. 3"
            .Columns("Dto4").Header.Caption = "Dto. 4"
            .Columns("Dto5").Header.Caption = "Dto. 5"

            ' Captions are applied under the same condition as the widths above, so both sets of
            ' columns must be added or removed together.
            If FeatureFlags.ProportionalPricesEnabled() Or
                    FeatureFlags.CombinedPricesEnabled() Then
                ' Caption numbers run in one unbroken sequence, price by price and proportion by
                ' proportion. For PvpP_ProporcionN the number is 13951 + (P - 1) * 8 + (N - 2).
                ' For example Pvp2_Proporcion2 gives 13951 + 8 + 0 = 13959, and Pvp5_Proporcion9
                ' gives 13951 + 32 + 7 = 13990.
                .Columns("Pvp1_Proporcion2").Header.Caption = Traduc(13951)
                .Columns("Pvp1_Proporcion3").Header.Caption = Traduc(13952)
                .Columns("Pvp1_Proporcion4").Header.Caption = Traduc(13953)
                .Columns("Pvp1_Proporcion5").Header.Caption = Traduc(13954)
                .Columns("Pvp1_Proporcion6").Header.Caption = Traduc(13955)
                .Columns("Pvp1_Proporcion7").Header.Caption = Traduc(13956)
                .Columns("Pvp1_Proporcion8").Header.Caption = Traduc(13957)
                .Columns("Pvp1_Proporcion9").Header.Caption = Traduc(13958)

                .Columns("Pvp2_Proporcion2").Header.Caption = Traduc(13959)
                .Columns("Pvp2_Proporcion3").Header.Caption = Traduc(13960)
                .Columns("Pvp2_Proporcion4").Header.Caption = Traduc(13961)
                .Columns("Pvp2_Proporcion5").Header.Caption = Traduc(13962)
                .Columns("Pvp2_Proporcion6").Header.Caption = Traduc(13963)
                .Columns("Pvp2_Proporcion7").Header.Caption = Traduc(13964)
                .Columns("Pvp2_Proporcion8").Header.Caption = Traduc(13965)
                .Columns("Pvp2_Proporcion9").Header.Caption = Traduc(13966)

                ' By the same rule Pvp3_Proporcion2 is 13951 + 16 + 0 = 13967, the first number of
                ' this group.
                .Columns("Pvp3_Proporcion2").Header.Caption = Traduc(13967)
                .Columns("Pvp3_Proporcion3").Header.Caption = Traduc(13968)
                .Columns("Pvp3_Proporcion4").Header.Caption = Traduc(13969)
                .Columns("Pvp3_Proporcion5").Header.Caption = Traduc(13970)
                .Columns("Pvp3_Proporcion6").Header.Caption = Traduc(13971)
                .Columns("Pvp3_Proporcion7").Header.Caption = Traduc(13972)
                .Columns("Pvp3_Proporcion8").Header.Caption = Traduc(13973)
                .Columns("Pvp3_Proporcion9").Header.Caption = Traduc(13974)

                .Columns("Pvp4_Proporcion2").Header.Caption = Traduc(13975)
                .Columns("Pvp4_Proporcion3").Header.Caption = Traduc(13976)
                .Columns("Pvp4_Proporcion4").Header.Caption = Traduc(13977)
                .Columns("Pvp4_Proporcion5").Header.Caption = Traduc(13978)
                .Columns("Pvp4_Proporcion6").Header.Caption = Traduc(13979)
                .Columns("Pvp4_Proporcion7").Header.Caption = Traduc(13980)
                .Columns("Pvp4_Proporcion8").Header.Caption = Traduc(13981)
                .Columns("Pvp4_Proporcion9").Header.Caption = Traduc(13982)

                ' The Pvp5 group ends the proportional numbers at 13990. The combined captions
                ' below carry on from 13991.
                .Columns("Pvp5_Proporcion2").Header.Caption = Traduc(13983)
                .Columns("Pvp5_Proporcion3").Header.Caption = Traduc(13984)
                .Columns("Pvp5_Proporcion4").Header.Caption = Traduc(13985)
                .Columns("Pvp5_Proporcion5").Header.Caption = Traduc(13986)
                .Columns("Pvp5_Proporcion6").Header.Caption = Traduc(13987)
                .Columns("Pvp5_Proporcion7").Header.Caption = Traduc(13988)
                .Columns("Pvp5_Proporcion8").Header.Caption = Traduc(13989)
                .Columns("Pvp5_Proporcion9").Header.Caption = Traduc(13990)

                ' The combined captions continue the same sequence. Base combined 1 to 5 use 13991
                ' to 13995, and auxiliary combined 1 to 5 use 13996 to 14000.
                .Columns("Precio_Base_Combinado1").Header.Caption = Traduc(13991)
                .Columns("Precio_Base_Combinado2").Header.Caption = Traduc(13992)
                .Columns("Precio_Base_Combinado3").Header.Caption = Traduc(13993)
                .Columns("Precio_Base_Combinado4").Header.Caption = Traduc(13994)
                .Columns("Precio_Base_Combinado5").Header.Caption = Traduc(13995)

                .Columns("Precio_Aux_Combinado1").Header.Caption = Traduc(13996)
                .Columns("Precio_Aux_Combinado2").Header.Caption = Traduc(13997)
                .Columns("Precio_Aux_Combinado3").Header.Caption = Traduc(13998)
                .Columns("Precio_Aux_Combinado4").Header.Caption = Traduc(13999)
                .Columns("Precio_Aux_Combinado5").Header.Caption = Traduc(14000)

            End If

            If FeatureFlags.FuncionesConRebajas() Then
                .Columns("Precio_Rebajas1").Header.Caption = Traduc(14001)
                .Columns("Precio_Rebajas2").Header.Caption = Traduc(14002)
                .Columns("Precio_Rebajas3").Header.Caption = Traduc(14003)
                ' The numbers used for Dto_Rebajas1 to 3, 14004 to 14006, are used again later as
                ' the text of their toggles in CheckColumnas.
                .Columns("Dto_Rebajas1").Header.Caption = Traduc(14004)
                .Columns("Dto_Rebajas2").Header.Caption = Traduc(14005)
                .Columns("Dto_Rebajas3").Header.Caption = Traduc(14006)
            End If

            ' The designer placed Dto1 to Dto5 after Pvp5, at positions 11 to 15. This puts each
            ' discount right after its price instead: Articulo 0, Descripcion 1, Pvp1 2, Dto1 3,
            ' and so on up to Dto5 at 11.
            .Columns("Articulo").Header.VisiblePosition = 0
            ' Only the twelve columns unhidden above get a position. Proportional, combined and
            ' sale columns get none here, so where they appear when shown through CheckColumnas
            ' depends on the designer order.
            .Columns("Descripcion").Header.VisiblePosition = 1
            .Columns("Pvp1").Header.VisiblePosition = 2
            ' Each discount takes the slot right after its price. Pvp1 at 2 is followed by Dto1 at
            ' 3, so PvpK sits at 2K and DtoK at 2K + 1.
            .Columns("Dto1").Header.VisiblePosition = 3
            .Columns("Pvp2").Header.VisiblePosition = 4
            .Columns("Dto2").Header.VisiblePosition = 5
            .Columns("Pvp3").Header.VisiblePosition = 6
            .Columns("Dto3").Header.VisiblePosition = 7
            .Columns("Pvp4").Header.VisiblePosition = 8
            .Columns("Dto4").Header.VisiblePosition = 9
            ' Pvp5 at 10 and Dto5 at 11 follow the 2K and 2K + 1 rule with K = 5.
            .Columns("Pvp5").Header.VisiblePosition = 10
            .Columns("Dto5").Header.VisiblePosition = 11

        End With

        ' Same layout as ArticlesGrid. Only the row filters below differ.
        With Me.ProfileArticlesGrid.DisplayLayout.Bands(0)

            Dim I As Integer

            ' As in the first grid, start with everything hidden so the key columns Codigo,
            ' Perfil, Tipo and Linea stay out of view.
            For I = 0 To .Columns.Count - 1
                .Columns(I).Hidden = True
            Next

            ' These widths match ArticlesGrid column for column. Changing a width in only one grid
            ' would make the two grids stop lining up.
            .Columns("Articulo").Width = 100
            .Columns("Descripcion").Width = 260
            .Columns("Pvp1").Width = 90
            .Columns("Pvp2").Width = 90
            .Columns("Pvp3").Width = 90
            .Columns("Pvp4").Width = 90
            .Columns("Pvp5").Width = 90

            .Columns("Articulo").Hidden = False
            .Columns("Descripcion").Hidden = False
            .Columns("Pvp1").Hidden = False
            .Columns("Pvp2").Hidden = False
            .Columns("Pvp3").Hidden = False
            .Columns("Pvp4").Hidden = False
            .Columns("Pvp5").Hidden = False

            ' Here the discount widths come after the prices are unhidden, unlike the first grid.
            ' Width and visibility are separate settings, so the resulting layout is the same.
            .Columns("Dto1").Width = 60
            .Columns("Dto2").Width = 60
            .Columns("Dto3").Width = 60
            .Columns("Dto4").Width = 60
            .Columns("Dto5").Width = 60

            .Columns("Dto1").Hidden = False
            .Columns("Dto2").Hidden = False
            .Columns("Dto3").Hidden = False
            .Columns("Dto4").Hidden = False
            .Columns("Dto5").Hidden = False

            ' This is the same Or condition as for ArticlesGrid, so both flag functions are called
            ' again. The 50 widths below must name the same columns as the first grid's block.
            If FeatureFlags.ProportionalPricesEnabled() Or
                    FeatureFlags.CombinedPricesEnabled() Then
                .Columns("Pvp1_Proporcion2").Width = 90
                .Columns("Pvp1_Proporcion3").Width = 90
                .Columns("Pvp1_Proporcion4").Width = 90
                .Columns("Pvp1_Proporcion5").Width = 90
                .Columns("Pvp1_Proporcion6").Width = 90
                .Columns("Pvp1_Proporcion7").Width = 90
                .Columns("Pvp1_Proporcion8").Width = 90
                .Columns("Pvp1_Proporcion9").Width = 90

                .Columns("Pvp2_Proporcion2").Width = 90
                .Columns("Pvp2_Proporcion3").Width = 90
                .Columns("Pvp2_Proporcion4").Width = 90
                .Columns("Pvp2_Proporcion5").Width = 90
                .Columns("Pvp2_Proporcion6").Width = 90
                .Columns("Pvp2_Proporcion7").Width = 90
                .Columns("Pvp2_Proporcion8").Width = 90
                .Columns("Pvp2_Proporcion9").Width = 90

                .Columns("Pvp3_Proporcion2").Width = 90
                .Columns("Pvp3_Proporcion3").Width = 90
                .Columns("Pvp3_Proporcion4").Width = 90
                .Columns("Pvp3_Proporcion5").Width = 90
                .Columns("Pvp3_Proporcion6").Width = 90
                .Columns("Pvp3_Proporcion7").Width = 90
                .Columns("Pvp3_Proporcion8").Width = 90
                .Columns("Pvp3_Proporcion9").Width = 90

                .Columns("Pvp4_Proporcion2").Width = 90
                .Columns("Pvp4_Proporcion3").Width = 90
                .Columns("Pvp4_Proporcion4").Width = 90
                .Columns("Pvp4_Proporcion5").Width = 90
                .Columns("Pvp4_Proporcion6").Width = 90
                .Columns("Pvp4_Proporcion7").Width = 90
                .Columns("Pvp4_Proporcion8").Width = 90
                .Columns("Pvp4_Proporcion9").Width = 90

                .Columns("Pvp5_Proporcion2").Width = 90
                .Columns("Pvp5_Proporcion3").Width = 90
                .Columns("Pvp5_Proporcion4").Width = 90
                .Columns("Pvp5_Proporcion5").Width = 90
                .Columns("Pvp5_Proporcion6").Width = 90
                .Columns("Pvp5_Proporcion7").Width = 90
                .Columns("Pvp5_Proporcion8").Width = 90
                .Columns("Pvp5_Proporcion9").Width = 90

                ' Combined prices are 110 wide, as in ArticlesGrid.
                .Columns("Precio_Base_Combinado1").Width = 110
                .Columns("Precio_Base_Combinado2").Width = 110
                .Columns("Precio_Base_Combinado3").Width = 110
                .Columns("Precio_Base_Combinado4").Width = 110
                .Columns("Precio_Base_Combinado5").Width = 110

                .Columns("Precio_Aux_Combinado1").Width = 110
                .Columns("Precio_Aux_Combinado2").Width = 110
                .Columns("Precio_Aux_Combinado3").Width = 110
                .Columns("Precio_Aux_Combinado4").Width = 110
                .Columns("Precio_Aux_Combinado5").Width = 110
            End If

            ' Sale column widths, gated by FuncionesConRebajas as in ArticlesGrid.
            If FeatureFlags.FuncionesConRebajas() Then
                .Columns("Precio_Rebajas1").Width = 90
                .Columns("Precio_Rebajas2").Width = 90
                .Columns("Precio_Rebajas3").Width = 90
                .Columns("Dto_Rebajas1").Width = 90
                .Columns("Dto_Rebajas2").Width = 90
                .Columns("Dto_Rebajas3").Width = 90
            End If

            ' The designer sets no RowAppearance on this grid, so this is the only place its row
            ' font size is set.
            .Override.RowAppearance.FontData.SizeInPoints = 9
            ' The Perfil filter is cleared and no condition is added here. Lines with Tipo 1 pass
            ' whatever their Perfil value.
            .ColumnFilters("Perfil").ClearFilterConditions()
            ' Clearing Tipo first means the only condition left on it is the Equals 1 added next.
            ' Without the clear, a second call would add a second condition to the first.
            .ColumnFilters("Tipo").ClearFilterConditions()
            ' Tipo 1 keeps this grid's lines apart from the Tipo 0 lines shown in ArticlesGrid,
            ' even though both grids share one binding source.
            .ColumnFilters("Tipo").FilterConditions.Add(Infragistics.Win.UltraWinGrid.FilterComparisionOperator.Equals, 1D)
            ' These are the same caption numbers as in ArticlesGrid, from Traduc(1) for Articulo
            ' to Traduc(9690) for Pvp5.
            .Columns("Articulo").Header.Caption = Traduc(1)
            .Columns("Descripcion").Header.Caption = Traduc(51)
            .Columns("Pvp1").Header.Caption = Traduc(9686)
            .Columns("Pvp2").Header.Caption = Traduc(9687)
            .Columns("Pvp3").Header.Caption = Traduc(9688)
            .Columns("Pvp4").Header.Caption = Traduc(9689)
            .Columns("Pvp5").Header.Caption = Traduc(9690)

            ' The literal discount captions repeat those of ArticlesGrid exactly, period and space
            ' included.
            .Columns("Dto1").Header.Caption = "Dto. 1"
            .Columns("Dto2").Header.Caption = "Dto. 2"
            .Columns("Dto3").Header.Caption = "Dto. 3"
            .Columns("Dto4").Header.Caption = "Dto. 4"
            .Columns("Dto5").Header.Caption = "Dto. 5"

            If FeatureFlags.ProportionalPricesEnabled() Or
                    FeatureFlags.CombinedPricesEnabled() Then
                ' Same numbering rule as in ArticlesGrid: 13951 + (P - 1) * 8 + (N - 2), starting
                ' here with Pvp1_Proporcion2 at 13951.
                .Columns("Pvp1_Proporcion2").Header.Caption = Traduc(13951)
                .Columns("Pvp1_Proporcion3").Header.Caption = Traduc(13952)
                .Columns("Pvp1_Proporcion4").Header.Caption = Traduc(13953)
                .Columns("Pvp1_Proporcion5").Header.Caption = Traduc(13954)
                .Columns("Pvp1_Proporcion6").Header.Caption = Traduc(13955)
                .Columns("Pvp1_Proporcion7").Header.Caption = Traduc(13956)
                .Columns("Pvp1_Proporcion8").Header.Caption = Traduc(13957)
                .Columns("Pvp1_Proporcion9").Header.Caption = Traduc(13958)

                .Columns("Pvp2_Proporcion2").Header.Caption = Traduc(13959)
                .Columns("Pvp2_Proporcion3").Header.Caption = Traduc(13960)
                .Columns("Pvp2_Proporcion4").Header.Caption = Traduc(13961)
                .Columns("Pvp2_Proporcion5").Header.Caption = Traduc(13962)
                .Columns("Pvp2_Proporcion6").Header.Caption = Traduc(13963)
                .Columns("Pvp2_Proporcion7").Header.Caption = Traduc(13964)
                .Columns("Pvp2_Proporcion8").Header.Caption = Traduc(13965)
                .Columns("Pvp2_Proporcion9").Header.Caption = Traduc(13966)

                .Columns("Pvp3_Proporcion2").Header.Caption = Traduc(13967)
                .Columns("Pvp3_Proporcion3").Header.Caption = Traduc(13968)
                .Columns("Pvp3_Proporcion4").Header.Caption = Traduc(13969)
                .Columns("Pvp3_Proporcion5").Header.Caption = Traduc(13970)
                .Columns("Pvp3_Proporcion6").Header.Caption = Traduc(13971)
                .Columns("Pvp3_Proporcion7").Header.Caption = Traduc(13972)
                .Columns("Pvp3_Proporcion8").Header.Caption = Traduc(13973)
                .Columns("Pvp3_Proporcion9").Header.Caption = Traduc(13974)

                .Columns("Pvp4_Proporcion2").Header.Caption = Traduc(13975)
                .Columns("Pvp4_Proporcion3").Header.Caption = Traduc(13976)
                .Columns("Pvp4_Proporcion4").Header.Caption = Traduc(13977)
                .Columns("Pvp4_Proporcion5").Header.Caption = Traduc(13978)
                .Columns("Pvp4_Proporcion6").Header.Caption = Traduc(13979)
                .Columns("Pvp4_Proporcion7").Header.Caption = Traduc(13980)
                .Columns("Pvp4_Proporcion8").Header.Caption = Traduc(13981)
                .Columns("Pvp4_Proporcion9").Header.Caption = Traduc(13982)

                .Columns("Pvp5_Proporcion2").Header.Caption = Traduc(13983)
                .Columns("Pvp5_Proporcion3").Header.Caption = Traduc(13984)
                .Columns("Pvp5_Proporcion4").Header.Caption = Traduc(13985)
                .Columns("Pvp5_Proporcion5").Header.Caption = Traduc(13986)
                .Columns("Pvp5_Proporcion6").Header.Caption = Traduc(13987)
                .Columns("Pvp5_Proporcion7").Header.Caption = Traduc(13988)
                .Columns("Pvp5_Proporcion8").Header.Caption = Traduc(13989)
                .Columns("Pvp5_Proporcion9").Header.Caption = Traduc(13990)

                ' Combined captions 13991 to 14000, identical to the first grid.
                .Columns("Precio_Base_Combinado1").Header.Caption = Traduc(13991)
                .Columns("Precio_Base_Combinado2").Header.Caption = Traduc(13992)
                .Columns("Precio_Base_Combinado3").Header.Caption = Traduc(13993)
                .Columns("Precio_Base_Combinado4").Header.Caption = Traduc(13994)
                .Columns("Precio_Base_Combinado5").Header.Caption = Traduc(13995)

                .Columns("Precio_Aux_Combinado1").Header.Caption = Traduc(13996)
                .Columns("Precio_Aux_Combinado2").Header.Caption = Traduc(13997)
                .Columns("Precio_Aux_Combinado3").Header.Caption = Traduc(13998)
                .Columns("Precio_Aux_Combinado4").Header.Caption = Traduc(13999)
                .Columns("Precio_Aux_Combinado5").Header.Caption = Traduc(14000)

            End If

            If FeatureFlags.FuncionesConRebajas() Then
                ' Sale captions 14001 to 14006, identical to the first grid.
                .Columns("Precio_Rebajas1").Header.Caption = Traduc(14001)
                .Columns("Precio_Rebajas2").Header.Caption = Traduc(14002)
                .Columns("Precio_Rebajas3").Header.Caption = Traduc(14003)
                .Columns("Dto_Rebajas1").Header.Caption = Traduc(14004)
                .Columns("Dto_Rebajas2").Header.Caption = Traduc(14005)
                .Columns("Dto_Rebajas3").Header.Caption = Traduc(14006)
            End If


            ' The designer order for this grid puts Dto1 to Dto5 at 67 to 71. This moves each one
            ' next to its price, as in ArticlesGrid.
            .Columns("Articulo").Header.VisiblePosition = 0
            ' These are the same twelve positions as in ArticlesGrid, from Articulo at 0 to Dto5
            ' at 11, so both grids show their visible columns in one order.
            .Columns("Descripcion").Header.VisiblePosition = 1
            .Columns("Pvp1").Header.VisiblePosition = 2
            .Columns("Dto1").Header.VisiblePosition = 3
            .Columns("Pvp2").Header.VisiblePosition = 4
            .Columns("Dto2").Header.VisiblePosition = 5
            .Columns("Pvp3").Header.VisiblePosition = 6
            .Columns("Dto3").Header.VisiblePosition = 7
            .Columns("Pvp4").Header.VisiblePosition = 8
            .Columns("Dto4").Header.VisiblePosition = 9
            .Columns("Pvp5").Header.VisiblePosition = 10
            .Columns("Dto5").Header.VisiblePosition = 11

        End With

        ' Header.Fixed below only has an effect while UseFixedHeaders is on. The Button indicator
        ' lets the user pin or unpin columns from the header.
        Me.ArticlesGrid.DisplayLayout.UseFixedHeaders = True
        Me.ArticlesGrid.DisplayLayout.Override.FixedHeaderIndicator = Infragistics.Win.UltraWinGrid.FixedHeaderIndicator.Button

        ' ProfileArticlesGrid gets the same fixed header setup as ArticlesGrid, so pinning works
        ' in both grids.
        Me.ProfileArticlesGrid.DisplayLayout.UseFixedHeaders = True
        Me.ProfileArticlesGrid.DisplayLayout.Override.FixedHeaderIndicator = Infragistics.Win.UltraWinGrid.FixedHeaderIndicator.Button

        ' Pinning Articulo and Descripcion keeps the article visible while scrolling across the up
        ' to 66 price columns to the right.
        Me.ArticlesGrid.DisplayLayout.Bands(0).Columns("Articulo").Header.Fixed = True
        ' Fixed is set from code, so these two headers start out pinned. The header Button set
        ' just above still lets the user unpin them.
        Me.ArticlesGrid.DisplayLayout.Bands(0).Columns("Descripcion").Header.Fixed = True
        ' The profile grid pins the same two columns, so its article code and description also
        ' stay in place while scrolling.
        Me.ProfileArticlesGrid.DisplayLayout.Bands(0).Columns("Articulo").Header.Fixed = True
        Me.ProfileArticlesGrid.DisplayLayout.Bands(0).Columns("Descripcion").Header.Fixed = True

        ' The gray background marks the two pinned columns in both grids.
        Me.ArticlesGrid.DisplayLayout.Bands(0).Columns("Articulo").CellAppearance.BackColor = Color.LightGray
        ' Articulo and Descripcion are the only columns given a cell background in this method.
        ' The other columns keep the grid's default cell appearance.
        Me.ArticlesGrid.DisplayLayout.Bands(0).Columns("Descripcion").CellAppearance.BackColor = Color.LightGray

        ' Same light gray in the profile grid, so pinned columns look alike in both grids.
        Me.ProfileArticlesGrid.DisplayLayout.Bands(0).Columns("Articulo").CellAppearance.BackColor = Color.LightGray
        Me.ProfileArticlesGrid.DisplayLayout.Bands(0).Columns("Descripcion").CellAppearance.BackColor = Color.LightGray

        ' These five items pair with ColumnasGrid(0) to ColumnasGrid(4). They start checked
        ' because Pvp1 to Pvp5 were unhidden above.
        CheckColumnas.Items.Add(Traduc(12770), True)
        ' The item's index decides which column it controls, not its text. Item 1 here pairs with
        ' ColumnasGrid(1), which is Pvp2.
        CheckColumnas.Items.Add(Traduc(12771), True)
        CheckColumnas.Items.Add(Traduc(12772), True)
        CheckColumnas.Items.Add(Traduc(12773), True)
        ' Item 4 is the last price toggle, so the discount toggles added next start at index 5.
        CheckColumnas.Items.Add(Traduc(12774), True)

        ' Each entry names the column that CheckColumnas item at the same index shows or hides.
        ColumnasGrid(0) = "Pvp1"
        ' ColumnasGrid is written by index and not resized in this method. It must already have a
        ' slot for every toggle added here: indexes 0 to 65 when both the proportional or combined
        ' block and the sale block run.
        ColumnasGrid(1) = "Pvp2"
        ColumnasGrid(2) = "Pvp3"
        ColumnasGrid(3) = "Pvp4"
        ' Entries 0 to 4 hold the five regular prices in the same order as their toggles.
        ColumnasGrid(4) = "Pvp5"

        ' The discount toggles follow the price toggles and pair with ColumnasGrid(5) to
        ' ColumnasGrid(9).
        CheckColumnas.Items.Add("Dto 1", True)
        ' The toggle text "Dto 1" has no period, unlike the column caption "Dto. 1". The two
        ' strings are set separately, so changing one does not change the other.
        CheckColumnas.Items.Add("Dto 2", True)
        CheckColumnas.Items.Add("Dto 3", True)
        CheckColumnas.Items.Add("Dto 4", True)
        CheckColumnas.Items.Add("Dto 5", True)

        ' Indexes 5 to 9 continue from the five price entries, in the order the discount toggles
        ' were added.
        ColumnasGrid(5) = "Dto1"
        ColumnasGrid(6) = "Dto2"
        ColumnasGrid(7) = "Dto3"
        ColumnasGrid(8) = "Dto4"
        ' After Dto5 at index 9, ten toggles and ten entries exist, which is where both optional
        ' blocks below start counting.
        ColumnasGrid(9) = "Dto5"

        ' Adds 50 unchecked toggles for 5 prices times 8 proportions (2 to 9), which is 40, plus 5
        ' base combined and 5 auxiliary combined prices. They pair with ColumnasGrid(10) to
        ' ColumnasGrid(59). They start unchecked because those columns were left hidden.
        If FeatureFlags.ProportionalPricesEnabled() Or
                FeatureFlags.CombinedPricesEnabled() Then

            ' Each toggle in this block uses translation number 13997 plus its item index. Item 10
            ' uses 14007 and pairs with ColumnasGrid(10), and item 59 uses 14056 and pairs with
            ' ColumnasGrid(59).
            CheckColumnas.Items.Add(Traduc(14007), False)
            CheckColumnas.Items.Add(Traduc(14008), False)
            CheckColumnas.Items.Add(Traduc(14009), False)
            CheckColumnas.Items.Add(Traduc(14010), False)
            CheckColumnas.Items.Add(Traduc(14011), False)

            ' The toggles are added in groups of five, but the columns come in groups of eight per
            ' price. This second group covers indexes 15 to 19, which are Pvp1_Proporcion7 to 9
            ' and Pvp2_Proporcion2 and 3.
            CheckColumnas.Items.Add(Traduc(14012), False)
            CheckColumnas.Items.Add(Traduc(14013), False)
            CheckColumnas.Items.Add(Traduc(14014), False)
            CheckColumnas.Items.Add(Traduc(14015), False)
            CheckColumnas.Items.Add(Traduc(14016), False)

            ' Indexes 20 to 24, which pair with Pvp2_Proporcion4 to Pvp2_Proporcion8.
            CheckColumnas.Items.Add(Traduc(14017), False)
            CheckColumnas.Items.Add(Traduc(14018), False)
            CheckColumnas.Items.Add(Traduc(14019), False)
            CheckColumnas.Items.Add(Traduc(14020), False)
            CheckColumnas.Items.Add(Traduc(14021), False)

            ' Indexes 25 to 29, from Pvp2_Proporcion9 to Pvp3_Proporcion5.
            CheckColumnas.Items.Add(Traduc(14022), False)
            CheckColumnas.Items.Add(Traduc(14023), False)
            CheckColumnas.Items.Add(Traduc(14024), False)
            CheckColumnas.Items.Add(Traduc(14025), False)
            CheckColumnas.Items.Add(Traduc(14026), False)

            CheckColumnas.Items.Add(Traduc(14027), False)
            CheckColumnas.Items.Add(Traduc(14028), False)
            CheckColumnas.Items.Add(Traduc(14029), False)
            CheckColumnas.Items.Add(Traduc(14030), False)
            CheckColumnas.Items.Add(Traduc(14031), False)

            ' Indexes 35 to 39, from Pvp4_Proporcion3 to Pvp4_Proporcion7.
            CheckColumnas.Items.Add(Traduc(14032), False)
            CheckColumnas.Items.Add(Traduc(14033), False)
            CheckColumnas.Items.Add(Traduc(14034), False)
            CheckColumnas.Items.Add(Traduc(14035), False)
            CheckColumnas.Items.Add(Traduc(14036), False)

            CheckColumnas.Items.Add(Traduc(14037), False)
            CheckColumnas.Items.Add(Traduc(14038), False)
            CheckColumnas.Items.Add(Traduc(14039), False)
            CheckColumnas.Items.Add(Traduc(14040), False)
            CheckColumnas.Items.Add(Traduc(14041), False)

            ' Indexes 45 to 49 close the proportional part with Pvp5_Proporcion5 to
            ' Pvp5_Proporcion9.
            CheckColumnas.Items.Add(Traduc(14042), False)
            CheckColumnas.Items.Add(Traduc(14043), False)
            CheckColumnas.Items.Add(Traduc(14044), False)
            CheckColumnas.Items.Add(Traduc(14045), False)
            CheckColumnas.Items.Add(Traduc(14046), False)

            ' Indexes 50 to 54 use 14047 to 14051 and pair with the five base combined prices.
            CheckColumnas.Items.Add(Traduc(14047), False)
            CheckColumnas.Items.Add(Traduc(14048), False)
            CheckColumnas.Items.Add(Traduc(14049), False)
            CheckColumnas.Items.Add(Traduc(14050), False)
            CheckColumnas.Items.Add(Traduc(14051), False)

            ' Indexes 55 to 59 use 14052 to 14056 and pair with the five auxiliary combined
            ' prices, the last toggles in this block.
            CheckColumnas.Items.Add(Traduc(14052), False)
            CheckColumnas.Items.Add(Traduc(14053), False)
            CheckColumnas.Items.Add(Traduc(14054), False)
            CheckColumnas.Items.Add(Traduc(14055), False)
            CheckColumnas.Items.Add(Traduc(14056), False)

            ' Order must follow the toggles above: Pvp1 proportions 2 to 9, then Pvp2 up to Pvp5,
            ' then base combined 1 to 5, then auxiliary combined 1 to 5.
            ColumnasGrid(10) = "Pvp1_Proporcion2"
            ColumnasGrid(11) = "Pvp1_Proporcion3"
            ColumnasGrid(12) = "Pvp1_Proporcion4"
            ColumnasGrid(13) = "Pvp1_Proporcion5"
            ColumnasGrid(14) = "Pvp1_Proporcion6"
            ColumnasGrid(15) = "Pvp1_Proporcion7"
            ColumnasGrid(16) = "Pvp1_Proporcion8"
            ColumnasGrid(17) = "Pvp1_Proporcion9"

            ' Pvp2 starts at 10 + 8 = 18.
            ColumnasGrid(18) = "Pvp2_Proporcion2"
            ColumnasGrid(19) = "Pvp2_Proporcion3"
            ColumnasGrid(20) = "Pvp2_Proporcion4"
            ColumnasGrid(21) = "Pvp2_Proporcion5"
            ColumnasGrid(22) = "Pvp2_Proporcion6"
            ColumnasGrid(23) = "Pvp2_Proporcion7"
            ColumnasGrid(24) = "Pvp2_Proporcion8"
            ColumnasGrid(25) = "Pvp2_Proporcion9"

            ColumnasGrid(26) = "Pvp3_Proporcion2"
            ColumnasGrid(27) = "Pvp3_Proporcion3"
            ColumnasGrid(28) = "Pvp3_Proporcion4"
            ColumnasGrid(29) = "Pvp3_Proporcion5"
            ColumnasGrid(30) = "Pvp3_Proporcion6"
            ColumnasGrid(31) = "Pvp3_Proporcion7"
            ColumnasGrid(32) = "Pvp3_Proporcion8"
            ColumnasGrid(33) = "Pvp3_Proporcion9"

            ' Pvp4 starts at 10 + 24 = 34.
            ColumnasGrid(34) = "Pvp4_Proporcion2"
            ColumnasGrid(35) = "Pvp4_Proporcion3"
            ColumnasGrid(36) = "Pvp4_Proporcion4"
            ColumnasGrid(37) = "Pvp4_Proporcion5"
            ColumnasGrid(38) = "Pvp4_Proporcion6"
            ColumnasGrid(39) = "Pvp4_Proporcion7"
            ColumnasGrid(40) = "Pvp4_Proporcion8"
            ColumnasGrid(41) = "Pvp4_Proporcion9"

            ' Pvp5 starts at 10 + 32 = 42, and its proportion 9 lands at 49.
            ColumnasGrid(42) = "Pvp5_Proporcion2"
            ColumnasGrid(43) = "Pvp5_Proporcion3"
            ColumnasGrid(44) = "Pvp5_Proporcion4"
            ColumnasGrid(45) = "Pvp5_Proporcion5"
            ColumnasGrid(46) = "Pvp5_Proporcion6"
            ColumnasGrid(47) = "Pvp5_Proporcion7"
            ColumnasGrid(48) = "Pvp5_Proporcion8"
            ColumnasGrid(49) = "Pvp5_Proporcion9"

            ' Indexes 50 to 54 pair with the base combined toggles that use 14047 to 14051.
            ColumnasGrid(50) = "Precio_Base_Combinado1"
            ColumnasGrid(51) = "Precio_Base_Combinado2"
            ColumnasGrid(52) = "Precio_Base_Combinado3"
            ColumnasGrid(53) = "Precio_Base_Combinado4"
            ColumnasGrid(54) = "Precio_Base_Combinado5"

            ' Indexes 55 to 59 close this block, so the sale entries below follow index 59 when
            ' this block has run.
            ColumnasGrid(55) = "Precio_Aux_Combinado1"
            ColumnasGrid(56) = "Precio_Aux_Combinado2"
            ColumnasGrid(57) = "Precio_Aux_Combinado3"
            ColumnasGrid(58) = "Precio_Aux_Combinado4"
            ColumnasGrid(59) = "Precio_Aux_Combinado5"

        End If

        ' Sale price toggles start unchecked because their columns were never unhidden in either
        ' grid.
        If FeatureFlags.FuncionesConRebajas() Then

            ' The first three sale toggles use their own numbers, 14057 to 14059. The three
            ' discount toggles reuse 14004 to 14006, the same numbers as the Dto_Rebajas column
            ' captions.
            CheckColumnas.Items.Add(Traduc(14057), False)
            CheckColumnas.Items.Add(Traduc(14058), False)
            CheckColumnas.Items.Add(Traduc(14059), False)
            CheckColumnas.Items.Add(Traduc(14004), False)
            CheckColumnas.Items.Add(Traduc(14005), False)
            CheckColumnas.Items.Add(Traduc(14006), False)

            ' Indexes are counted back from the item count after the six adds, so they follow
            ' whatever came before. With the proportional or combined block, Count is 66 and the
            ' entries fill 60 to 65. Without it, Count is 16 and they fill 10 to 15.
            ColumnasGrid(CheckColumnas.Items.Count - 6) = "Precio_Rebajas1"
            ColumnasGrid(CheckColumnas.Items.Count - 5) = "Precio_Rebajas2"
            ColumnasGrid(CheckColumnas.Items.Count - 4) = "Precio_Rebajas3"
            ColumnasGrid(CheckColumnas.Items.Count - 3) = "Dto_Rebajas1"
            ColumnasGrid(CheckColumnas.Items.Count - 2) = "Dto_Rebajas2"
            ' The last sale entry always lands on the last toggle, Count - 1, so the two lists end
            ' at the same index.
            ColumnasGrid(CheckColumnas.Items.Count - 1) = "Dto_Rebajas3"

        End If

        ' The active row is drawn navy with white text in both grids. Both colors are set so the
        ' text stays readable on the dark background.
        Me.ArticlesGrid.DisplayLayout.Override.ActiveRowAppearance.BackColor = Color.Navy
        ' ProfileArticlesGrid gets the same navy, so both grids highlight their active row alike.
        Me.ProfileArticlesGrid.DisplayLayout.Override.ActiveRowAppearance.BackColor = Color.Navy

        Me.ArticlesGrid.DisplayLayout.Override.ActiveRowAppearance.ForeColor = Color.White
        Me.ProfileArticlesGrid.DisplayLayout.Override.ActiveRowAppearance.ForeColor = Color.White

        With Me.ArticlesGrid.DisplayLayout.Override
            ' Bold takes an Infragistics DefaultableBoolean, where 1 is True.
            .HeaderAppearance.FontData.Bold = 1
            ' The headers use 9 points, the same size as the row font set on band 0 of each grid.
            .HeaderAppearance.FontData.SizeInPoints = 9
            ' Arial is named only for headers. Only the size of the row font was set, so cells
            ' keep the grid's font family.
            .HeaderAppearance.FontData.Name = "Arial"

        End With

        ' Same header font as ArticlesGrid. The designer gives a bold 9 point
        ' FixedHeaderAppearance only to ArticlesGrid, so this is where ProfileArticlesGrid headers
        ' get that look.
        With Me.ProfileArticlesGrid.DisplayLayout.Override
            ' These three settings must change together with those of ArticlesGrid for the two
            ' grids to keep matching headers.
            .HeaderAppearance.FontData.Bold = 1
            .HeaderAppearance.FontData.SizeInPoints = 9
            .HeaderAppearance.FontData.Name = "Arial"

        End With

    End Sub

    ''' <summary>
    ''' Registers the header editors and each grid column with Obj, giving each one a TipoRes. The
    ''' column lists for the two grids match except for Articulo. Optional columns are gated by the
    ''' same mode flags as in CrearAppGrid, so the registered set matches the configured set.
    ''' </summary>
    Private Sub Foco(ByVal Obj As CapaUtil.zClsFoco)
        ' Res1 is shared by both grid registrations.
        Dim Res1 As CapaUtil.zClsRestriccion = New CapaUtil.zClsRestriccion(CapaUtil.zModTipos.TipoRes.Ninguna)

        ' ResBusquedas_0 applies only to the Articulo column of ArticlesGrid. ResEnlaceCol_0
        ' applies only to the Articulo column of ProfileArticlesGrid.
        Dim ResBusquedas_0 As CapaUtil.zClsRestriccion = New CapaUtil.zClsRestriccion(CapaUtil.zModTipos.TipoRes.ColumnaBotonBusqueda)
        ' ResEnlaceCol_0 is created with TipoRes.Ninguna and gets no SQL settings, unlike
        ' ResBusquedas_0, which is created with ColumnaBotonBusqueda and gets a table and a column
        ' list.
        Dim ResEnlaceCol_0 As CapaUtil.zClsRestriccion = New CapaUtil.zClsRestriccion(CapaUtil.zModTipos.TipoRes.Ninguna)

        ' The identifier is the same text as the key of the column this restriction is attached to
        ' in ProfileArticlesGrid.
        ResEnlaceCol_0.IdentificadorAccion = "Articulo"
        ' Adds a search button to the column that looks up rows in Articulos, returning code,
        ' description, short description and sales department.
        ResBusquedas_0.ColumnaBotonBusqueda = True
        ' The search reads Articulos, not the lines table the grid is bound to.
        ResBusquedas_0.SQL_Tabla = "Articulos"
        ' The four columns are given as one comma separated string with no spaces, the same form
        ' as the Perfiles_Terminal lists in CrearAppGrid.
        ResBusquedas_0.SQL_Columnas = "Codigo,Descripcion,Descripcion_Abreviada,Cod_Depto_Venta"
        ResBusquedas_0.SQL_Where = ""

        ' Codigo and Fecha are the header editors bound to HeaderBindingSource, and both are
        ' registered with TipoRes.No.
        Obj.Add(Codigo, CapaUtil.zModTipos.TipoRes.Ninguna)
        ' Codigo and Fecha are registered before either grid, so they come first among everything
        ' passed to Obj.
        Obj.Add(Fecha, CapaUtil.zModTipos.TipoRes.Ninguna)

        ' The grid is added before any of its columns. Each AddGridR call below names the grid
        ' again together with a column key.
        Obj.AddGrid(Me.ArticlesGrid, CapaUtil.zModTipos.TipoRes.GridEditable, Res1)

        ' The key columns are registered as Nada. They stay hidden in the grid because
        ' CrearAppGrid never unhides them.
        Obj.AddGridR(Me.ArticlesGrid, "Codigo", CapaUtil.zModTipos.TipoRes.Ninguna)
        ' Perfil and Tipo are the two columns the filters in CrearAppGrid test. They are
        ' registered even though no code here unhides them.
        Obj.AddGridR(Me.ArticlesGrid, "Perfil", CapaUtil.zModTipos.TipoRes.Ninguna)
        Obj.AddGridR(Me.ArticlesGrid, "Tipo", CapaUtil.zModTipos.TipoRes.Ninguna)

        ' Linea completes the four key columns. ProfileArticlesGrid registers the same four in the
        ' same order.
        Obj.AddGridR(Me.ArticlesGrid, "Linea", CapaUtil.zModTipos.TipoRes.Ninguna)
        ' In this grid Articulo is chosen through the Articulos search. The profile grid registers
        ' the same column as a link instead.
        Obj.AddGridR(Me.ArticlesGrid, "Articulo", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, ResBusquedas_0)
        ' Descripcion gets no type of its own and no restriction, like the key columns.
        Obj.AddGridR(Me.ArticlesGrid, "Descripcion", CapaUtil.zModTipos.TipoRes.Ninguna)

        ' Prices are registered as Real2. Dto1 to Dto5 are registered as Entero.
        Obj.AddGridR(Me.ArticlesGrid, "Pvp1", CapaUtil.zModTipos.TipoRes.Precio)
        ' Each price is followed by its discount. This is the same interleaved order CrearAppGrid
        ' gives the visible positions: Pvp1, Dto1, Pvp2, Dto2 and so on.
        Obj.AddGridR(Me.ArticlesGrid, "Dto1", CapaUtil.zModTipos.TipoRes.Entero)
        Obj.AddGridR(Me.ArticlesGrid, "Pvp2", CapaUtil.zModTipos.TipoRes.Precio)
        Obj.AddGridR(Me.ArticlesGrid, "Dto2", CapaUtil.zModTipos.TipoRes.Entero)
        Obj.AddGridR(Me.ArticlesGrid, "Pvp3", CapaUtil.zModTipos.TipoRes.Precio)
        Obj.AddGridR(Me.ArticlesGrid, "Dto3", CapaUtil.zModTipos.TipoRes.Entero)
        Obj.AddGridR(Me.ArticlesGrid, "Pvp4", CapaUtil.zModTipos.TipoRes.Precio)
        Obj.AddGridR(Me.ArticlesGrid, "Dto4", CapaUtil.zModTipos.TipoRes.Entero)
        Obj.AddGridR(Me.ArticlesGrid, "Pvp5", CapaUtil.zModTipos.TipoRes.Precio)
        ' Dto5 closes the ten regular columns, the last ones registered whatever the flags are.
        Obj.AddGridR(Me.ArticlesGrid, "Dto5", CapaUtil.zModTipos.TipoRes.Entero)

        ' This condition and column list must stay the same as the width and caption blocks in
        ' CrearAppGrid. Otherwise a column could be registered without being configured, or
        ' configured without being registered.
        If FeatureFlags.ProportionalPricesEnabled() Or
                FeatureFlags.CombinedPricesEnabled() Then

            ' Forty proportional columns are registered in price-major order, Pvp1_Proporcion2 to
            ' Pvp1_Proporcion9 first. This is the same order used for ColumnasGrid(10) to
            ' ColumnasGrid(49).
            Obj.AddGridR(Me.ArticlesGrid, "Pvp1_Proporcion2", CapaUtil.zModTipos.TipoRes.Precio)
            Obj.AddGridR(Me.ArticlesGrid, "Pvp1_Proporcion3", CapaUtil.zModTipos.TipoRes.Precio)
            Obj.AddGridR(Me.ArticlesGrid, "Pvp1_Proporcion4", CapaUtil.zModTipos.TipoRes.Precio)
            Obj.AddGridR(Me.ArticlesGrid, "Pvp1_Proporcion5", CapaUtil.zModTipos.TipoRes.Precio)
            Obj.AddGridR(Me.ArticlesGrid, "Pvp1_Proporcion6", CapaUtil.zModTipos.TipoRes.Precio)
            Obj.AddGridR(Me.ArticlesGrid, "Pvp1_Proporcion7", CapaUtil.zModTipos.TipoRes.Precio)
            Obj.AddGridR(Me.ArticlesGrid, "Pvp1_Proporcion8", CapaUtil.zModTipos.TipoRes.Precio)
            Obj.AddGridR(Me.ArticlesGrid, "Pvp1_Proporcion9", CapaUtil.zModTipos.TipoRes.Precio)

            Obj.AddGridR(Me.ArticlesGrid, "Pvp2_Proporcion2", CapaUtil.zModTipos.TipoRes.Precio)
            Obj.AddGridR(Me.ArticlesGrid, "Pvp2_Proporcion3", CapaUtil.zModTipos.TipoRes.Precio)
            Obj.AddGridR(Me.ArticlesGrid, "Pvp2_Proporcion4", CapaUtil.zModTipos.TipoRes.Precio)
            Obj.AddGridR(Me.ArticlesGrid, "Pvp2_Proporcion5", CapaUtil.zModTipos.TipoRes.Precio)
            Obj.AddGridR(Me.ArticlesGrid, "Pvp2_Proporcion6", CapaUtil.zModTipos.TipoRes.Precio)
            Obj.AddGridR(Me.ArticlesGrid, "Pvp2_Proporcion7", CapaUtil.zModTipos.TipoRes.Precio)
            Obj.AddGridR(Me.ArticlesGrid, "Pvp2_Proporcion8", CapaUtil.zModTipos.TipoRes.Precio)
            Obj.AddGridR(Me.ArticlesGrid, "Pvp2_Proporcion9", CapaUtil.zModTipos.TipoRes.Precio)

            Obj.AddGridR(Me.ArticlesGrid, "Pvp3_Proporcion2", CapaUtil.zModTipos.TipoRes.Precio)
            Obj.AddGridR(Me.ArticlesGrid, "Pvp3_Proporcion3", CapaUtil.zModTipos.TipoRes.Precio)
            Obj.AddGridR(Me.ArticlesGrid, "Pvp3_Proporcion4", CapaUtil.zModTipos.TipoRes.Precio)
            Obj.AddGridR(Me.ArticlesGrid, "Pvp3_Proporcion5", CapaUtil.zModTipos.TipoRes.Precio)
            Obj.AddGridR(Me.ArticlesGrid, "Pvp3_Proporcion6", CapaUtil.zModTipos.TipoRes.Precio)
            Obj.AddGridR(Me.ArticlesGrid, "Pvp3_Proporcion7", CapaUtil.zModTipos.TipoRes.Precio)
            Obj.AddGridR(Me.ArticlesGrid, "Pvp3_Proporcion8", CapaUtil.zModTipos.TipoRes.Precio)
            Obj.AddGridR(Me.ArticlesGrid, "Pvp3_Proporcion9", CapaUtil.zModTipos.TipoRes.Precio)

            ' Pvp4 proportions 2 to 9, same type as every other proportional column.
            Obj.AddGridR(Me.ArticlesGrid, "Pvp4_Proporcion2", CapaUtil.zModTipos.TipoRes.Precio)
            Obj.AddGridR(Me.ArticlesGrid, "Pvp4_Proporcion3", CapaUtil.zModTipos.TipoRes.Precio)
            Obj.AddGridR(Me.ArticlesGrid, "Pvp4_Proporcion4", CapaUtil.zModTipos.TipoRes.Precio)
            Obj.AddGridR(Me.ArticlesGrid, "Pvp4_Proporcion5", CapaUtil.zModTipos.TipoRes.Precio)
            Obj.AddGridR(Me.ArticlesGrid, "Pvp4_Proporcion6", CapaUtil.zModTipos.TipoRes.Precio)
            Obj.AddGridR(Me.ArticlesGrid, "Pvp4_Proporcion7", CapaUtil.zModTipos.TipoRes.Precio)
            Obj.AddGridR(Me.ArticlesGrid, "Pvp4_Proporcion8", CapaUtil.zModTipos.TipoRes.Precio)
            Obj.AddGridR(Me.ArticlesGrid, "Pvp4_Proporcion9", CapaUtil.zModTipos.TipoRes.Precio)

            Obj.AddGridR(Me.ArticlesGrid, "Pvp5_Proporcion2", CapaUtil.zModTipos.TipoRes.Precio)
            Obj.AddGridR(Me.ArticlesGrid, "Pvp5_Proporcion3", CapaUtil.zModTipos.TipoRes.Precio)
            Obj.AddGridR(Me.ArticlesGrid, "Pvp5_Proporcion4", CapaUtil.zModTipos.TipoRes.Precio)
            Obj.AddGridR(Me.ArticlesGrid, "Pvp5_Proporcion5", CapaUtil.zModTipos.TipoRes.Precio)
            Obj.AddGridR(Me.ArticlesGrid, "Pvp5_Proporcion6", CapaUtil.zModTipos.TipoRes.Precio)
            Obj.AddGridR(Me.ArticlesGrid, "Pvp5_Proporcion7", CapaUtil.zModTipos.TipoRes.Precio)
            Obj.AddGridR(Me.ArticlesGrid, "Pvp5_Proporcion8", CapaUtil.zModTipos.TipoRes.Precio)
            Obj.AddGridR(Me.ArticlesGrid, "Pvp5_Proporcion9", CapaUtil.zModTipos.TipoRes.Precio)

            ' The ten combined price columns take the same type as the regular prices.
            Obj.AddGridR(Me.ArticlesGrid, "Precio_Base_Combinado1", CapaUtil.zModTipos.TipoRes.Precio)
            Obj.AddGridR(Me.ArticlesGrid, "Precio_Base_Combinado2", CapaUtil.zModTipos.TipoRes.Precio)
            Obj.AddGridR(Me.ArticlesGrid, "Precio_Base_Combinado3", CapaUtil.zModTipos.TipoRes.Precio)
            Obj.AddGridR(Me.ArticlesGrid, "Precio_Base_Combinado4", CapaUtil.zModTipos.TipoRes.Precio)
            Obj.AddGridR(Me.ArticlesGrid, "Precio_Base_Combinado5", CapaUtil.zModTipos.TipoRes.Precio)

            Obj.AddGridR(Me.ArticlesGrid, "Precio_Aux_Combinado1", CapaUtil.zModTipos.TipoRes.Precio)
            Obj.AddGridR(Me.ArticlesGrid, "Precio_Aux_Combinado2", CapaUtil.zModTipos.TipoRes.Precio)
            Obj.AddGridR(Me.ArticlesGrid, "Precio_Aux_Combinado3", CapaUtil.zModTipos.TipoRes.Precio)
            Obj.AddGridR(Me.ArticlesGrid, "Precio_Aux_Combinado4", CapaUtil.zModTipos.TipoRes.Precio)
            Obj.AddGridR(Me.ArticlesGrid, "Precio_Aux_Combinado5", CapaUtil.zModTipos.TipoRes.Precio)

        End If

        ' Sale columns are registered only when sale prices are enabled, matching CrearAppGrid.
        If FeatureFlags.FuncionesConRebajas() Then

            ' A sale column registered outside this check would be registered without getting a
            ' width or caption in CrearAppGrid.
            Obj.AddGridR(Me.ArticlesGrid, "Precio_Rebajas1", CapaUtil.zModTipos.TipoRes.Precio)
            Obj.AddGridR(Me.ArticlesGrid, "Precio_Rebajas2", CapaUtil.zModTipos.TipoRes.Precio)
            Obj.AddGridR(Me.ArticlesGrid, "Precio_Rebajas3", CapaUtil.zModTipos.TipoRes.Precio)
            ' Sale discounts are registered as Real2, while Dto1 to Dto5 are registered as Entero.
            Obj.AddGridR(Me.ArticlesGrid, "Dto_Rebajas1", CapaUtil.zModTipos.TipoRes.Precio)
            Obj.AddGridR(Me.ArticlesGrid, "Dto_Rebajas2", CapaUtil.zModTipos.TipoRes.Precio)
            Obj.AddGridR(Me.ArticlesGrid, "Dto_Rebajas3", CapaUtil.zModTipos.TipoRes.Precio)

        End If

        ' Perfil is registered with TipoRes.IDEmpresa. It is added after ArticlesGrid and before
        ' ProfileArticlesGrid.
        Obj.Add(Perfil, CapaUtil.zModTipos.TipoRes.Numerico9)

        ' The profile grid reuses Res1, the same grid restriction as ArticlesGrid.
        Obj.AddGrid(Me.ProfileArticlesGrid, CapaUtil.zModTipos.TipoRes.GridEditable, Res1)

        ' The profile grid's key columns match those of ArticlesGrid one for one.
        Obj.AddGridR(Me.ProfileArticlesGrid, "Codigo", CapaUtil.zModTipos.TipoRes.Ninguna)
        Obj.AddGridR(Me.ProfileArticlesGrid, "Perfil", CapaUtil.zModTipos.TipoRes.Ninguna)
        Obj.AddGridR(Me.ProfileArticlesGrid, "Tipo", CapaUtil.zModTipos.TipoRes.Ninguna)

        ' Linea is the last key column, again before Articulo as in ArticlesGrid.
        Obj.AddGridR(Me.ProfileArticlesGrid, "Linea", CapaUtil.zModTipos.TipoRes.Ninguna)
        ' Articulo here uses the link restriction whose IdentificadorAccion is "Articulo", not the
        ' search button used in ArticlesGrid.
        Obj.AddGridR(Me.ProfileArticlesGrid, "Articulo", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, ResEnlaceCol_0)
        ' From Descripcion on, every registration uses the same type as in ArticlesGrid. Only
        ' Articulo differs between the two grids.
        Obj.AddGridR(Me.ProfileArticlesGrid, "Descripcion", CapaUtil.zModTipos.TipoRes.Ninguna)
        ' Prices and discounts are again interleaved, Pvp1 then Dto1, matching the visible
        ' positions CrearAppGrid sets on this grid.
        Obj.AddGridR(Me.ProfileArticlesGrid, "Pvp1", CapaUtil.zModTipos.TipoRes.Precio)
        Obj.AddGridR(Me.ProfileArticlesGrid, "Dto1", CapaUtil.zModTipos.TipoRes.Entero)
        Obj.AddGridR(Me.ProfileArticlesGrid, "Pvp2", CapaUtil.zModTipos.TipoRes.Precio)
        Obj.AddGridR(Me.ProfileArticlesGrid, "Dto2", CapaUtil.zModTipos.TipoRes.Entero)
        Obj.AddGridR(Me.ProfileArticlesGrid, "Pvp3", CapaUtil.zModTipos.TipoRes.Precio)
        Obj.AddGridR(Me.ProfileArticlesGrid, "Dto3", CapaUtil.zModTipos.TipoRes.Entero)
        Obj.AddGridR(Me.ProfileArticlesGrid, "Pvp4", CapaUtil.zModTipos.TipoRes.Precio)
        Obj.AddGridR(Me.ProfileArticlesGrid, "Dto4", CapaUtil.zModTipos.TipoRes.Entero)
        Obj.AddGridR(Me.ProfileArticlesGrid, "Pvp5", CapaUtil.zModTipos.TipoRes.Precio)
        ' Dto5 is the last registration that does not depend on a flag.
        Obj.AddGridR(Me.ProfileArticlesGrid, "Dto5", CapaUtil.zModTipos.TipoRes.Entero)

        ' Keep this condition and list the same as the ArticlesGrid block above and the
        ' ProfileArticlesGrid blocks in CrearAppGrid.
        If FeatureFlags.ProportionalPricesEnabled() Or
                FeatureFlags.CombinedPricesEnabled() Then

            ' These are the same forty proportional registrations as for ArticlesGrid, in the same
            ' order.
            Obj.AddGridR(Me.ProfileArticlesGrid, "Pvp1_Proporcion2", CapaUtil.zModTipos.TipoRes.Precio)
            Obj.AddGridR(Me.ProfileArticlesGrid, "Pvp1_Proporcion3", CapaUtil.zModTipos.TipoRes.Precio)
            Obj.AddGridR(Me.ProfileArticlesGrid, "Pvp1_Proporcion4", CapaUtil.zModTipos.TipoRes.Precio)
            Obj.AddGridR(Me.ProfileArticlesGrid, "Pvp1_Proporcion5", CapaUtil.zModTipos.TipoRes.Precio)
            Obj.AddGridR(Me.ProfileArticlesGrid, "Pvp1_Proporcion6", CapaUtil.zModTipos.TipoRes.Precio)
            Obj.AddGridR(Me.ProfileArticlesGrid, "Pvp1_Proporcion7", CapaUtil.zModTipos.TipoRes.Precio)
            Obj.AddGridR(Me.ProfileArticlesGrid, "Pvp1_Proporcion8", CapaUtil.zModTipos.TipoRes.Precio)
            Obj.AddGridR(Me.ProfileArticlesGrid, "Pvp1_Proporcion9", CapaUtil.zModTipos.TipoRes.Precio)

            Obj.AddGridR(Me.ProfileArticlesGrid, "Pvp2_Proporcion2", CapaUtil.zModTipos.TipoRes.Precio)
            Obj.AddGridR(Me.ProfileArticlesGrid, "Pvp2_Proporcion3", CapaUtil.zModTipos.TipoRes.Precio)
            Obj.AddGridR(Me.ProfileArticlesGrid, "Pvp2_Proporcion4", CapaUtil.zModTipos.TipoRes.Precio)
            Obj.AddGridR(Me.ProfileArticlesGrid, "Pvp2_Proporcion5", CapaUtil.zModTipos.TipoRes.Precio)
            Obj.AddGridR(Me.ProfileArticlesGrid, "Pvp2_Proporcion6", CapaUtil.zModTipos.TipoRes.Precio)
            Obj.AddGridR(Me.ProfileArticlesGrid, "Pvp2_Proporcion7", CapaUtil.zModTipos.TipoRes.Precio)
            Obj.AddGridR(Me.ProfileArticlesGrid, "Pvp2_Proporcion8", CapaUtil.zModTipos.TipoRes.Precio)
            Obj.AddGridR(Me.ProfileArticlesGrid, "Pvp2_Proporcion9", CapaUtil.zModTipos.TipoRes.Precio)

            Obj.AddGridR(Me.ProfileArticlesGrid, "Pvp3_Proporcion2", CapaUtil.zModTipos.TipoRes.Precio)
            Obj.AddGridR(Me.ProfileArticlesGrid, "Pvp3_Proporcion3", CapaUtil.zModTipos.TipoRes.Precio)
            Obj.AddGridR(Me.ProfileArticlesGrid, "Pvp3_Proporcion4", CapaUtil.zModTipos.TipoRes.Precio)
            Obj.AddGridR(Me.ProfileArticlesGrid, "Pvp3_Proporcion5", CapaUtil.zModTipos.TipoRes.Precio)
            Obj.AddGridR(Me.ProfileArticlesGrid, "Pvp3_Proporcion6", CapaUtil.zModTipos.TipoRes.Precio)
            Obj.AddGridR(Me.ProfileArticlesGrid, "Pvp3_Proporcion7", CapaUtil.zModTipos.TipoRes.Precio)
            Obj.AddGridR(Me.ProfileArticlesGrid, "Pvp3_Proporcion8", CapaUtil.zModTipos.TipoRes.Precio)
            Obj.AddGridR(Me.ProfileArticlesGrid, "Pvp3_Proporcion9", CapaUtil.zModTipos.TipoRes.Precio)

            Obj.AddGridR(Me.ProfileArticlesGrid, "Pvp4_Proporcion2", CapaUtil.zModTipos.TipoRes.Precio)
            Obj.AddGridR(Me.ProfileArticlesGrid, "Pvp4_Proporcion3", CapaUtil.zModTipos.TipoRes.Precio)
            Obj.AddGridR(Me.ProfileArticlesGrid, "Pvp4_Proporcion4", CapaUtil.zModTipos.TipoRes.Precio)
            Obj.AddGridR(Me.ProfileArticlesGrid, "Pvp4_Proporcion5", CapaUtil.zModTipos.TipoRes.Precio)
            Obj.AddGridR(Me.ProfileArticlesGrid, "Pvp4_Proporcion6", CapaUtil.zModTipos.TipoRes.Precio)
            Obj.AddGridR(Me.ProfileArticlesGrid, "Pvp4_Proporcion7", CapaUtil.zModTipos.TipoRes.Precio)
            Obj.AddGridR(Me.ProfileArticlesGrid, "Pvp4_Proporcion8", CapaUtil.zModTipos.TipoRes.Precio)
            Obj.AddGridR(Me.ProfileArticlesGrid, "Pvp4_Proporcion9", CapaUtil.zModTipos.TipoRes.Precio)

            Obj.AddGridR(Me.ProfileArticlesGrid, "Pvp5_Proporcion2", CapaUtil.zModTipos.TipoRes.Precio)
            Obj.AddGridR(Me.ProfileArticlesGrid, "Pvp5_Proporcion3", CapaUtil.zModTipos.TipoRes.Precio)
            Obj.AddGridR(Me.ProfileArticlesGrid, "Pvp5_Proporcion4", CapaUtil.zModTipos.TipoRes.Precio)
            Obj.AddGridR(Me.ProfileArticlesGrid, "Pvp5_Proporcion5", CapaUtil.zModTipos.TipoRes.Precio)
            Obj.AddGridR(Me.ProfileArticlesGrid, "Pvp5_Proporcion6", CapaUtil.zModTipos.TipoRes.Precio)
            Obj.AddGridR(Me.ProfileArticlesGrid, "Pvp5_Proporcion7", CapaUtil.zModTipos.TipoRes.Precio)
            Obj.AddGridR(Me.ProfileArticlesGrid, "Pvp5_Proporcion8", CapaUtil.zModTipos.TipoRes.Precio)
            Obj.AddGridR(Me.ProfileArticlesGrid, "Pvp5_Proporcion9", CapaUtil.zModTipos.TipoRes.Precio)

            ' Combined prices, five base then five auxiliary, as in the first grid.
            Obj.AddGridR(Me.ProfileArticlesGrid, "Precio_Base_Combinado1", CapaUtil.zModTipos.TipoRes.Precio)
            Obj.AddGridR(Me.ProfileArticlesGrid, "Precio_Base_Combinado2", CapaUtil.zModTipos.TipoRes.Precio)
            Obj.AddGridR(Me.ProfileArticlesGrid, "Precio_Base_Combinado3", CapaUtil.zModTipos.TipoRes.Precio)
            Obj.AddGridR(Me.ProfileArticlesGrid, "Precio_Base_Combinado4", CapaUtil.zModTipos.TipoRes.Precio)
            Obj.AddGridR(Me.ProfileArticlesGrid, "Precio_Base_Combinado5", CapaUtil.zModTipos.TipoRes.Precio)

            Obj.AddGridR(Me.ProfileArticlesGrid, "Precio_Aux_Combinado1", CapaUtil.zModTipos.TipoRes.Precio)
            Obj.AddGridR(Me.ProfileArticlesGrid, "Precio_Aux_Combinado2", CapaUtil.zModTipos.TipoRes.Precio)
            Obj.AddGridR(Me.ProfileArticlesGrid, "Precio_Aux_Combinado3", CapaUtil.zModTipos.TipoRes.Precio)
            Obj.AddGridR(Me.ProfileArticlesGrid, "Precio_Aux_Combinado4", CapaUtil.zModTipos.TipoRes.Precio)
            Obj.AddGridR(Me.ProfileArticlesGrid, "Precio_Aux_Combinado5", CapaUtil.zModTipos.TipoRes.Precio)

        End If

        ' The sale columns are the last registrations for the profile grid, gated by
        ' FuncionesConRebajas as everywhere else in this file.
        If FeatureFlags.FuncionesConRebajas() Then

            Obj.AddGridR(Me.ProfileArticlesGrid, "Precio_Rebajas1", CapaUtil.zModTipos.TipoRes.Precio)
            Obj.AddGridR(Me.ProfileArticlesGrid, "Precio_Rebajas2", CapaUtil.zModTipos.TipoRes.Precio)
            Obj.AddGridR(Me.ProfileArticlesGrid, "Precio_Rebajas3", CapaUtil.zModTipos.TipoRes.Precio)
            ' As in ArticlesGrid, the sale discounts take the price type, not the Entero used for
            ' Dto1 to Dto5.
            Obj.AddGridR(Me.ProfileArticlesGrid, "Dto_Rebajas1", CapaUtil.zModTipos.TipoRes.Precio)
            Obj.AddGridR(Me.ProfileArticlesGrid, "Dto_Rebajas2", CapaUtil.zModTipos.TipoRes.Precio)
            Obj.AddGridR(Me.ProfileArticlesGrid, "Dto_Rebajas3", CapaUtil.zModTipos.TipoRes.Precio)

        End If

    End Sub

End Class
