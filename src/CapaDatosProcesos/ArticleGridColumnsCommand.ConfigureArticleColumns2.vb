' Builds the article grid's column set for a socket command's output. It adds 62 column
' definitions through ldk, and six more when AppConfiguration.IsPackageFeatureEnabled returns
' True. It then sets each column's header caption, visible position and width by its string key,
' and finally leaves only the twelve code, description, price and discount columns visible. Data
' moves one way: ldk creates each definition, out.Columns stores it, and every later step looks it
' up again by the string given as the fifth ldk argument. The adds must therefore run before any
' lookup, and the same feature check guards both, because the lookups rely on those keys being
' present.
Imports LantaZa.WebLink_ComandosEncriptados_InOut
Imports CapaUtil
Imports Traducs.Traducs

Partial Public Class ArticleGridColumnsCommand
    Inherits BdpSocketCommand(Of wsInputFormatList, wsOutputFormatList)

    ''' <summary>
    ''' Works only through side effects on out.Columns: it adds definitions, then edits their
    ''' headers and widths, then sets Visible on each one. AppConfiguration.IsPackageFeatureEnabled
    ''' is read four times, once for the adds and once in each later block. The six sales keys are
    ''' touched only when that check returns True.
    ''' </summary>
    Private Sub ConfigureArticleColumns2(out As wsOutputFormatList)
        ' cols is just a shorter name for out.Columns. The adds go through it, and the With block
        ' below reaches the same collection as .Columns, so every step sees each definition added
        ' here.
        Dim cols = out.Columns
        ' The first ldk argument is the same text the final loop compares against CampoDB, and the
        ' fifth is the key used by every later .Columns lookup. Changing either string here means
        ' changing it in those places too, or the caption, position and width steps will name a
        ' different key.
        cols.Add(ldk("Codigo", "Articulos", 13, 0, "ArtCode", "", "", False, True, True, "text", ""))
        cols.Add(ldk("Descripcion", "Articulos", 40, 0, "ArtDescription", "", "", False, True, True, "text", ""))
        ' The five price columns share one argument set (14, 5, True, True, True, "price") and
        ' differ only in names and keys. They are numbered 1 to 5 to pair with Dct1 to Dct5 in the
        ' visible order set below.
        cols.Add(ldk("PVP1", "Articulos", 14, 5, "Price1", "", "", True, True, True, "price", ""))
        cols.Add(ldk("PVP2", "Articulos", 14, 5, "Price2", "", "", True, True, True, "price", ""))
        cols.Add(ldk("PVP3", "Articulos", 14, 5, "Price3", "", "", True, True, True, "price", ""))
        cols.Add(ldk("PVP4", "Articulos", 14, 5, "Price4", "", "", True, True, True, "price", ""))
        cols.Add(ldk("PVP5", "Articulos", 14, 5, "Price5", "", "", True, True, True, "price", ""))
        ' Discount columns use their own sizes (5, 2) and the "discount" kind. They are added
        ' after all five prices, but the visible-position step below places each one right after
        ' its matching price.
        cols.Add(ldk("Dto1", "Articulos", 5, 2, "Dct1", "", "", True, True, True, "discount", ""))
        cols.Add(ldk("Dto2", "Articulos", 5, 2, "Dct2", "", "", True, True, True, "discount", ""))
        cols.Add(ldk("Dto3", "Articulos", 5, 2, "Dct3", "", "", True, True, True, "discount", ""))
        cols.Add(ldk("Dto4", "Articulos", 5, 2, "Dct4", "", "", True, True, True, "discount", ""))
        cols.Add(ldk("Dto5", "Articulos", 5, 2, "Dct5", "", "", True, True, True, "discount", ""))

        ' From here through the proportion columns, the tenth ldk argument is False, unlike the
        ' base columns and the sales columns. Whatever that flag controls, the final loop still
        ' writes Visible on every column afterwards.
        cols.Add(ldk("Precio_Base_Combinado_1", "Articulos", 14, 5, "CombBasePrice1", "", "", True, True, False, "price", ""))
        cols.Add(ldk("Precio_Base_Combinado_2", "Articulos", 14, 5, "CombBasePrice2", "", "", True, True, False, "price", ""))
        cols.Add(ldk("Precio_Base_Combinado_3", "Articulos", 14, 5, "CombBasePrice3", "", "", True, True, False, "price", ""))
        cols.Add(ldk("Precio_Base_Combinado_4", "Articulos", 14, 5, "CombBasePrice4", "", "", True, True, False, "price", ""))
        cols.Add(ldk("Precio_Base_Combinado_5", "Articulos", 14, 5, "CombBasePrice5", "", "", True, True, False, "price", ""))

        ' Auxiliary combined prices follow the same pattern as the base combined ones, with keys
        ' CombAuxPrice1 to CombAuxPrice5. Their captions come from a separate text number below.
        cols.Add(ldk("Precio_Aux_Combinado_1", "Articulos", 14, 5, "CombAuxPrice1", "", "", True, True, False, "price", ""))
        cols.Add(ldk("Precio_Aux_Combinado_2", "Articulos", 14, 5, "CombAuxPrice2", "", "", True, True, False, "price", ""))
        cols.Add(ldk("Precio_Aux_Combinado_3", "Articulos", 14, 5, "CombAuxPrice3", "", "", True, True, False, "price", ""))
        cols.Add(ldk("Precio_Aux_Combinado_4", "Articulos", 14, 5, "CombAuxPrice4", "", "", True, True, False, "price", ""))
        cols.Add(ldk("Precio_Aux_Combinado_5", "Articulos", 14, 5, "CombAuxPrice5", "", "", True, True, False, "price", ""))

        ' The proportion columns form a grid of eight groups (2 to 9) by five prices (1 to 5), 40
        ' columns in all. The key puts the group first, so Proportion4Price3 is price 3 of group
        ' 4. No group 1 exists among these keys.
        cols.Add(ldk("PVP1_Proporcion_2", "Articulos", 14, 5, "Proportion2Price1", "", "", True, True, False, "price", ""))
        cols.Add(ldk("PVP2_Proporcion_2", "Articulos", 14, 5, "Proportion2Price2", "", "", True, True, False, "price", ""))
        cols.Add(ldk("PVP3_Proporcion_2", "Articulos", 14, 5, "Proportion2Price3", "", "", True, True, False, "price", ""))
        cols.Add(ldk("PVP4_Proporcion_2", "Articulos", 14, 5, "Proportion2Price4", "", "", True, True, False, "price", ""))
        cols.Add(ldk("PVP5_Proporcion_2", "Articulos", 14, 5, "Proportion2Price5", "", "", True, True, False, "price", ""))

        cols.Add(ldk("PVP1_Proporcion_3", "Articulos", 14, 5, "Proportion3Price1", "", "", True, True, False, "price", ""))
        cols.Add(ldk("PVP2_Proporcion_3", "Articulos", 14, 5, "Proportion3Price2", "", "", True, True, False, "price", ""))
        cols.Add(ldk("PVP3_Proporcion_3", "Articulos", 14, 5, "Proportion3Price3", "", "", True, True, False, "price", ""))
        cols.Add(ldk("PVP4_Proporcion_3", "Articulos", 14, 5, "Proportion3Price4", "", "", True, True, False, "price", ""))
        cols.Add(ldk("PVP5_Proporcion_3", "Articulos", 14, 5, "Proportion3Price5", "", "", True, True, False, "price", ""))

        cols.Add(ldk("PVP1_Proporcion_4", "Articulos", 14, 5, "Proportion4Price1", "", "", True, True, False, "price", ""))
        cols.Add(ldk("PVP2_Proporcion_4", "Articulos", 14, 5, "Proportion4Price2", "", "", True, True, False, "price", ""))
        cols.Add(ldk("PVP3_Proporcion_4", "Articulos", 14, 5, "Proportion4Price3", "", "", True, True, False, "price", ""))
        cols.Add(ldk("PVP4_Proporcion_4", "Articulos", 14, 5, "Proportion4Price4", "", "", True, True, False, "price", ""))
        cols.Add(ldk("PVP5_Proporcion_4", "Articulos", 14, 5, "Proportion4Price5", "", "", True, True, False, "price", ""))

        cols.Add(ldk("PVP1_Proporcion_5", "Articulos", 14, 5, "Proportion5Price1", "", "", True, True, False, "price", ""))
        cols.Add(ldk("PVP2_Proporcion_5", "Articulos", 14, 5, "Proportion5Price2", "", "", True, True, False, "price", ""))
        cols.Add(ldk("PVP3_Proporcion_5", "Articulos", 14, 5, "Proportion5Price3", "", "", True, True, False, "price", ""))
        cols.Add(ldk("PVP4_Proporcion_5", "Articulos", 14, 5, "Proportion5Price4", "", "", True, True, False, "price", ""))
        cols.Add(ldk("PVP5_Proporcion_5", "Articulos", 14, 5, "Proportion5Price5", "", "", True, True, False, "price", ""))

        cols.Add(ldk("PVP1_Proporcion_6", "Articulos", 14, 5, "Proportion6Price1", "", "", True, True, False, "price", ""))
        cols.Add(ldk("PVP2_Proporcion_6", "Articulos", 14, 5, "Proportion6Price2", "", "", True, True, False, "price", ""))
        cols.Add(ldk("PVP3_Proporcion_6", "Articulos", 14, 5, "Proportion6Price3", "", "", True, True, False, "price", ""))
        cols.Add(ldk("PVP4_Proporcion_6", "Articulos", 14, 5, "Proportion6Price4", "", "", True, True, False, "price", ""))
        cols.Add(ldk("PVP5_Proporcion_6", "Articulos", 14, 5, "Proportion6Price5", "", "", True, True, False, "price", ""))

        cols.Add(ldk("PVP1_Proporcion_7", "Articulos", 14, 5, "Proportion7Price1", "", "", True, True, False, "price", ""))
        cols.Add(ldk("PVP2_Proporcion_7", "Articulos", 14, 5, "Proportion7Price2", "", "", True, True, False, "price", ""))
        cols.Add(ldk("PVP3_Proporcion_7", "Articulos", 14, 5, "Proportion7Price3", "", "", True, True, False, "price", ""))
        cols.Add(ldk("PVP4_Proporcion_7", "Articulos", 14, 5, "Proportion7Price4", "", "", True, True, False, "price", ""))
        cols.Add(ldk("PVP5_Proporcion_7", "Articulos", 14, 5, "Proportion7Price5", "", "", True, True, False, "price", ""))

        cols.Add(ldk("PVP1_Proporcion_8", "Articulos", 14, 5, "Proportion8Price1", "", "", True, True, False, "price", ""))
        cols.Add(ldk("PVP2_Proporcion_8", "Articulos", 14, 5, "Proportion8Price2", "", "", True, True, False, "price", ""))
        cols.Add(ldk("PVP3_Proporcion_8", "Articulos", 14, 5, "Proportion8Price3", "", "", True, True, False, "price", ""))
        cols.Add(ldk("PVP4_Proporcion_8", "Articulos", 14, 5, "Proportion8Price4", "", "", True, True, False, "price", ""))
        cols.Add(ldk("PVP5_Proporcion_8", "Articulos", 14, 5, "Proportion8Price5", "", "", True, True, False, "price", ""))

        cols.Add(ldk("PVP1_Proporcion_9", "Articulos", 14, 5, "Proportion9Price1", "", "", True, True, False, "price", ""))
        cols.Add(ldk("PVP2_Proporcion_9", "Articulos", 14, 5, "Proportion9Price2", "", "", True, True, False, "price", ""))
        cols.Add(ldk("PVP3_Proporcion_9", "Articulos", 14, 5, "Proportion9Price3", "", "", True, True, False, "price", ""))
        cols.Add(ldk("PVP4_Proporcion_9", "Articulos", 14, 5, "Proportion9Price4", "", "", True, True, False, "price", ""))
        cols.Add(ldk("PVP5_Proporcion_9", "Articulos", 14, 5, "Proportion9Price5", "", "", True, True, False, "price", ""))

        ' The six sales columns exist only when the feature check returns True. Without them the
        ' collection holds 62 columns, and with them 68. Every later step that names a TyC_ key
        ' sits under the same check.
        If AppConfiguration.IsPackageFeatureEnabled() Then
            ' Sales prices reuse the price argument set and pass True as the tenth argument, like
            ' the base prices rather than the combined or proportion ones.
            cols.Add(ldk("Precio_Rebajas1", "Articulos", 14, 5, "TyC_SalesPrice1", "", "", True, True, True, "price", ""))
            cols.Add(ldk("Precio_Rebajas2", "Articulos", 14, 5, "TyC_SalesPrice2", "", "", True, True, True, "price", ""))
            cols.Add(ldk("Precio_Rebajas3", "Articulos", 14, 5, "TyC_SalesPrice3", "", "", True, True, True, "price", ""))
            ' Sales discounts use the same argument set as Dct1 to Dct5, with three of them to
            ' pair with the three sales prices.
            cols.Add(ldk("Dto_Rebajas1", "Articulos", 5, 2, "TyC_DtoSalesPrice1", "", "", True, True, True, "discount", ""))
            cols.Add(ldk("Dto_Rebajas2", "Articulos", 5, 2, "TyC_DtoSalesPrice2", "", "", True, True, True, "discount", ""))
            cols.Add(ldk("Dto_Rebajas3", "Articulos", 5, 2, "TyC_DtoSalesPrice3", "", "", True, True, True, "discount", ""))
        End If

        ' Every .Columns(key) lookup in this block needs its key to have been added above.
        ' Captions, positions and widths are separate passes, so their order relative to each
        ' other has no effect, but all of them must come after the adds.
        With out
            ' Captions come from Traduc by number, so their text follows whatever Traduc returns.
            ' The only fixed strings are the discount captions DTO.1 to DTO.5.
            .Columns("ArtCode").Header.Caption = Traduc(1)
            .Columns("ArtDescription").Header.Caption = Traduc(51)
            ' The five price captions share one translated text and append a space and the price
            ' number, so Price3's caption ends with " 3".
            .Columns("Price1").Header.Caption = Traduc(2837) & " 1"
            .Columns("Price2").Header.Caption = Traduc(2837) & " 2"
            .Columns("Price3").Header.Caption = Traduc(2837) & " 3"
            .Columns("Price4").Header.Caption = Traduc(2837) & " 4"
            .Columns("Price5").Header.Caption = Traduc(2837) & " 5"
            ' The discount captions are literal text and are not passed through Traduc.
            .Columns("Dct1").Header.Caption = "DTO.1"
            .Columns("Dct2").Header.Caption = "DTO.2"
            .Columns("Dct3").Header.Caption = "DTO.3"
            .Columns("Dct4").Header.Caption = "DTO.4"
            .Columns("Dct5").Header.Caption = "DTO.5"

            ' Here the number goes through String.Format rather than concatenation, so the
            ' Traduc(22441) text decides where the number appears. A {0} placeholder is needed for
            ' the index to show at all, and any {1} or higher would make String.Format throw a
            ' FormatException, because only one argument is passed.
            .Columns("CombBasePrice1").Header.Caption = String.Format(Traduc(22441), 1)
            .Columns("CombBasePrice2").Header.Caption = String.Format(Traduc(22441), 2)
            .Columns("CombBasePrice3").Header.Caption = String.Format(Traduc(22441), 3)
            .Columns("CombBasePrice4").Header.Caption = String.Format(Traduc(22441), 4)
            .Columns("CombBasePrice5").Header.Caption = String.Format(Traduc(22441), 5)

            ' Same one-argument pattern as the base combined captions, with a different text
            ' number.
            .Columns("CombAuxPrice1").Header.Caption = String.Format(Traduc(22442), 1)
            .Columns("CombAuxPrice2").Header.Caption = String.Format(Traduc(22442), 2)
            .Columns("CombAuxPrice3").Header.Caption = String.Format(Traduc(22442), 3)
            .Columns("CombAuxPrice4").Header.Caption = String.Format(Traduc(22442), 4)
            .Columns("CombAuxPrice5").Header.Caption = String.Format(Traduc(22442), 5)

            ' The proportion captions pass two arguments: {0} is the price number and {1} is the
            ' group number, the reverse of their order in the key. For Proportion2Price5 the call
            ' is String.Format(text, 5, 2), so {0} becomes 5 and {1} becomes 2.
            .Columns("Proportion2Price1").Header.Caption = String.Format(Traduc(22452), 1, 2)
            .Columns("Proportion2Price2").Header.Caption = String.Format(Traduc(22452), 2, 2)
            .Columns("Proportion2Price3").Header.Caption = String.Format(Traduc(22452), 3, 2)
            .Columns("Proportion2Price4").Header.Caption = String.Format(Traduc(22452), 4, 2)
            .Columns("Proportion2Price5").Header.Caption = String.Format(Traduc(22452), 5, 2)

            ' Each group of five repeats the same text, with the second argument fixed to the
            ' group number in its keys, here 3.
            .Columns("Proportion3Price1").Header.Caption = String.Format(Traduc(22452), 1, 3)
            .Columns("Proportion3Price2").Header.Caption = String.Format(Traduc(22452), 2, 3)
            .Columns("Proportion3Price3").Header.Caption = String.Format(Traduc(22452), 3, 3)
            .Columns("Proportion3Price4").Header.Caption = String.Format(Traduc(22452), 4, 3)
            .Columns("Proportion3Price5").Header.Caption = String.Format(Traduc(22452), 5, 3)

            .Columns("Proportion4Price1").Header.Caption = String.Format(Traduc(22452), 1, 4)
            .Columns("Proportion4Price2").Header.Caption = String.Format(Traduc(22452), 2, 4)
            .Columns("Proportion4Price3").Header.Caption = String.Format(Traduc(22452), 3, 4)
            .Columns("Proportion4Price4").Header.Caption = String.Format(Traduc(22452), 4, 4)
            .Columns("Proportion4Price5").Header.Caption = String.Format(Traduc(22452), 5, 4)

            .Columns("Proportion5Price1").Header.Caption = String.Format(Traduc(22452), 1, 5)
            .Columns("Proportion5Price2").Header.Caption = String.Format(Traduc(22452), 2, 5)
            .Columns("Proportion5Price3").Header.Caption = String.Format(Traduc(22452), 3, 5)
            .Columns("Proportion5Price4").Header.Caption = String.Format(Traduc(22452), 4, 5)
            .Columns("Proportion5Price5").Header.Caption = String.Format(Traduc(22452), 5, 5)

            .Columns("Proportion6Price1").Header.Caption = String.Format(Traduc(22452), 1, 6)
            .Columns("Proportion6Price2").Header.Caption = String.Format(Traduc(22452), 2, 6)
            .Columns("Proportion6Price3").Header.Caption = String.Format(Traduc(22452), 3, 6)
            .Columns("Proportion6Price4").Header.Caption = String.Format(Traduc(22452), 4, 6)
            .Columns("Proportion6Price5").Header.Caption = String.Format(Traduc(22452), 5, 6)

            .Columns("Proportion7Price1").Header.Caption = String.Format(Traduc(22452), 1, 7)
            .Columns("Proportion7Price2").Header.Caption = String.Format(Traduc(22452), 2, 7)
            .Columns("Proportion7Price3").Header.Caption = String.Format(Traduc(22452), 3, 7)
            .Columns("Proportion7Price4").Header.Caption = String.Format(Traduc(22452), 4, 7)
            .Columns("Proportion7Price5").Header.Caption = String.Format(Traduc(22452), 5, 7)

            .Columns("Proportion8Price1").Header.Caption = String.Format(Traduc(22452), 1, 8)
            .Columns("Proportion8Price2").Header.Caption = String.Format(Traduc(22452), 2, 8)
            .Columns("Proportion8Price3").Header.Caption = String.Format(Traduc(22452), 3, 8)
            .Columns("Proportion8Price4").Header.Caption = String.Format(Traduc(22452), 4, 8)
            .Columns("Proportion8Price5").Header.Caption = String.Format(Traduc(22452), 5, 8)

            ' Last proportion group; the second argument is 9 in each of its five captions,
            ' matching the 9 in its keys.
            .Columns("Proportion9Price1").Header.Caption = String.Format(Traduc(22452), 1, 9)
            .Columns("Proportion9Price2").Header.Caption = String.Format(Traduc(22452), 2, 9)
            .Columns("Proportion9Price3").Header.Caption = String.Format(Traduc(22452), 3, 9)
            .Columns("Proportion9Price4").Header.Caption = String.Format(Traduc(22452), 4, 9)
            .Columns("Proportion9Price5").Header.Caption = String.Format(Traduc(22452), 5, 9)

            ' Repeats the earlier feature check, so captions are set only for sales columns that
            ' were actually added.
            If AppConfiguration.IsPackageFeatureEnabled() Then
                ' Sales prices and sales discounts use two different text numbers, each formatted
                ' with a single index from 1 to 3.
                .Columns("TyC_SalesPrice1").Header.Caption = String.Format(Traduc(22455), 1)
                .Columns("TyC_SalesPrice2").Header.Caption = String.Format(Traduc(22455), 2)
                .Columns("TyC_SalesPrice3").Header.Caption = String.Format(Traduc(22455), 3)
                .Columns("TyC_DtoSalesPrice1").Header.Caption = String.Format(Traduc(22456), 1)
                .Columns("TyC_DtoSalesPrice2").Header.Caption = String.Format(Traduc(22456), 2)
                .Columns("TyC_DtoSalesPrice3").Header.Caption = String.Format(Traduc(22456), 3)
            End If

            ' iCol starts one below zero because each line increments it before assigning. The
            ' first column therefore gets position 0, and each following line takes the next
            ' integer with no gaps.
            Dim iCol = -1

            ' Code and description take positions 0 and 1, ahead of every other column.
            iCol += 1 : .Columns("ArtCode").Header.VisiblePosition = iCol
            iCol += 1 : .Columns("ArtDescription").Header.VisiblePosition = iCol

            ' Prices and discounts alternate here: Price1 gets 2, Dct1 gets 3, Price2 gets 4 and
            ' Dct2 gets 5, up to Price5 at 10 and Dct5 at 11. This differs from the order in which
            ' they were added.
            iCol += 1 : .Columns("Price1").Header.VisiblePosition = iCol
            iCol += 1 : .Columns("Dct1").Header.VisiblePosition = iCol

            iCol += 1 : .Columns("Price2").Header.VisiblePosition = iCol
            iCol += 1 : .Columns("Dct2").Header.VisiblePosition = iCol

            iCol += 1 : .Columns("Price3").Header.VisiblePosition = iCol
            iCol += 1 : .Columns("Dct3").Header.VisiblePosition = iCol

            iCol += 1 : .Columns("Price4").Header.VisiblePosition = iCol
            iCol += 1 : .Columns("Dct4").Header.VisiblePosition = iCol

            iCol += 1 : .Columns("Price5").Header.VisiblePosition = iCol
            iCol += 1 : .Columns("Dct5").Header.VisiblePosition = iCol

            ' Combined base prices take positions 12 to 16, and the auxiliary ones that follow
            ' take 17 to 21.
            iCol += 1 : .Columns("CombBasePrice1").Header.VisiblePosition = iCol
            iCol += 1 : .Columns("CombBasePrice2").Header.VisiblePosition = iCol
            iCol += 1 : .Columns("CombBasePrice3").Header.VisiblePosition = iCol
            iCol += 1 : .Columns("CombBasePrice4").Header.VisiblePosition = iCol
            iCol += 1 : .Columns("CombBasePrice5").Header.VisiblePosition = iCol

            iCol += 1 : .Columns("CombAuxPrice1").Header.VisiblePosition = iCol
            iCol += 1 : .Columns("CombAuxPrice2").Header.VisiblePosition = iCol
            iCol += 1 : .Columns("CombAuxPrice3").Header.VisiblePosition = iCol
            iCol += 1 : .Columns("CombAuxPrice4").Header.VisiblePosition = iCol
            iCol += 1 : .Columns("CombAuxPrice5").Header.VisiblePosition = iCol

            ' Each proportion group takes a block of five positions in price order: group 2 gets
            ' 22 to 26 and group 3 gets 27 to 31. In general group g starts at 22 + 5 × (g − 2),
            ' so group 9 starts at 57.
            iCol += 1 : .Columns("Proportion2Price1").Header.VisiblePosition = iCol
            iCol += 1 : .Columns("Proportion2Price2").Header.VisiblePosition = iCol
            iCol += 1 : .Columns("Proportion2Price3").Header.VisiblePosition = iCol
            iCol += 1 : .Columns("Proportion2Price4").Header.VisiblePosition = iCol
            iCol += 1 : .Columns("Proportion2Price5").Header.VisiblePosition = iCol

            iCol += 1 : .Columns("Proportion3Price1").Header.VisiblePosition = iCol
            iCol += 1 : .Columns("Proportion3Price2").Header.VisiblePosition = iCol
            iCol += 1 : .Columns("Proportion3Price3").Header.VisiblePosition = iCol
            iCol += 1 : .Columns("Proportion3Price4").Header.VisiblePosition = iCol
            iCol += 1 : .Columns("Proportion3Price5").Header.VisiblePosition = iCol

            iCol += 1 : .Columns("Proportion4Price1").Header.VisiblePosition = iCol
            iCol += 1 : .Columns("Proportion4Price2").Header.VisiblePosition = iCol
            iCol += 1 : .Columns("Proportion4Price3").Header.VisiblePosition = iCol
            iCol += 1 : .Columns("Proportion4Price4").Header.VisiblePosition = iCol
            iCol += 1 : .Columns("Proportion4Price5").Header.VisiblePosition = iCol

            iCol += 1 : .Columns("Proportion5Price1").Header.VisiblePosition = iCol
            iCol += 1 : .Columns("Proportion5Price2").Header.VisiblePosition = iCol
            iCol += 1 : .Columns("Proportion5Price3").Header.VisiblePosition = iCol
            iCol += 1 : .Columns("Proportion5Price4").Header.VisiblePosition = iCol
            iCol += 1 : .Columns("Proportion5Price5").Header.VisiblePosition = iCol

            iCol += 1 : .Columns("Proportion6Price1").Header.VisiblePosition = iCol
            iCol += 1 : .Columns("Proportion6Price2").Header.VisiblePosition = iCol
            iCol += 1 : .Columns("Proportion6Price3").Header.VisiblePosition = iCol
            iCol += 1 : .Columns("Proportion6Price4").Header.VisiblePosition = iCol
            iCol += 1 : .Columns("Proportion6Price5").Header.VisiblePosition = iCol

            iCol += 1 : .Columns("Proportion7Price1").Header.VisiblePosition = iCol
            iCol += 1 : .Columns("Proportion7Price2").Header.VisiblePosition = iCol
            iCol += 1 : .Columns("Proportion7Price3").Header.VisiblePosition = iCol
            iCol += 1 : .Columns("Proportion7Price4").Header.VisiblePosition = iCol
            iCol += 1 : .Columns("Proportion7Price5").Header.VisiblePosition = iCol

            iCol += 1 : .Columns("Proportion8Price1").Header.VisiblePosition = iCol
            iCol += 1 : .Columns("Proportion8Price2").Header.VisiblePosition = iCol
            iCol += 1 : .Columns("Proportion8Price3").Header.VisiblePosition = iCol
            iCol += 1 : .Columns("Proportion8Price4").Header.VisiblePosition = iCol
            iCol += 1 : .Columns("Proportion8Price5").Header.VisiblePosition = iCol

            ' Group 9 ends at position 61, which is the last position when the feature check is
            ' False.
            iCol += 1 : .Columns("Proportion9Price1").Header.VisiblePosition = iCol
            iCol += 1 : .Columns("Proportion9Price2").Header.VisiblePosition = iCol
            iCol += 1 : .Columns("Proportion9Price3").Header.VisiblePosition = iCol
            iCol += 1 : .Columns("Proportion9Price4").Header.VisiblePosition = iCol
            iCol += 1 : .Columns("Proportion9Price5").Header.VisiblePosition = iCol

            ' With the feature on, the sales columns continue the count: sales prices take 62 to
            ' 64.
            If AppConfiguration.IsPackageFeatureEnabled() Then
                iCol += 1 : .Columns("TyC_SalesPrice1").Header.VisiblePosition = iCol
                iCol += 1 : .Columns("TyC_SalesPrice2").Header.VisiblePosition = iCol
                iCol += 1 : .Columns("TyC_SalesPrice3").Header.VisiblePosition = iCol
                ' Sales discounts follow all three sales prices at 65 to 67, instead of
                ' alternating as Price and Dct do.
                iCol += 1 : .Columns("TyC_DtoSalesPrice1").Header.VisiblePosition = iCol
                iCol += 1 : .Columns("TyC_DtoSalesPrice2").Header.VisiblePosition = iCol
                iCol += 1 : .Columns("TyC_DtoSalesPrice3").Header.VisiblePosition = iCol
            End If

            ' Widths are fixed numbers: description is widest at 250, proportion columns get 110,
            ' and every other column gets 100.
            .Columns("ArtCode").Width = 100
            .Columns("ArtDescription").Width = 250

            .Columns("Dct1").Width = 100
            .Columns("Dct2").Width = 100
            .Columns("Dct3").Width = 100
            .Columns("Dct4").Width = 100
            .Columns("Dct5").Width = 100

            ' Prices and discounts share the same width of 100 even though their ldk sizes differ
            ' (14 against 5).
            .Columns("Price1").Width = 100
            .Columns("Price2").Width = 100
            .Columns("Price3").Width = 100
            .Columns("Price4").Width = 100
            .Columns("Price5").Width = 100

            ' Combined base and auxiliary prices also use 100, narrower than the proportion
            ' columns that follow.
            .Columns("CombBasePrice1").Width = 100
            .Columns("CombBasePrice2").Width = 100
            .Columns("CombBasePrice3").Width = 100
            .Columns("CombBasePrice4").Width = 100
            .Columns("CombBasePrice5").Width = 100

            .Columns("CombAuxPrice1").Width = 100
            .Columns("CombAuxPrice2").Width = 100
            .Columns("CombAuxPrice3").Width = 100
            .Columns("CombAuxPrice4").Width = 100
            .Columns("CombAuxPrice5").Width = 100

            ' Proportion widths are written by price number first and then by group, a different
            ' order from the adds and positions. Since each line sets one column by key, the order
            ' has no effect, and all 40 proportion keys are covered across the five groups of
            ' lines.
            .Columns("Proportion2Price1").Width = 110
            .Columns("Proportion3Price1").Width = 110
            .Columns("Proportion4Price1").Width = 110
            .Columns("Proportion5Price1").Width = 110
            .Columns("Proportion6Price1").Width = 110
            .Columns("Proportion7Price1").Width = 110
            .Columns("Proportion8Price1").Width = 110
            .Columns("Proportion9Price1").Width = 110

            .Columns("Proportion2Price2").Width = 110
            .Columns("Proportion3Price2").Width = 110
            .Columns("Proportion4Price2").Width = 110
            .Columns("Proportion5Price2").Width = 110
            .Columns("Proportion6Price2").Width = 110
            .Columns("Proportion7Price2").Width = 110
            .Columns("Proportion8Price2").Width = 110
            .Columns("Proportion9Price2").Width = 110

            .Columns("Proportion2Price3").Width = 110
            .Columns("Proportion3Price3").Width = 110
            .Columns("Proportion4Price3").Width = 110
            .Columns("Proportion5Price3").Width = 110
            .Columns("Proportion6Price3").Width = 110
            .Columns("Proportion7Price3").Width = 110
            .Columns("Proportion8Price3").Width = 110
            .Columns("Proportion9Price3").Width = 110

            .Columns("Proportion2Price4").Width = 110
            .Columns("Proportion3Price4").Width = 110
            .Columns("Proportion4Price4").Width = 110
            .Columns("Proportion5Price4").Width = 110
            .Columns("Proportion6Price4").Width = 110
            .Columns("Proportion7Price4").Width = 110
            .Columns("Proportion8Price4").Width = 110
            .Columns("Proportion9Price4").Width = 110

            .Columns("Proportion2Price5").Width = 110
            .Columns("Proportion3Price5").Width = 110
            .Columns("Proportion4Price5").Width = 110
            .Columns("Proportion5Price5").Width = 110
            .Columns("Proportion6Price5").Width = 110
            .Columns("Proportion7Price5").Width = 110
            .Columns("Proportion8Price5").Width = 110
            .Columns("Proportion9Price5").Width = 110

            ' Same feature check again, for the six sales column widths.
            If AppConfiguration.IsPackageFeatureEnabled() Then
                .Columns("TyC_SalesPrice1").Width = 100
                .Columns("TyC_SalesPrice2").Width = 100
                .Columns("TyC_SalesPrice3").Width = 100
                .Columns("TyC_DtoSalesPrice1").Width = 100
                .Columns("TyC_DtoSalesPrice2").Width = 100
                .Columns("TyC_DtoSalesPrice3").Width = 100
            End If
        End With

        '
        ' Desactiva visibilidad de TODAS las columnas excepto las del mantenimiento (en principio, rellenas por descarga de fichero).
        ' Esto es para el caso en el que se intente hacer una carga manual de ficheros, bien sea en la forma de drop en el visor,
        ' o boton de importación; si se marcan como invisibles las que no correspondan, ya no figuran en el mapeo de la importación.
        '
        For Each d In out.Columns.Values
            ' The match is on CampoDB, not on the grid key, so the strings here are first ldk
            ' arguments such as Codigo and PVP1, not ArtCode or Price1.
            Select Case d.CampoDB
                Case "Codigo", "Descripcion", "PVP1", "PVP2", "PVP3", "PVP4", "PVP5",
                    "Dto1", "Dto2", "Dto3", "Dto4", "Dto5"

                    ' These twelve columns end up visible. This assignment runs after every
                    ' caption, position and width step, so it has the final word on Visible for
                    ' each of them.
                    d.Visible = True
                Case Else
                    ' Every other column is hidden: the 50 combined and proportion columns, plus
                    ' the six sales columns when present. They are hidden even though they
                    ' received a caption, position and width above.
                    d.Visible = False
            End Select
        Next

    End Sub

End Class
