Imports CapaUtil
Imports LantaZa
Imports Traducs.Traducs

Partial Public Class ArticleGridColumnsCommand
    Inherits BdpSocketCommand(Of WebLink_ComandosEncriptados_InOut.wsInputFormatList, WebLink_ComandosEncriptados_InOut.wsOutputFormatList)

    ''' <summary>
    ''' Fills Output.Columns with the article grid's columns, then sets each column's caption,
    ''' visible position, width, length limit and hidden state by key. It works in two stages
    ''' because every setting in the second stage looks up a column by the key added in the first.
    ''' </summary>
    Private Sub ConfigureArticleColumns(ByVal Output As WebLink_ComandosEncriptados_InOut.wsOutputFormatList)
        ' Every column is looked up further down by the fifth argument given to ldk, such as
        ' "Price1" or "TAVCode", as a plain string. Renaming a key means changing every
        ' .Columns("...") lookup for caption, position, width, length and hiding. Apart from
        ' ArtCode, every key used below is added in this block, so the Add calls must come before
        ' the per-key settings.
        With Output.Columns

            ' ArtDescription is the first column this method adds, but it takes position 1 because
            ' ArtCode, already in the collection, is numbered first. Its third argument 40
            ' reappears as MaxLength 40 in the limits pass, its width is 250, and its caption
            ' Traduc(51) is shared with ten description companions. Every ldk call in this method
            ' passes an empty string as its last argument.
            .Add(ldk("Descripcion", "Articulos", 40, 0, "ArtDescription", "", "", True, True, True, "text", ""))

            ' Every price-type column in this method passes 14 and 5 as the third and fourth
            ' arguments. This includes the combined, proportion and sale prices.
            .Add(ldk("PVP1", "Articulos", 14, 5, "Price1", "", "", True, True, True, "price", ""))
            ' Price2 to Price5 differ from Price1 only in the digit of the first argument and of
            ' the key. Each caption is Traduc(2837) followed by a space and that digit, so Price3
            ' shows that text plus " 3". Each width is 60, narrower than the 70 given to the
            ' combined, proportion and sale prices.
            .Add(ldk("PVP2", "Articulos", 14, 5, "Price2", "", "", True, True, True, "price", ""))
            .Add(ldk("PVP3", "Articulos", 14, 5, "Price3", "", "", True, True, True, "price", ""))
            .Add(ldk("PVP4", "Articulos", 14, 5, "Price4", "", "", True, True, True, "price", ""))
            .Add(ldk("PVP5", "Articulos", 14, 5, "Price5", "", "", True, True, True, "price", ""))

            ' Discount columns pass 5 and 2, and the sale-price discounts follow the same pair.
            .Add(ldk("Dto1", "Articulos", 5, 2, "Dct1", "", "", True, True, True, "discount", ""))
            ' Dct2 to Dct5 follow the same pattern. In the position pass each discount is placed
            ' right after the price with the same number, so Dct2 lands at 7, between Price2 at 6
            ' and Price3 at 8. Each gets width 52 and a fixed caption, and the limits pass sets no
            ' MaxLength on them.
            .Add(ldk("Dto2", "Articulos", 5, 2, "Dct2", "", "", True, True, True, "discount", ""))
            .Add(ldk("Dto3", "Articulos", 5, 2, "Dct3", "", "", True, True, True, "discount", ""))
            .Add(ldk("Dto4", "Articulos", 5, 2, "Dct4", "", "", True, True, True, "discount", ""))
            .Add(ldk("Dto5", "Articulos", 5, 2, "Dct5", "", "", True, True, True, "discount", ""))

            ' The last segment of a "relacional" string is the key of the companion column added
            ' on the next line, DeptDescription here. The fourth segment, "Descripcion", matches
            ' the first argument that companion receives. Changing either side alone leaves the
            ' pair out of step.
            .Add(ldk("Cod_Depto_Venta", "Articulos", 3, 0, "DeptCode", "", "", True, True, True, $"relacional|Codigo|2|Descripcion|DeptDescription", ""))
            ' Every companion column passes False as its eighth and ninth arguments and an empty
            ' eleventh argument, and no other column passes False as its eighth. DeptDescription
            ' takes position 3, right after DeptCode at 2, and width 150. Its caption is
            ' Traduc(1425), while the later description companions use Traduc(51).
            .Add(ldk("Descripcion", "Departamentos", 40, 0, "DeptDescription", "", "", False, False, True, "", ""))

            ' Same pairing: the fourth segment "Iva" and the last segment "TAVPer" match the first
            ' argument and the key of the next column.
            .Add(ldk("Codigo_IVA_Venta", "Articulos", 2, 0, "TAVCode", "", "", True, True, True, $"relacional|Codigo|3|Iva|TAVPer", ""))
            ' In this method each value in the third segment of a relacional string always goes
            ' with one companion source: 3 with "Iva" (TAVCode and BuyTAVCode), 2 with
            ' "Departamentos", 39 with "MaxiPantalla_Cabecera" and 1 with "Articulos". TAVPer sits
            ' at 15, right after TAVCode at 14, and like DeptDescription it passes True as its
            ' tenth argument.
            .Add(ldk("Iva", "Iva", 4, 0, "TAVPer", "", "", False, False, True, "", ""))

            ' The three graphic lines are the only columns that pass 7 as their third argument,
            ' and the limits pass gives each a MaxLength of 7 to match. They take positions 16 to
            ' 18 with width 102. Their captions are Traduc(15478) followed by " 1", " 2" or " 3".
            ' The final hide step leaves them untouched whatever ldj and ldi hold.
            .Add(ldk("Descripcion_Graf_Lin_1", "Articulos", 7, 0, "GraphDescrip1", "", "", True, True, False, "text", ""))
            .Add(ldk("Descripcion_Graf_Lin_2", "Articulos", 7, 0, "GraphDescrip2", "", "", True, True, False, "text", ""))
            .Add(ldk("Descripcion_Graf_Lin_3", "Articulos", 7, 0, "GraphDescrip3", "", "", True, True, False, "text", ""))

            ' AuxPrinters takes position 19, the first of the run from 19 to 121 that the final
            ' step hides as a whole. It is the only column given a CharacterCasing, set to upper.
            ' That setting and its MaxLength of 25 are applied in the width pass, not in the later
            ' limits pass. Its width is 120.
            .Add(ldk("Impresora_Aux", "Articulos", 25, 0, "AuxPrinters", "", "", True, True, False, "text", ""))

            ' Checkbox columns pass 0 for the third and fourth arguments, as the dropdown columns
            ' do.
            .Add(ldk("Combinable", "Articulos", 0, 0, "IsCombinable", "", "", True, True, False, "checkbox", ""))
            ' CombinedDescription passes 40 and 0 like ArtDescription and the proportion
            ' descriptions, and the limits pass gives it MaxLength 40 to match. Its width is 120,
            ' narrower than ArtDescription's 250 and the proportion descriptions' 150, and its
            ' caption is Traduc(22440) with no number in it.
            .Add(ldk("Descripcion_Combinado", "Articulos", 40, 0, "CombinedDescription", "", "", True, True, False, "text", ""))

            ' The five combined base prices take positions 22 to 26 and width 70. Compared with
            ' Price1 to Price5, only the tenth argument differs: False here and True there. Their
            ' captions come from String.Format on Traduc(22441), so CombBasePrice4 formats that
            ' text with the single argument 4.
            .Add(ldk("Precio_Base_Combinado_1", "Articulos", 14, 5, "CombBasePrice1", "", "", True, True, False, "price", ""))
            .Add(ldk("Precio_Base_Combinado_2", "Articulos", 14, 5, "CombBasePrice2", "", "", True, True, False, "price", ""))
            .Add(ldk("Precio_Base_Combinado_3", "Articulos", 14, 5, "CombBasePrice3", "", "", True, True, False, "price", ""))
            .Add(ldk("Precio_Base_Combinado_4", "Articulos", 14, 5, "CombBasePrice4", "", "", True, True, False, "price", ""))
            .Add(ldk("Precio_Base_Combinado_5", "Articulos", 14, 5, "CombBasePrice5", "", "", True, True, False, "price", ""))

            ' The combined auxiliary prices mirror the base block above. They have the same 14 and
            ' 5, the same three Booleans and width 70, and they take positions 27 to 31. Their
            ' captions come from Traduc(22442), with the number 1 to 5 as the only format
            ' argument.
            .Add(ldk("Precio_Aux_Combinado_1", "Articulos", 14, 5, "CombAuxPrice1", "", "", True, True, False, "price", ""))
            .Add(ldk("Precio_Aux_Combinado_2", "Articulos", 14, 5, "CombAuxPrice2", "", "", True, True, False, "price", ""))
            .Add(ldk("Precio_Aux_Combinado_3", "Articulos", 14, 5, "CombAuxPrice3", "", "", True, True, False, "price", ""))
            .Add(ldk("Precio_Aux_Combinado_4", "Articulos", 14, 5, "CombAuxPrice4", "", "", True, True, False, "price", ""))
            .Add(ldk("Precio_Aux_Combinado_5", "Articulos", 14, 5, "CombAuxPrice5", "", "", True, True, False, "price", ""))

            ' ActivateAlwaysCombined takes position 32, just ahead of the two dropdown columns at
            ' 33 and 34. At width 90 it is the narrowest checkbox column; the other checkboxes get
            ' 100 or 130.
            .Add(ldk("Activar_Siempre_Combinado", "Articulos", 0, 0, "ActivateAlwaysCombined", "", "", True, True, False, "checkbox", ""))
            ' The dropdown string alternates an option number and its label, with numbers 1, 2 and
            ' 3 here. The "3" in the seventh argument is one of those numbers, so renumbering the
            ' options needs a matching change there.
            .Add(ldk("Obligatoriedad_Combinado", "Articulos", 0, 0, "MandatoryCombined", "", "3", True, False, False, $"dropdown|1|{Traduc(4068)}|2|Auxiliar|3|{Traduc(2549)}", ""))
            ' Same layout with numbers 1 to 3. The seventh argument "1" is one of them.
            .Add(ldk("Tipo_Asociacion_Combinado", "Articulos", 0, 0, "CombinedAssocType", "", "1", True, False, False, $"dropdown|1|{Traduc(2550)}|2|{Traduc(1425)}|3|Maxipantalla", ""))
            ' This uses the same relational layout as DeptCode, and its companion also reads
            ' "Descripcion" from "Departamentos". It needs its own key,
            ' CombinedDepartmentAssocDescription, because DeptDescription is already taken.
            .Add(ldk("Depto_Asoc_Combinado", "Articulos", 3, 0, "CombinedDepartmentAssoc", "", "", True, True, False, $"relacional|Codigo|2|Descripcion|CombinedDepartmentAssocDescription", ""))
            ' CombinedDepartmentAssocDescription takes position 36, directly after its code column
            ' at 35, with caption Traduc(51) and width 120. Unlike DeptDescription and TAVPer, it
            ' passes False as its tenth argument, and so do the maxiscreen and PLU companions.
            .Add(ldk("Descripcion", "Departamentos", 40, 0, "CombinedDepartmentAssocDescription", "", "", False, False, False, "", ""))
            ' Same pattern, paired with CombinedMaxiscreenAssocDescription on the next line.
            .Add(ldk("Maxipantalla_Asoc_Combinado", "Articulos", 3, 0, "CombinedMaxiscreenAssoc", "", "", True, True, False, $"relacional|Codigo|39|Descripcion|CombinedMaxiscreenAssocDescription", ""))
            ' "MaxiPantalla_Cabecera" appears only here as a second argument, and its code column
            ' is the only relacional string with 39 in the third segment. This pair takes
            ' positions 37 and 38 with widths 110 and 120. The final step hides both of them along
            ' with the other combined columns.
            .Add(ldk("Descripcion", "MaxiPantalla_Cabecera", 40, 0, "CombinedMaxiscreenAssocDescription", "", "", False, False, False, "", ""))
            ' ApplyDiscountsInComb closes the combined group at position 39, with width 130 and
            ' caption Traduc(22448). ApplyDiscountsInProp is added after the proportion columns
            ' and uses the same arguments apart from its first argument and key. It gets the same
            ' width and closes the proportion group at 121.
            .Add(ldk("AplicarDtosDelArticuloEn_Combinados", "Articulos", 0, 0, "ApplyDiscountsInComb", "", "", True, True, False, "checkbox", ""))

            ' Proportion1Description is added ahead of every Active column and is positioned first
            ' as well, at 40. It gets the same width of 150 and MaxLength of 40 as the
            ' descriptions for proportions 2 to 9. Those are added later, in their own run after
            ' the Amount columns.
            .Add(ldk("Descripcion_Proporcion_1", "Articulos", 40, 0, "Proportion1Description", "", "", True, True, False, "text", ""))
            ' The eight Active checkboxes are added as one run, but the position pass spreads them
            ' out, one at the head of each ten-position proportion block. Proportion2Active lands
            ' at 41, Proportion3Active at 51, and so on up to Proportion9Active at 111. Their
            ' captions format Traduc(22450) with the proportion number, 2 to 9.
            .Add(ldk("Es_Activar_Proporcion_2", "Articulos", 0, 0, "Proportion2Active", "", "", True, True, False, "checkbox", ""))
            .Add(ldk("Es_Activar_Proporcion_3", "Articulos", 0, 0, "Proportion3Active", "", "", True, True, False, "checkbox", ""))
            .Add(ldk("Es_Activar_Proporcion_4", "Articulos", 0, 0, "Proportion4Active", "", "", True, True, False, "checkbox", ""))
            .Add(ldk("Es_Activar_Proporcion_5", "Articulos", 0, 0, "Proportion5Active", "", "", True, True, False, "checkbox", ""))
            .Add(ldk("Es_Activar_Proporcion_6", "Articulos", 0, 0, "Proportion6Active", "", "", True, True, False, "checkbox", ""))
            .Add(ldk("Es_Activar_Proporcion_7", "Articulos", 0, 0, "Proportion7Active", "", "", True, True, False, "checkbox", ""))
            .Add(ldk("Es_Activar_Proporcion_8", "Articulos", 0, 0, "Proportion8Active", "", "", True, True, False, "checkbox", ""))
            .Add(ldk("Es_Activar_Proporcion_9", "Articulos", 0, 0, "Proportion9Active", "", "", True, True, False, "checkbox", ""))

            ' Amount columns use the "units" type with the same 14 and 5 as the price columns.
            .Add(ldk("Cantidad_Descontar_Proporcion_2", "Articulos", 14, 5, "Proportion2Amount", "", "", True, True, False, "units", ""))
            ' Proportion3Amount to Proportion9Amount repeat Proportion2Amount with only the digit
            ' changed. Each Amount comes third in its proportion block, so Proportion3Amount lands
            ' at 53, after Proportion3Active at 51 and Proportion3Description at 52. Each is 85
            ' wide, and the limits pass sets no MaxLength on them.
            .Add(ldk("Cantidad_Descontar_Proporcion_3", "Articulos", 14, 5, "Proportion3Amount", "", "", True, True, False, "units", ""))
            .Add(ldk("Cantidad_Descontar_Proporcion_4", "Articulos", 14, 5, "Proportion4Amount", "", "", True, True, False, "units", ""))
            .Add(ldk("Cantidad_Descontar_Proporcion_5", "Articulos", 14, 5, "Proportion5Amount", "", "", True, True, False, "units", ""))
            .Add(ldk("Cantidad_Descontar_Proporcion_6", "Articulos", 14, 5, "Proportion6Amount", "", "", True, True, False, "units", ""))
            .Add(ldk("Cantidad_Descontar_Proporcion_7", "Articulos", 14, 5, "Proportion7Amount", "", "", True, True, False, "units", ""))
            .Add(ldk("Cantidad_Descontar_Proporcion_8", "Articulos", 14, 5, "Proportion8Amount", "", "", True, True, False, "units", ""))
            .Add(ldk("Cantidad_Descontar_Proporcion_9", "Articulos", 14, 5, "Proportion9Amount", "", "", True, True, False, "units", ""))

            ' These description columns are added after all the Amount columns, yet in each
            ' proportion block they sit second, between Active and Amount, so
            ' Proportion2Description gets 42. Each passes 40 and 0, and the limits pass repeats
            ' that 40 as MaxLength.
            .Add(ldk("Descripcion_Proporcion_2", "Articulos", 40, 0, "Proportion2Description", "", "", True, True, False, "text", ""))
            .Add(ldk("Descripcion_Proporcion_3", "Articulos", 40, 0, "Proportion3Description", "", "", True, True, False, "text", ""))
            .Add(ldk("Descripcion_Proporcion_4", "Articulos", 40, 0, "Proportion4Description", "", "", True, True, False, "text", ""))
            .Add(ldk("Descripcion_Proporcion_5", "Articulos", 40, 0, "Proportion5Description", "", "", True, True, False, "text", ""))
            .Add(ldk("Descripcion_Proporcion_6", "Articulos", 40, 0, "Proportion6Description", "", "", True, True, False, "text", ""))
            .Add(ldk("Descripcion_Proporcion_7", "Articulos", 40, 0, "Proportion7Description", "", "", True, True, False, "text", ""))
            .Add(ldk("Descripcion_Proporcion_8", "Articulos", 40, 0, "Proportion8Description", "", "", True, True, False, "text", ""))
            .Add(ldk("Descripcion_Proporcion_9", "Articulos", 40, 0, "Proportion9Description", "", "", True, True, False, "text", ""))

            ' The 40 proportion price columns are added grouped by proportion, with price levels 1
            ' to 5 within each, which is also their position order: Proportion2Price1 to
            ' Proportion2Price5 take 44 to 48. The caption, width and hide passes instead group
            ' them by price level across proportions. That makes no difference, because every line
            ' looks its column up by key.
            .Add(ldk("PVP1_Proporcion_2", "Articulos", 14, 5, "Proportion2Price1", "", "", True, True, False, "price", ""))
            .Add(ldk("PVP2_Proporcion_2", "Articulos", 14, 5, "Proportion2Price2", "", "", True, True, False, "price", ""))
            .Add(ldk("PVP3_Proporcion_2", "Articulos", 14, 5, "Proportion2Price3", "", "", True, True, False, "price", ""))
            .Add(ldk("PVP4_Proporcion_2", "Articulos", 14, 5, "Proportion2Price4", "", "", True, True, False, "price", ""))
            .Add(ldk("PVP5_Proporcion_2", "Articulos", 14, 5, "Proportion2Price5", "", "", True, True, False, "price", ""))

            ' Proportion n at price level p is positioned at 10 × n + 23 + p whether or not the
            ' sale-price columns are on, so Proportion3Price1 gets 54 and Proportion9Price5 gets
            ' 118. The factor 10 comes from each proportion block being ten positions long.
            .Add(ldk("PVP1_Proporcion_3", "Articulos", 14, 5, "Proportion3Price1", "", "", True, True, False, "price", ""))
            .Add(ldk("PVP2_Proporcion_3", "Articulos", 14, 5, "Proportion3Price2", "", "", True, True, False, "price", ""))
            .Add(ldk("PVP3_Proporcion_3", "Articulos", 14, 5, "Proportion3Price3", "", "", True, True, False, "price", ""))
            .Add(ldk("PVP4_Proporcion_3", "Articulos", 14, 5, "Proportion3Price4", "", "", True, True, False, "price", ""))
            .Add(ldk("PVP5_Proporcion_3", "Articulos", 14, 5, "Proportion3Price5", "", "", True, True, False, "price", ""))

            .Add(ldk("PVP1_Proporcion_4", "Articulos", 14, 5, "Proportion4Price1", "", "", True, True, False, "price", ""))
            .Add(ldk("PVP2_Proporcion_4", "Articulos", 14, 5, "Proportion4Price2", "", "", True, True, False, "price", ""))
            .Add(ldk("PVP3_Proporcion_4", "Articulos", 14, 5, "Proportion4Price3", "", "", True, True, False, "price", ""))
            .Add(ldk("PVP4_Proporcion_4", "Articulos", 14, 5, "Proportion4Price4", "", "", True, True, False, "price", ""))
            .Add(ldk("PVP5_Proporcion_4", "Articulos", 14, 5, "Proportion4Price5", "", "", True, True, False, "price", ""))

            .Add(ldk("PVP1_Proporcion_5", "Articulos", 14, 5, "Proportion5Price1", "", "", True, True, False, "price", ""))
            .Add(ldk("PVP2_Proporcion_5", "Articulos", 14, 5, "Proportion5Price2", "", "", True, True, False, "price", ""))
            .Add(ldk("PVP3_Proporcion_5", "Articulos", 14, 5, "Proportion5Price3", "", "", True, True, False, "price", ""))
            .Add(ldk("PVP4_Proporcion_5", "Articulos", 14, 5, "Proportion5Price4", "", "", True, True, False, "price", ""))
            .Add(ldk("PVP5_Proporcion_5", "Articulos", 14, 5, "Proportion5Price5", "", "", True, True, False, "price", ""))

            .Add(ldk("PVP1_Proporcion_6", "Articulos", 14, 5, "Proportion6Price1", "", "", True, True, False, "price", ""))
            .Add(ldk("PVP2_Proporcion_6", "Articulos", 14, 5, "Proportion6Price2", "", "", True, True, False, "price", ""))
            .Add(ldk("PVP3_Proporcion_6", "Articulos", 14, 5, "Proportion6Price3", "", "", True, True, False, "price", ""))
            .Add(ldk("PVP4_Proporcion_6", "Articulos", 14, 5, "Proportion6Price4", "", "", True, True, False, "price", ""))
            .Add(ldk("PVP5_Proporcion_6", "Articulos", 14, 5, "Proportion6Price5", "", "", True, True, False, "price", ""))

            .Add(ldk("PVP1_Proporcion_7", "Articulos", 14, 5, "Proportion7Price1", "", "", True, True, False, "price", ""))
            .Add(ldk("PVP2_Proporcion_7", "Articulos", 14, 5, "Proportion7Price2", "", "", True, True, False, "price", ""))
            .Add(ldk("PVP3_Proporcion_7", "Articulos", 14, 5, "Proportion7Price3", "", "", True, True, False, "price", ""))
            .Add(ldk("PVP4_Proporcion_7", "Articulos", 14, 5, "Proportion7Price4", "", "", True, True, False, "price", ""))
            .Add(ldk("PVP5_Proporcion_7", "Articulos", 14, 5, "Proportion7Price5", "", "", True, True, False, "price", ""))

            .Add(ldk("PVP1_Proporcion_8", "Articulos", 14, 5, "Proportion8Price1", "", "", True, True, False, "price", ""))
            .Add(ldk("PVP2_Proporcion_8", "Articulos", 14, 5, "Proportion8Price2", "", "", True, True, False, "price", ""))
            .Add(ldk("PVP3_Proporcion_8", "Articulos", 14, 5, "Proportion8Price3", "", "", True, True, False, "price", ""))
            .Add(ldk("PVP4_Proporcion_8", "Articulos", 14, 5, "Proportion8Price4", "", "", True, True, False, "price", ""))
            .Add(ldk("PVP5_Proporcion_8", "Articulos", 14, 5, "Proportion8Price5", "", "", True, True, False, "price", ""))

            ' Proportion 9 is the last block. Its prices take 114 to 118, and the block ends at
            ' 120 with its PLU description.
            .Add(ldk("PVP1_Proporcion_9", "Articulos", 14, 5, "Proportion9Price1", "", "", True, True, False, "price", ""))
            .Add(ldk("PVP2_Proporcion_9", "Articulos", 14, 5, "Proportion9Price2", "", "", True, True, False, "price", ""))
            .Add(ldk("PVP3_Proporcion_9", "Articulos", 14, 5, "Proportion9Price3", "", "", True, True, False, "price", ""))
            .Add(ldk("PVP4_Proporcion_9", "Articulos", 14, 5, "Proportion9Price4", "", "", True, True, False, "price", ""))
            .Add(ldk("PVP5_Proporcion_9", "Articulos", 14, 5, "Proportion9Price5", "", "", True, True, False, "price", ""))

            ' Each PLU column's relational string names its own description key, one per
            ' proportion. Those eight companions are added together after all the code columns,
            ' not one after each.
            .Add(ldk("PLU_Descontar_Proporcion_2", "Articulos", 13, 0, "Proportion2PluDiscount", "", "", True, True, False, $"relacional|Codigo|1|Descripcion|Proportion2PluDiscountDescription", ""))
            ' All eight PLU code columns pass 13 and 0, and their relacional strings carry 1 in
            ' the third segment. The strings have no interpolation holes, so the $ prefix leaves
            ' each one as written. In the position pass each PLU column sits ninth in its
            ' proportion block and its description tenth, so Proportion3PluDiscount gets 59 and
            ' its description 60. The PLU code columns are 110 wide.
            .Add(ldk("PLU_Descontar_Proporcion_3", "Articulos", 13, 0, "Proportion3PluDiscount", "", "", True, True, False, $"relacional|Codigo|1|Descripcion|Proportion3PluDiscountDescription", ""))
            .Add(ldk("PLU_Descontar_Proporcion_4", "Articulos", 13, 0, "Proportion4PluDiscount", "", "", True, True, False, $"relacional|Codigo|1|Descripcion|Proportion4PluDiscountDescription", ""))
            .Add(ldk("PLU_Descontar_Proporcion_5", "Articulos", 13, 0, "Proportion5PluDiscount", "", "", True, True, False, $"relacional|Codigo|1|Descripcion|Proportion5PluDiscountDescription", ""))
            .Add(ldk("PLU_Descontar_Proporcion_6", "Articulos", 13, 0, "Proportion6PluDiscount", "", "", True, True, False, $"relacional|Codigo|1|Descripcion|Proportion6PluDiscountDescription", ""))
            .Add(ldk("PLU_Descontar_Proporcion_7", "Articulos", 13, 0, "Proportion7PluDiscount", "", "", True, True, False, $"relacional|Codigo|1|Descripcion|Proportion7PluDiscountDescription", ""))
            .Add(ldk("PLU_Descontar_Proporcion_8", "Articulos", 13, 0, "Proportion8PluDiscount", "", "", True, True, False, $"relacional|Codigo|1|Descripcion|Proportion8PluDiscountDescription", ""))
            .Add(ldk("PLU_Descontar_Proporcion_9", "Articulos", 13, 0, "Proportion9PluDiscount", "", "", True, True, False, $"relacional|Codigo|1|Descripcion|Proportion9PluDiscountDescription", ""))

            ' These are the companions for the PLU columns above. Each key must equal the last
            ' segment of the matching relacional string, and each reads "Descripcion" from
            ' "Articulos".
            .Add(ldk("Descripcion", "Articulos", 40, 0, "Proportion2PluDiscountDescription", "", "", False, False, False, "", ""))
            ' These companions are added as a separate run, yet each is positioned directly after
            ' its PLU code column, the same code-then-description layout every relational column
            ' in this method gets. Each is 130 wide with caption Traduc(51), and each is hidden
            ' together with its code column.
            .Add(ldk("Descripcion", "Articulos", 40, 0, "Proportion3PluDiscountDescription", "", "", False, False, False, "", ""))
            .Add(ldk("Descripcion", "Articulos", 40, 0, "Proportion4PluDiscountDescription", "", "", False, False, False, "", ""))
            .Add(ldk("Descripcion", "Articulos", 40, 0, "Proportion5PluDiscountDescription", "", "", False, False, False, "", ""))
            .Add(ldk("Descripcion", "Articulos", 40, 0, "Proportion6PluDiscountDescription", "", "", False, False, False, "", ""))
            .Add(ldk("Descripcion", "Articulos", 40, 0, "Proportion7PluDiscountDescription", "", "", False, False, False, "", ""))
            .Add(ldk("Descripcion", "Articulos", 40, 0, "Proportion8PluDiscountDescription", "", "", False, False, False, "", ""))
            .Add(ldk("Descripcion", "Articulos", 40, 0, "Proportion9PluDiscountDescription", "", "", False, False, False, "", ""))

            ' ApplyDiscountsInProp is added before the guarded sale-price block but is positioned
            ' at 121, the last position the final hide step covers. Its caption is Traduc(22454).
            .Add(ldk("AplicarDtosDelArticuloEn_Proporciones", "Articulos", 0, 0, "ApplyDiscountsInProp", "", "", True, True, False, "checkbox", ""))

            ' The sale-price columns exist only when IsPackageFeatureEnabled returns True. The
            ' same check guards their captions, positions and widths further down. All four blocks
            ' must use the same condition, or a lookup runs for a key that was never added.
            If AppConfiguration.IsPackageFeatureEnabled() Then
                ' The sale-price columns are added before Is_Inventoriable, the purchase tax pair
                ' and ExtendedArtDescription, but they are positioned after them, at 126 to 131.
                ' This keeps those four columns at 122 to 125 whether the condition is True or
                ' False. Like Price1 to Price5, these pass True as the eighth, ninth and tenth
                ' arguments.
                .Add(ldk("Precio_Rebajas1", "Articulos", 14, 5, "TyC_SalesPrice1", "", "", True, True, True, "price", ""))
                .Add(ldk("Precio_Rebajas2", "Articulos", 14, 5, "TyC_SalesPrice2", "", "", True, True, True, "price", ""))
                .Add(ldk("Precio_Rebajas3", "Articulos", 14, 5, "TyC_SalesPrice3", "", "", True, True, True, "price", ""))

                ' The three sale-price discounts pass 5 and 2 like Dct1 to Dct5, and their
                ' captions come from Traduc(22456) with the number 1 to 3. They are positioned at
                ' 129 to 131, after all three sale prices, instead of alternating with them.
                .Add(ldk("Dto_Rebajas1", "Articulos", 5, 2, "TyC_DtoSalesPrice1", "", "", True, True, True, "discount", ""))
                .Add(ldk("Dto_Rebajas2", "Articulos", 5, 2, "TyC_DtoSalesPrice2", "", "", True, True, True, "discount", ""))
                .Add(ldk("Dto_Rebajas3", "Articulos", 5, 2, "TyC_DtoSalesPrice3", "", "", True, True, True, "discount", ""))
            End If

            ' Is_Inventoriable passes False as its ninth argument. So do MandatoryCombined,
            ' CombinedAssocType, BuyTAVCode, ExtendedArtDescription and every companion; all other
            ' columns pass True there. It takes position 122, right after the range the hide step
            ' covers, with width 100 and caption Traduc(2764).
            .Add(ldk("Es_Inventariable", "Articulos", 0, 0, "Is_Inventoriable", "", "", True, False, False, "checkbox", ""))

            ' BuyTAVCode repeats the TAVCode layout: 2 and 0, a relacional string with 3 in its
            ' third segment, and a companion reading "Iva" from "Iva". Its companion key BuyTAVPer
            ' has to differ from TAVPer because every later pass finds columns by key. The
            ' purchase pair sits at 123 and 124, well apart from the sales pair at 14 and 15, and
            ' both are 70 wide.
            .Add(ldk("Cod_IVA_Compra", "Articulos", 2, 0, "BuyTAVCode", "", "", True, False, False, $"relacional|Codigo|3|Iva|BuyTAVPer", ""))
            .Add(ldk("Iva", "Iva", 4, 0, "BuyTAVPer", "", "", False, False, True, "", ""))

            ' The sixth argument is built with the same ldh test as the Header.Caption assigned to
            ' this key further down. The two expressions must be kept identical.
            .Add(ldk("Descripcion_Ampliada", "Articulos", 0, 0, "ExtendedArtDescription", $"Descripción Ampliada ({If(ldh, "Jalsavelnda / Wordpress", "Wordpress")})", "", True, False, False, "", ""))

        End With

        ' The second stage never calls Add, so the set of columns is settled before it starts. It
        ' runs five passes one after another over the same keys: captions, visible positions,
        ' widths (with the AuxPrinters limits), MaxLength, and finally hiding. A new column needs
        ' a line in each pass that should apply to it. The TyC_ keys appear in three of these
        ' passes, each under its own check.
        With Output
            ' ArtCode is never added in this method, yet its caption, position and width are set
            ' here. It must already be in Output.Columns when this method runs.
            .Columns("ArtCode").Header.Caption = Traduc(1)
            ' Of all the columns captioned Traduc(51), ArtDescription is the only one the final
            ' step never hides.
            .Columns("ArtDescription").Header.Caption = Traduc(51)
            ' DeptCode's caption Traduc(8791) is used only here. DeptDescription's Traduc(1425)
            ' also labels option 2 of the CombinedAssocType dropdown, so changing that entry
            ' changes both texts.
            .Columns("DeptCode").Header.Caption = Traduc(8791)
            .Columns("DeptDescription").Header.Caption = Traduc(1425)
            ' The base price captions, like the graphic line captions, append the number by
            ' concatenation. Traduc(2837) and Traduc(15478) are therefore shown as plain text with
            ' the number added. Every numbered caption from Traduc(22441) on is built with
            ' String.Format instead and depends on placeholders in the translated text.
            .Columns("Price1").Header.Caption = Traduc(2837) & " 1"
            .Columns("Price2").Header.Caption = Traduc(2837) & " 2"
            .Columns("Price3").Header.Caption = Traduc(2837) & " 3"
            .Columns("Price4").Header.Caption = Traduc(2837) & " 4"
            .Columns("Price5").Header.Caption = Traduc(2837) & " 5"
            ' The discount headers are fixed text, not Traduc entries, so they stay the same in
            ' every language.
            .Columns("Dct1").Header.Caption = "DTO.1"
            .Columns("Dct2").Header.Caption = "DTO.2"
            .Columns("Dct3").Header.Caption = "DTO.3"
            .Columns("Dct4").Header.Caption = "DTO.4"
            .Columns("Dct5").Header.Caption = "DTO.5"

            ' The tax headers take the configured short tax name from AppState.GeneralParams
            ' instead of a Traduc entry. The rate column gets a "%" prefix.
            .Columns("TAVCode").Header.Caption = AppState.GeneralParams.Nombre_Impuesto_Corto
            .Columns("TAVPer").Header.Caption = "%" & AppState.GeneralParams.Nombre_Impuesto_Corto

            .Columns("GraphDescrip1").Header.Caption = Traduc(15478) & " 1"
            .Columns("GraphDescrip2").Header.Caption = Traduc(15478) & " 2"
            .Columns("GraphDescrip3").Header.Caption = Traduc(15478) & " 3"

            .Columns("AuxPrinters").Header.Caption = Traduc(15479)

            ' IsCombinable to ApplyDiscountsInComb take their captions from the consecutive
            ' entries 22439 to 22448, in key order, with Traduc(51) for the two companions in
            ' between. The run continues with 22449 to 22454 for the proportion columns and 22455
            ' to 22456 for the sale-price columns.
            .Columns("IsCombinable").Header.Caption = Traduc(22439)
            .Columns("CombinedDescription").Header.Caption = Traduc(22440)

            ' Only one argument is given, so the Traduc(22441) text may use only {0}. A {1} in the
            ' translated text would make String.Format throw a FormatException. The same applies
            ' to every single-argument String.Format caption in this method.
            .Columns("CombBasePrice1").Header.Caption = String.Format(Traduc(22441), 1)
            ' String.Format uses the current culture here, but a single-digit Integer formats as
            ' the same digit in every culture. CombBasePrice2 therefore always gets "2" in place
            ' of {0}.
            .Columns("CombBasePrice2").Header.Caption = String.Format(Traduc(22441), 2)
            .Columns("CombBasePrice3").Header.Caption = String.Format(Traduc(22441), 3)
            .Columns("CombBasePrice4").Header.Caption = String.Format(Traduc(22441), 4)
            .Columns("CombBasePrice5").Header.Caption = String.Format(Traduc(22441), 5)

            .Columns("CombAuxPrice1").Header.Caption = String.Format(Traduc(22442), 1)
            .Columns("CombAuxPrice2").Header.Caption = String.Format(Traduc(22442), 2)
            .Columns("CombAuxPrice3").Header.Caption = String.Format(Traduc(22442), 3)
            .Columns("CombAuxPrice4").Header.Caption = String.Format(Traduc(22442), 4)
            .Columns("CombAuxPrice5").Header.Caption = String.Format(Traduc(22442), 5)

            .Columns("ActivateAlwaysCombined").Header.Caption = Traduc(22443)
            ' MandatoryCombined's dropdown takes labels 1 and 3 from Traduc(4068) and Traduc(2549)
            ' but uses the fixed word "Auxiliar" for option 2. CombinedAssocType mixes
            ' Traduc(2550) and Traduc(1425) with the fixed word "Maxipantalla". Because "|"
            ' separates the segments, a translated label containing "|" would add segments to the
            ' dropdown string.
            .Columns("MandatoryCombined").Header.Caption = Traduc(22444)
            .Columns("CombinedAssocType").Header.Caption = Traduc(22445)
            ' The two association code columns have their own captions, Traduc(22446) and
            ' Traduc(22447), while both of their companions reuse Traduc(51) like ArtDescription.
            .Columns("CombinedDepartmentAssoc").Header.Caption = Traduc(22446)
            .Columns("CombinedDepartmentAssocDescription").Header.Caption = Traduc(51)
            .Columns("CombinedMaxiscreenAssoc").Header.Caption = Traduc(22447)
            .Columns("CombinedMaxiscreenAssocDescription").Header.Caption = Traduc(51)
            .Columns("ApplyDiscountsInComb").Header.Caption = Traduc(22448)

            ' Proportion 1 and proportions 2 to 9 share the Traduc(22449) template, so all nine
            ' description headers differ only in the number.
            .Columns("Proportion1Description").Header.Caption = String.Format(Traduc(22449), 1)
            ' The Active captions start at 2, matching the keys, so Proportion2Active formats
            ' Traduc(22450) with 2. No Proportion1Active column is added, so none is captioned
            ' here.
            .Columns("Proportion2Active").Header.Caption = String.Format(Traduc(22450), 2)
            .Columns("Proportion3Active").Header.Caption = String.Format(Traduc(22450), 3)
            .Columns("Proportion4Active").Header.Caption = String.Format(Traduc(22450), 4)
            .Columns("Proportion5Active").Header.Caption = String.Format(Traduc(22450), 5)
            .Columns("Proportion6Active").Header.Caption = String.Format(Traduc(22450), 6)
            .Columns("Proportion7Active").Header.Caption = String.Format(Traduc(22450), 7)
            .Columns("Proportion8Active").Header.Caption = String.Format(Traduc(22450), 8)
            .Columns("Proportion9Active").Header.Caption = String.Format(Traduc(22450), 9)

            ' The Amount captions format Traduc(22451) with the proportion number 2 to 9 and
            ' follow the same one-argument rule as the other String.Format captions.
            .Columns("Proportion2Amount").Header.Caption = String.Format(Traduc(22451), 2)
            .Columns("Proportion3Amount").Header.Caption = String.Format(Traduc(22451), 3)
            .Columns("Proportion4Amount").Header.Caption = String.Format(Traduc(22451), 4)
            .Columns("Proportion5Amount").Header.Caption = String.Format(Traduc(22451), 5)
            .Columns("Proportion6Amount").Header.Caption = String.Format(Traduc(22451), 6)
            .Columns("Proportion7Amount").Header.Caption = String.Format(Traduc(22451), 7)
            .Columns("Proportion8Amount").Header.Caption = String.Format(Traduc(22451), 8)
            .Columns("Proportion9Amount").Header.Caption = String.Format(Traduc(22451), 9)

            ' These description captions are set after the Amount captions, even though each
            ' description is positioned before its Amount. The order of the caption lines has no
            ' effect on positions.
            .Columns("Proportion2Description").Header.Caption = String.Format(Traduc(22449), 2)
            .Columns("Proportion3Description").Header.Caption = String.Format(Traduc(22449), 3)
            .Columns("Proportion4Description").Header.Caption = String.Format(Traduc(22449), 4)
            .Columns("Proportion5Description").Header.Caption = String.Format(Traduc(22449), 5)
            .Columns("Proportion6Description").Header.Caption = String.Format(Traduc(22449), 6)
            .Columns("Proportion7Description").Header.Caption = String.Format(Traduc(22449), 7)
            .Columns("Proportion8Description").Header.Caption = String.Format(Traduc(22449), 8)
            .Columns("Proportion9Description").Header.Caption = String.Format(Traduc(22449), 9)

            ' Two arguments are given here: {0} is the price level and {1} the proportion number,
            ' so Proportion3Price2 formats with (2, 3). The Traduc(22452) text must not reference
            ' {2} or higher.
            .Columns("Proportion2Price1").Header.Caption = String.Format(Traduc(22452), 1, 2)
            ' Every line in this group shares price level 1 and changes only the proportion, the
            ' second argument, so Proportion9Price1 formats with (1, 9). If the translated text
            ' puts {1} before {0}, the proportion number is shown first, with no change needed
            ' here.
            .Columns("Proportion3Price1").Header.Caption = String.Format(Traduc(22452), 1, 3)
            .Columns("Proportion4Price1").Header.Caption = String.Format(Traduc(22452), 1, 4)
            .Columns("Proportion5Price1").Header.Caption = String.Format(Traduc(22452), 1, 5)
            .Columns("Proportion6Price1").Header.Caption = String.Format(Traduc(22452), 1, 6)
            .Columns("Proportion7Price1").Header.Caption = String.Format(Traduc(22452), 1, 7)
            .Columns("Proportion8Price1").Header.Caption = String.Format(Traduc(22452), 1, 8)
            .Columns("Proportion9Price1").Header.Caption = String.Format(Traduc(22452), 1, 9)

            ' In Proportion2Price2 both arguments are 2. The first is the price level and the
            ' second the proportion, so this call does not repeat any other line.
            .Columns("Proportion2Price2").Header.Caption = String.Format(Traduc(22452), 2, 2)
            .Columns("Proportion3Price2").Header.Caption = String.Format(Traduc(22452), 2, 3)
            .Columns("Proportion4Price2").Header.Caption = String.Format(Traduc(22452), 2, 4)
            .Columns("Proportion5Price2").Header.Caption = String.Format(Traduc(22452), 2, 5)
            .Columns("Proportion6Price2").Header.Caption = String.Format(Traduc(22452), 2, 6)
            .Columns("Proportion7Price2").Header.Caption = String.Format(Traduc(22452), 2, 7)
            .Columns("Proportion8Price2").Header.Caption = String.Format(Traduc(22452), 2, 8)
            .Columns("Proportion9Price2").Header.Caption = String.Format(Traduc(22452), 2, 9)

            .Columns("Proportion2Price3").Header.Caption = String.Format(Traduc(22452), 3, 2)
            .Columns("Proportion3Price3").Header.Caption = String.Format(Traduc(22452), 3, 3)
            .Columns("Proportion4Price3").Header.Caption = String.Format(Traduc(22452), 3, 4)
            .Columns("Proportion5Price3").Header.Caption = String.Format(Traduc(22452), 3, 5)
            .Columns("Proportion6Price3").Header.Caption = String.Format(Traduc(22452), 3, 6)
            .Columns("Proportion7Price3").Header.Caption = String.Format(Traduc(22452), 3, 7)
            .Columns("Proportion8Price3").Header.Caption = String.Format(Traduc(22452), 3, 8)
            .Columns("Proportion9Price3").Header.Caption = String.Format(Traduc(22452), 3, 9)

            .Columns("Proportion2Price4").Header.Caption = String.Format(Traduc(22452), 4, 2)
            .Columns("Proportion3Price4").Header.Caption = String.Format(Traduc(22452), 4, 3)
            .Columns("Proportion4Price4").Header.Caption = String.Format(Traduc(22452), 4, 4)
            .Columns("Proportion5Price4").Header.Caption = String.Format(Traduc(22452), 4, 5)
            .Columns("Proportion6Price4").Header.Caption = String.Format(Traduc(22452), 4, 6)
            .Columns("Proportion7Price4").Header.Caption = String.Format(Traduc(22452), 4, 7)
            .Columns("Proportion8Price4").Header.Caption = String.Format(Traduc(22452), 4, 8)
            .Columns("Proportion9Price4").Header.Caption = String.Format(Traduc(22452), 4, 9)

            ' With price level 5, all 40 proportion price captions are set, one for each key added
            ' for proportions 2 to 9 and levels 1 to 5.
            .Columns("Proportion2Price5").Header.Caption = String.Format(Traduc(22452), 5, 2)
            .Columns("Proportion3Price5").Header.Caption = String.Format(Traduc(22452), 5, 3)
            .Columns("Proportion4Price5").Header.Caption = String.Format(Traduc(22452), 5, 4)
            .Columns("Proportion5Price5").Header.Caption = String.Format(Traduc(22452), 5, 5)
            .Columns("Proportion6Price5").Header.Caption = String.Format(Traduc(22452), 5, 6)
            .Columns("Proportion7Price5").Header.Caption = String.Format(Traduc(22452), 5, 7)
            .Columns("Proportion8Price5").Header.Caption = String.Format(Traduc(22452), 5, 8)
            .Columns("Proportion9Price5").Header.Caption = String.Format(Traduc(22452), 5, 9)

            ' The PLU captions format Traduc(22453) with the proportion number 2 to 9. These PLU
            ' code columns are the only proportion columns built with a relacional string.
            .Columns("Proportion2PluDiscount").Header.Caption = String.Format(Traduc(22453), 2)
            .Columns("Proportion3PluDiscount").Header.Caption = String.Format(Traduc(22453), 3)
            .Columns("Proportion4PluDiscount").Header.Caption = String.Format(Traduc(22453), 4)
            .Columns("Proportion5PluDiscount").Header.Caption = String.Format(Traduc(22453), 5)
            .Columns("Proportion6PluDiscount").Header.Caption = String.Format(Traduc(22453), 6)
            .Columns("Proportion7PluDiscount").Header.Caption = String.Format(Traduc(22453), 7)
            .Columns("Proportion8PluDiscount").Header.Caption = String.Format(Traduc(22453), 8)
            .Columns("Proportion9PluDiscount").Header.Caption = String.Format(Traduc(22453), 9)

            ' All eight PLU description captions are Traduc(51), so they differ only in key and
            ' position, each sitting right after its PLU code column.
            .Columns("Proportion2PluDiscountDescription").Header.Caption = Traduc(51)
            .Columns("Proportion3PluDiscountDescription").Header.Caption = Traduc(51)
            .Columns("Proportion4PluDiscountDescription").Header.Caption = Traduc(51)
            .Columns("Proportion5PluDiscountDescription").Header.Caption = Traduc(51)
            .Columns("Proportion6PluDiscountDescription").Header.Caption = Traduc(51)
            .Columns("Proportion7PluDiscountDescription").Header.Caption = Traduc(51)
            .Columns("Proportion8PluDiscountDescription").Header.Caption = Traduc(51)
            .Columns("Proportion9PluDiscountDescription").Header.Caption = Traduc(51)

            ' ApplyDiscountsInProp and Is_Inventoriable get plain captions, Traduc(22454) and
            ' Traduc(2764), with no number.
            .Columns("ApplyDiscountsInProp").Header.Caption = Traduc(22454)

            .Columns("Is_Inventoriable").Header.Caption = Traduc(2764)

            ' The purchase-tax headers are the same name with " Compra" appended, which keeps them
            ' apart from the sales tax headers on TAVCode and TAVPer.
            .Columns("BuyTAVCode").Header.Caption = AppState.GeneralParams.Nombre_Impuesto_Corto & " Compra"
            .Columns("BuyTAVPer").Header.Caption = "%" & AppState.GeneralParams.Nombre_Impuesto_Corto & " Compra"

            ' This repeats the text passed to ldk for this column. Any change to the wording
            ' belongs in both places.
            .Columns("ExtendedArtDescription").Header.Caption = $"Descripción Ampliada ({If(ldh, "Jalsavelnda / Wordpress", "Wordpress")})"

            ' Must stay under the same condition as the Add calls for the TyC_ keys.
            If AppConfiguration.IsPackageFeatureEnabled() Then
                ' The sale-price captions follow the one-argument String.Format rule with 1 to 3.
                ' Traduc(22455) serves the prices and Traduc(22456) the discounts.
                .Columns("TyC_SalesPrice1").Header.Caption = String.Format(Traduc(22455), 1)
                .Columns("TyC_SalesPrice2").Header.Caption = String.Format(Traduc(22455), 2)
                .Columns("TyC_SalesPrice3").Header.Caption = String.Format(Traduc(22455), 3)

                .Columns("TyC_DtoSalesPrice1").Header.Caption = String.Format(Traduc(22456), 1)
                .Columns("TyC_DtoSalesPrice2").Header.Caption = String.Format(Traduc(22456), 2)
                .Columns("TyC_DtoSalesPrice3").Header.Caption = String.Format(Traduc(22456), 3)
            End If

            ' Positions come from a running counter that starts at -1 and is incremented before
            ' each use, so the first column gets 0 and each following one gets the next integer.
            ' With the sale-price columns off, ArtCode gets 0, Price1 gets 4, Dct1 gets 5,
            ' Proportion1Description gets 40 and ExtendedArtDescription gets 125. With them on,
            ' TyC_SalesPrice1 through TyC_DtoSalesPrice3 take 126 to 131. Inserting a line
            ' anywhere shifts every later column by one without manual renumbering.
            Dim OrdenTmp As Integer = -1

            ' ArtCode takes position 0, ahead of every column added in this method.
            OrdenTmp += 1 : .Columns("ArtCode").Header.VisiblePosition = OrdenTmp
            OrdenTmp += 1 : .Columns("ArtDescription").Header.VisiblePosition = OrdenTmp
            ' DeptCode and DeptDescription take 2 and 3, so the code sits directly before its
            ' description. Every relational pair below keeps that layout: TAVCode and TAVPer at 14
            ' and 15, the association pairs at 35 to 38, each PLU pair at the end of its
            ' proportion block, and BuyTAVCode and BuyTAVPer at 123 and 124.
            OrdenTmp += 1 : .Columns("DeptCode").Header.VisiblePosition = OrdenTmp
            OrdenTmp += 1 : .Columns("DeptDescription").Header.VisiblePosition = OrdenTmp
            ' The order written to VisiblePosition interleaves each price with its discount
            ' (Price1, Dct1, Price2, Dct2 ...), although all five prices were added before the
            ' five discounts. The sequence here is the one that ends up in VisiblePosition, not
            ' the Add order.
            OrdenTmp += 1 : .Columns("Price1").Header.VisiblePosition = OrdenTmp
            OrdenTmp += 1 : .Columns("Dct1").Header.VisiblePosition = OrdenTmp
            OrdenTmp += 1 : .Columns("Price2").Header.VisiblePosition = OrdenTmp
            OrdenTmp += 1 : .Columns("Dct2").Header.VisiblePosition = OrdenTmp
            OrdenTmp += 1 : .Columns("Price3").Header.VisiblePosition = OrdenTmp
            OrdenTmp += 1 : .Columns("Dct3").Header.VisiblePosition = OrdenTmp
            OrdenTmp += 1 : .Columns("Price4").Header.VisiblePosition = OrdenTmp
            OrdenTmp += 1 : .Columns("Dct4").Header.VisiblePosition = OrdenTmp
            OrdenTmp += 1 : .Columns("Price5").Header.VisiblePosition = OrdenTmp
            OrdenTmp += 1 : .Columns("Dct5").Header.VisiblePosition = OrdenTmp
            ' TAVCode and TAVPer follow Dct5 at 13, so they take 14 and 15 and separate the price
            ' and discount run from the graphic lines.
            OrdenTmp += 1 : .Columns("TAVCode").Header.VisiblePosition = OrdenTmp
            OrdenTmp += 1 : .Columns("TAVPer").Header.VisiblePosition = OrdenTmp
            ' The graphic lines take 16 to 18, the last positions before AuxPrinters opens the
            ' range the final step can hide.
            OrdenTmp += 1 : .Columns("GraphDescrip1").Header.VisiblePosition = OrdenTmp
            OrdenTmp += 1 : .Columns("GraphDescrip2").Header.VisiblePosition = OrdenTmp
            OrdenTmp += 1 : .Columns("GraphDescrip3").Header.VisiblePosition = OrdenTmp
            OrdenTmp += 1 : .Columns("AuxPrinters").Header.VisiblePosition = OrdenTmp

            ' IsCombinable and CombinedDescription take 20 and 21. The blank lines between groups
            ' do not affect the counter; only the OrdenTmp += 1 statements do.
            OrdenTmp += 1 : .Columns("IsCombinable").Header.VisiblePosition = OrdenTmp
            OrdenTmp += 1 : .Columns("CombinedDescription").Header.VisiblePosition = OrdenTmp

            OrdenTmp += 1 : .Columns("CombBasePrice1").Header.VisiblePosition = OrdenTmp
            OrdenTmp += 1 : .Columns("CombBasePrice2").Header.VisiblePosition = OrdenTmp
            OrdenTmp += 1 : .Columns("CombBasePrice3").Header.VisiblePosition = OrdenTmp
            OrdenTmp += 1 : .Columns("CombBasePrice4").Header.VisiblePosition = OrdenTmp
            OrdenTmp += 1 : .Columns("CombBasePrice5").Header.VisiblePosition = OrdenTmp

            OrdenTmp += 1 : .Columns("CombAuxPrice1").Header.VisiblePosition = OrdenTmp
            OrdenTmp += 1 : .Columns("CombAuxPrice2").Header.VisiblePosition = OrdenTmp
            OrdenTmp += 1 : .Columns("CombAuxPrice3").Header.VisiblePosition = OrdenTmp
            OrdenTmp += 1 : .Columns("CombAuxPrice4").Header.VisiblePosition = OrdenTmp
            OrdenTmp += 1 : .Columns("CombAuxPrice5").Header.VisiblePosition = OrdenTmp

            OrdenTmp += 1 : .Columns("ActivateAlwaysCombined").Header.VisiblePosition = OrdenTmp
            OrdenTmp += 1 : .Columns("MandatoryCombined").Header.VisiblePosition = OrdenTmp

            ' CombinedAssocType takes 34, so the two association pairs of code and description
            ' that follow fill 35 to 38.
            OrdenTmp += 1 : .Columns("CombinedAssocType").Header.VisiblePosition = OrdenTmp
            OrdenTmp += 1 : .Columns("CombinedDepartmentAssoc").Header.VisiblePosition = OrdenTmp
            OrdenTmp += 1 : .Columns("CombinedDepartmentAssocDescription").Header.VisiblePosition = OrdenTmp
            OrdenTmp += 1 : .Columns("CombinedMaxiscreenAssoc").Header.VisiblePosition = OrdenTmp
            OrdenTmp += 1 : .Columns("CombinedMaxiscreenAssocDescription").Header.VisiblePosition = OrdenTmp

            ' ApplyDiscountsInComb takes 39, which puts Proportion1Description at 40 and the first
            ' proportion block at 41.
            OrdenTmp += 1 : .Columns("ApplyDiscountsInComb").Header.VisiblePosition = OrdenTmp

            ' Proportion 1 has only a description column. The Active, Amount, price and PLU
            ' columns start at proportion 2.
            OrdenTmp += 1 : .Columns("Proportion1Description").Header.VisiblePosition = OrdenTmp

            ' Each proportion from 2 to 9 takes a block of ten consecutive positions in the same
            ' internal order: Active, Description, Amount, Price1 to Price5, PluDiscount,
            ' PluDiscountDescription. Proportion 2 fills 41 to 50 and proportion 9 fills 111 to
            ' 120. Adding a line to one block moves every later block by one.
            OrdenTmp += 1 : .Columns("Proportion2Active").Header.VisiblePosition = OrdenTmp
            ' Description comes second in each block even though the description columns were
            ' added after the Amount columns. Only this sequence decides positions.
            OrdenTmp += 1 : .Columns("Proportion2Description").Header.VisiblePosition = OrdenTmp
            OrdenTmp += 1 : .Columns("Proportion2Amount").Header.VisiblePosition = OrdenTmp
            OrdenTmp += 1 : .Columns("Proportion2Price1").Header.VisiblePosition = OrdenTmp
            OrdenTmp += 1 : .Columns("Proportion2Price2").Header.VisiblePosition = OrdenTmp
            OrdenTmp += 1 : .Columns("Proportion2Price3").Header.VisiblePosition = OrdenTmp
            OrdenTmp += 1 : .Columns("Proportion2Price4").Header.VisiblePosition = OrdenTmp
            OrdenTmp += 1 : .Columns("Proportion2Price5").Header.VisiblePosition = OrdenTmp
            OrdenTmp += 1 : .Columns("Proportion2PluDiscount").Header.VisiblePosition = OrdenTmp
            OrdenTmp += 1 : .Columns("Proportion2PluDiscountDescription").Header.VisiblePosition = OrdenTmp

            ' Block n starts at 10 × n + 21, so proportion 3 fills 51 to 60, proportion 4 starts
            ' at 61 and proportion 9 at 111.
            OrdenTmp += 1 : .Columns("Proportion3Active").Header.VisiblePosition = OrdenTmp
            OrdenTmp += 1 : .Columns("Proportion3Description").Header.VisiblePosition = OrdenTmp
            OrdenTmp += 1 : .Columns("Proportion3Amount").Header.VisiblePosition = OrdenTmp
            OrdenTmp += 1 : .Columns("Proportion3Price1").Header.VisiblePosition = OrdenTmp
            OrdenTmp += 1 : .Columns("Proportion3Price2").Header.VisiblePosition = OrdenTmp
            OrdenTmp += 1 : .Columns("Proportion3Price3").Header.VisiblePosition = OrdenTmp
            OrdenTmp += 1 : .Columns("Proportion3Price4").Header.VisiblePosition = OrdenTmp
            OrdenTmp += 1 : .Columns("Proportion3Price5").Header.VisiblePosition = OrdenTmp
            OrdenTmp += 1 : .Columns("Proportion3PluDiscount").Header.VisiblePosition = OrdenTmp
            OrdenTmp += 1 : .Columns("Proportion3PluDiscountDescription").Header.VisiblePosition = OrdenTmp

            OrdenTmp += 1 : .Columns("Proportion4Active").Header.VisiblePosition = OrdenTmp
            OrdenTmp += 1 : .Columns("Proportion4Description").Header.VisiblePosition = OrdenTmp
            OrdenTmp += 1 : .Columns("Proportion4Amount").Header.VisiblePosition = OrdenTmp
            OrdenTmp += 1 : .Columns("Proportion4Price1").Header.VisiblePosition = OrdenTmp
            OrdenTmp += 1 : .Columns("Proportion4Price2").Header.VisiblePosition = OrdenTmp
            OrdenTmp += 1 : .Columns("Proportion4Price3").Header.VisiblePosition = OrdenTmp
            OrdenTmp += 1 : .Columns("Proportion4Price4").Header.VisiblePosition = OrdenTmp
            OrdenTmp += 1 : .Columns("Proportion4Price5").Header.VisiblePosition = OrdenTmp
            OrdenTmp += 1 : .Columns("Proportion4PluDiscount").Header.VisiblePosition = OrdenTmp
            OrdenTmp += 1 : .Columns("Proportion4PluDiscountDescription").Header.VisiblePosition = OrdenTmp

            OrdenTmp += 1 : .Columns("Proportion5Active").Header.VisiblePosition = OrdenTmp
            OrdenTmp += 1 : .Columns("Proportion5Description").Header.VisiblePosition = OrdenTmp
            OrdenTmp += 1 : .Columns("Proportion5Amount").Header.VisiblePosition = OrdenTmp
            OrdenTmp += 1 : .Columns("Proportion5Price1").Header.VisiblePosition = OrdenTmp
            OrdenTmp += 1 : .Columns("Proportion5Price2").Header.VisiblePosition = OrdenTmp
            OrdenTmp += 1 : .Columns("Proportion5Price3").Header.VisiblePosition = OrdenTmp
            OrdenTmp += 1 : .Columns("Proportion5Price4").Header.VisiblePosition = OrdenTmp
            OrdenTmp += 1 : .Columns("Proportion5Price5").Header.VisiblePosition = OrdenTmp
            OrdenTmp += 1 : .Columns("Proportion5PluDiscount").Header.VisiblePosition = OrdenTmp
            OrdenTmp += 1 : .Columns("Proportion5PluDiscountDescription").Header.VisiblePosition = OrdenTmp

            OrdenTmp += 1 : .Columns("Proportion6Active").Header.VisiblePosition = OrdenTmp
            OrdenTmp += 1 : .Columns("Proportion6Description").Header.VisiblePosition = OrdenTmp
            OrdenTmp += 1 : .Columns("Proportion6Amount").Header.VisiblePosition = OrdenTmp
            OrdenTmp += 1 : .Columns("Proportion6Price1").Header.VisiblePosition = OrdenTmp
            OrdenTmp += 1 : .Columns("Proportion6Price2").Header.VisiblePosition = OrdenTmp
            OrdenTmp += 1 : .Columns("Proportion6Price3").Header.VisiblePosition = OrdenTmp
            OrdenTmp += 1 : .Columns("Proportion6Price4").Header.VisiblePosition = OrdenTmp
            OrdenTmp += 1 : .Columns("Proportion6Price5").Header.VisiblePosition = OrdenTmp
            OrdenTmp += 1 : .Columns("Proportion6PluDiscount").Header.VisiblePosition = OrdenTmp
            OrdenTmp += 1 : .Columns("Proportion6PluDiscountDescription").Header.VisiblePosition = OrdenTmp

            OrdenTmp += 1 : .Columns("Proportion7Active").Header.VisiblePosition = OrdenTmp
            OrdenTmp += 1 : .Columns("Proportion7Description").Header.VisiblePosition = OrdenTmp
            OrdenTmp += 1 : .Columns("Proportion7Amount").Header.VisiblePosition = OrdenTmp
            OrdenTmp += 1 : .Columns("Proportion7Price1").Header.VisiblePosition = OrdenTmp
            OrdenTmp += 1 : .Columns("Proportion7Price2").Header.VisiblePosition = OrdenTmp
            OrdenTmp += 1 : .Columns("Proportion7Price3").Header.VisiblePosition = OrdenTmp
            OrdenTmp += 1 : .Columns("Proportion7Price4").Header.VisiblePosition = OrdenTmp
            OrdenTmp += 1 : .Columns("Proportion7Price5").Header.VisiblePosition = OrdenTmp
            OrdenTmp += 1 : .Columns("Proportion7PluDiscount").Header.VisiblePosition = OrdenTmp
            OrdenTmp += 1 : .Columns("Proportion7PluDiscountDescription").Header.VisiblePosition = OrdenTmp

            OrdenTmp += 1 : .Columns("Proportion8Active").Header.VisiblePosition = OrdenTmp
            OrdenTmp += 1 : .Columns("Proportion8Description").Header.VisiblePosition = OrdenTmp
            OrdenTmp += 1 : .Columns("Proportion8Amount").Header.VisiblePosition = OrdenTmp
            OrdenTmp += 1 : .Columns("Proportion8Price1").Header.VisiblePosition = OrdenTmp
            OrdenTmp += 1 : .Columns("Proportion8Price2").Header.VisiblePosition = OrdenTmp
            OrdenTmp += 1 : .Columns("Proportion8Price3").Header.VisiblePosition = OrdenTmp
            OrdenTmp += 1 : .Columns("Proportion8Price4").Header.VisiblePosition = OrdenTmp
            OrdenTmp += 1 : .Columns("Proportion8Price5").Header.VisiblePosition = OrdenTmp
            OrdenTmp += 1 : .Columns("Proportion8PluDiscount").Header.VisiblePosition = OrdenTmp
            OrdenTmp += 1 : .Columns("Proportion8PluDiscountDescription").Header.VisiblePosition = OrdenTmp

            ' Proportion 9 fills 111 to 120, which leaves 121 for ApplyDiscountsInProp, the last
            ' position the final step hides.
            OrdenTmp += 1 : .Columns("Proportion9Active").Header.VisiblePosition = OrdenTmp
            OrdenTmp += 1 : .Columns("Proportion9Description").Header.VisiblePosition = OrdenTmp
            OrdenTmp += 1 : .Columns("Proportion9Amount").Header.VisiblePosition = OrdenTmp
            OrdenTmp += 1 : .Columns("Proportion9Price1").Header.VisiblePosition = OrdenTmp
            OrdenTmp += 1 : .Columns("Proportion9Price2").Header.VisiblePosition = OrdenTmp
            OrdenTmp += 1 : .Columns("Proportion9Price3").Header.VisiblePosition = OrdenTmp
            OrdenTmp += 1 : .Columns("Proportion9Price4").Header.VisiblePosition = OrdenTmp
            OrdenTmp += 1 : .Columns("Proportion9Price5").Header.VisiblePosition = OrdenTmp
            OrdenTmp += 1 : .Columns("Proportion9PluDiscount").Header.VisiblePosition = OrdenTmp
            OrdenTmp += 1 : .Columns("Proportion9PluDiscountDescription").Header.VisiblePosition = OrdenTmp

            OrdenTmp += 1 : .Columns("ApplyDiscountsInProp").Header.VisiblePosition = OrdenTmp

            OrdenTmp += 1 : .Columns("Is_Inventoriable").Header.VisiblePosition = OrdenTmp

            ' The purchase tax pair takes 123 and 124, after Is_Inventoriable at 122, so
            ' ExtendedArtDescription follows at 125.
            OrdenTmp += 1 : .Columns("BuyTAVCode").Header.VisiblePosition = OrdenTmp
            OrdenTmp += 1 : .Columns("BuyTAVPer").Header.VisiblePosition = OrdenTmp

            OrdenTmp += 1 : .Columns("ExtendedArtDescription").Header.VisiblePosition = OrdenTmp

            ' Same guard as the Add calls. When it is off, numbering ends at 125 with
            ' ExtendedArtDescription.
            If AppConfiguration.IsPackageFeatureEnabled() Then
                ' The three sale prices take 126 to 128 and the three sale discounts 129 to 131,
                ' unlike Price1 to Dct5, which alternate. When the condition is False, these six
                ' keys are never looked up.
                OrdenTmp += 1 : .Columns("TyC_SalesPrice1").Header.VisiblePosition = OrdenTmp
                OrdenTmp += 1 : .Columns("TyC_SalesPrice2").Header.VisiblePosition = OrdenTmp
                OrdenTmp += 1 : .Columns("TyC_SalesPrice3").Header.VisiblePosition = OrdenTmp

                OrdenTmp += 1 : .Columns("TyC_DtoSalesPrice1").Header.VisiblePosition = OrdenTmp
                OrdenTmp += 1 : .Columns("TyC_DtoSalesPrice2").Header.VisiblePosition = OrdenTmp
                OrdenTmp += 1 : .Columns("TyC_DtoSalesPrice3").Header.VisiblePosition = OrdenTmp
            End If

            ' In this pass every column that receives a position also receives a width, hidden
            ' ones included, so a column hidden by the final step still carries its width. ArtCode
            ' gets 100 and ArtDescription 250.
            .Columns("ArtCode").Width = 100
            .Columns("ArtDescription").Width = 250
            ' DeptCode is 50 wide, the narrowest width in this method, and DeptDescription is 150.
            .Columns("DeptCode").Width = 50
            .Columns("DeptDescription").Width = 150

            ' The base prices are 60 wide. The other columns that pass 14 and 5 get 70, or 85 for
            ' the Amount columns.
            .Columns("Price1").Width = 60
            .Columns("Price2").Width = 60
            .Columns("Price3").Width = 60
            .Columns("Price4").Width = 60
            .Columns("Price5").Width = 60

            ' The sales tax pair is 60 wide, against 70 for the purchase pair BuyTAVCode and
            ' BuyTAVPer.
            .Columns("TAVCode").Width = 60
            .Columns("TAVPer").Width = 60

            .Columns("GraphDescrip1").Width = 102
            .Columns("GraphDescrip2").Width = 102
            .Columns("GraphDescrip3").Width = 102

            ' AuxPrinters is limited to 25 characters, the same number passed as its third ldk
            ' argument, and its character casing is set to upper.
            .Columns("AuxPrinters").Width = 120
            .Columns("AuxPrinters").MaxLength = 25
            .Columns("AuxPrinters").CharacterCasing = WebLink_Enums.CharacterCasing.Upper

            ' The discount widths are set after AuxPrinters, although the discounts are positioned
            ' among the prices. Each line names its key, so the order of the width lines does not
            ' matter.
            .Columns("Dct1").Width = 52
            .Columns("Dct2").Width = 52
            .Columns("Dct3").Width = 52
            .Columns("Dct4").Width = 52
            .Columns("Dct5").Width = 52

            ' IsCombinable is 100 wide, like the Active checkboxes, MandatoryCombined,
            ' CombinedAssocType and Is_Inventoriable.
            .Columns("IsCombinable").Width = 100
            .Columns("CombinedDescription").Width = 120

            .Columns("CombBasePrice1").Width = 70
            .Columns("CombBasePrice2").Width = 70
            .Columns("CombBasePrice3").Width = 70
            .Columns("CombBasePrice4").Width = 70
            .Columns("CombBasePrice5").Width = 70

            .Columns("CombAuxPrice1").Width = 70
            .Columns("CombAuxPrice2").Width = 70
            .Columns("CombAuxPrice3").Width = 70
            .Columns("CombAuxPrice4").Width = 70
            .Columns("CombAuxPrice5").Width = 70

            .Columns("ActivateAlwaysCombined").Width = 90
            .Columns("MandatoryCombined").Width = 100
            .Columns("CombinedAssocType").Width = 100
            ' Both association code columns are 110 wide and both of their companions 120.
            .Columns("CombinedDepartmentAssoc").Width = 110
            .Columns("CombinedDepartmentAssocDescription").Width = 120
            .Columns("CombinedMaxiscreenAssoc").Width = 110
            .Columns("CombinedMaxiscreenAssocDescription").Width = 120
            .Columns("ApplyDiscountsInComb").Width = 130

            .Columns("Proportion2Active").Width = 100
            .Columns("Proportion3Active").Width = 100
            .Columns("Proportion4Active").Width = 100
            .Columns("Proportion5Active").Width = 100
            .Columns("Proportion6Active").Width = 100
            .Columns("Proportion7Active").Width = 100
            .Columns("Proportion7Active").Width = 100
            .Columns("Proportion8Active").Width = 100
            .Columns("Proportion9Active").Width = 100

            ' The Amount columns are 85 wide, wider than the 70 of the proportion prices beside
            ' them.
            .Columns("Proportion2Amount").Width = 85
            .Columns("Proportion3Amount").Width = 85
            .Columns("Proportion4Amount").Width = 85
            .Columns("Proportion5Amount").Width = 85
            .Columns("Proportion6Amount").Width = 85
            .Columns("Proportion7Amount").Width = 85
            .Columns("Proportion8Amount").Width = 85
            .Columns("Proportion9Amount").Width = 85

            ' Proportion1Description is sized with the other descriptions at 150, even though it
            ' sits outside the ten-position blocks.
            .Columns("Proportion1Description").Width = 150
            .Columns("Proportion2Description").Width = 150
            .Columns("Proportion3Description").Width = 150
            .Columns("Proportion4Description").Width = 150
            .Columns("Proportion5Description").Width = 150
            .Columns("Proportion6Description").Width = 150
            .Columns("Proportion7Description").Width = 150
            .Columns("Proportion8Description").Width = 150
            .Columns("Proportion9Description").Width = 150

            .Columns("Proportion2Price1").Width = 70
            .Columns("Proportion3Price1").Width = 70
            .Columns("Proportion4Price1").Width = 70
            .Columns("Proportion5Price1").Width = 70
            .Columns("Proportion6Price1").Width = 70
            .Columns("Proportion7Price1").Width = 70
            .Columns("Proportion8Price1").Width = 70
            .Columns("Proportion9Price1").Width = 70

            .Columns("Proportion2Price2").Width = 70
            .Columns("Proportion3Price2").Width = 70
            .Columns("Proportion4Price2").Width = 70
            .Columns("Proportion5Price2").Width = 70
            .Columns("Proportion6Price2").Width = 70
            .Columns("Proportion7Price2").Width = 70
            .Columns("Proportion8Price2").Width = 70
            .Columns("Proportion9Price2").Width = 70

            .Columns("Proportion2Price3").Width = 70
            .Columns("Proportion3Price3").Width = 70
            .Columns("Proportion4Price3").Width = 70
            .Columns("Proportion5Price3").Width = 70
            .Columns("Proportion6Price3").Width = 70
            .Columns("Proportion7Price3").Width = 70
            .Columns("Proportion8Price3").Width = 70
            .Columns("Proportion9Price3").Width = 70

            .Columns("Proportion2Price4").Width = 70
            .Columns("Proportion3Price4").Width = 70
            .Columns("Proportion4Price4").Width = 70
            .Columns("Proportion5Price4").Width = 70
            .Columns("Proportion6Price4").Width = 70
            .Columns("Proportion7Price4").Width = 70
            .Columns("Proportion8Price4").Width = 70
            .Columns("Proportion9Price4").Width = 70

            .Columns("Proportion2Price5").Width = 70
            .Columns("Proportion3Price5").Width = 70
            .Columns("Proportion4Price5").Width = 70
            .Columns("Proportion5Price5").Width = 70
            .Columns("Proportion6Price5").Width = 70
            .Columns("Proportion7Price5").Width = 70
            .Columns("Proportion8Price5").Width = 70
            .Columns("Proportion9Price5").Width = 70

            ' The PLU code columns are 110 wide and their descriptions 130.
            .Columns("Proportion2PluDiscount").Width = 110
            .Columns("Proportion3PluDiscount").Width = 110
            .Columns("Proportion4PluDiscount").Width = 110
            .Columns("Proportion5PluDiscount").Width = 110
            .Columns("Proportion6PluDiscount").Width = 110
            .Columns("Proportion7PluDiscount").Width = 110
            .Columns("Proportion8PluDiscount").Width = 110
            .Columns("Proportion9PluDiscount").Width = 110

            .Columns("Proportion2PluDiscountDescription").Width = 130
            .Columns("Proportion3PluDiscountDescription").Width = 130
            .Columns("Proportion4PluDiscountDescription").Width = 130
            .Columns("Proportion5PluDiscountDescription").Width = 130
            .Columns("Proportion6PluDiscountDescription").Width = 130
            .Columns("Proportion7PluDiscountDescription").Width = 130
            .Columns("Proportion8PluDiscountDescription").Width = 130
            .Columns("Proportion9PluDiscountDescription").Width = 130

            .Columns("ApplyDiscountsInProp").Width = 130

            .Columns("Is_Inventoriable").Width = 100

            .Columns("BuyTAVCode").Width = 70
            .Columns("BuyTAVPer").Width = 70

            ' ExtendedArtDescription is 800 wide, the largest width here and more than three times
            ' ArtDescription's 250. It passes 0 and 0 to ldk and gets no MaxLength.
            .Columns("ExtendedArtDescription").Width = 800

            ' Same guard again, for the widths of the TyC_ columns.
            If AppConfiguration.IsPackageFeatureEnabled() Then
                ' The sale-price widths are 70, the same as the combined and proportion prices.
                ' The guard keeps these lookups from running when the columns were not added.
                .Columns("TyC_SalesPrice1").Width = 70
                .Columns("TyC_SalesPrice2").Width = 70
                .Columns("TyC_SalesPrice3").Width = 70

                .Columns("TyC_DtoSalesPrice1").Width = 70
                .Columns("TyC_DtoSalesPrice2").Width = 70
                .Columns("TyC_DtoSalesPrice3").Width = 70
            End If

            ' These limits equal the third ldk argument of the same columns: 40 for the
            ' descriptions and 7 for the graphic lines. A change in one place needs the same
            ' change in the other. Price, discount and amount columns get no MaxLength here.
            .Columns("ArtDescription").MaxLength = 40
            .Columns("GraphDescrip1").MaxLength = 7
            .Columns("GraphDescrip2").MaxLength = 7
            .Columns("GraphDescrip3").MaxLength = 7
            ' CombinedDescription is limited to 40 characters, though it is only 120 wide.
            .Columns("CombinedDescription").MaxLength = 40
            ' All nine proportion descriptions, 1 to 9, are limited to 40, the value each passes
            ' to ldk.
            .Columns("Proportion1Description").MaxLength = 40
            .Columns("Proportion2Description").MaxLength = 40
            .Columns("Proportion3Description").MaxLength = 40
            .Columns("Proportion4Description").MaxLength = 40
            .Columns("Proportion5Description").MaxLength = 40
            .Columns("Proportion6Description").MaxLength = 40
            .Columns("Proportion7Description").MaxLength = 40
            .Columns("Proportion8Description").MaxLength = 40
            .Columns("Proportion9Description").MaxLength = 40

            ' When ldj or ldi is True, the aux-printer, combined-item and proportion columns are
            ' hidden, but they are still added, captioned, sized and positioned. Their
            ' VisiblePosition values 19 to 121 stay assigned, so Is_Inventoriable keeps 122 and
            ' the columns after it keep their numbers in both modes. The graphic description lines
            ' at 16 to 18 and the tax and sale-price columns are not affected.
            If ldj OrElse ldi Then
                ' This block hides each of the 103 columns at positions 19 to 121, grouped by
                ' column kind rather than by position. Nothing in this method sets Hidden back to
                ' False, so when ldj and ldi are both False every column keeps whatever Hidden
                ' state it had before. With OrElse, ldi is read only when ldj is False.
                .Columns("AuxPrinters").Hidden = True
                ' The combined group at positions 20 to 39 is hidden as a whole, including both
                ' association pairs and their description companions.
                .Columns("IsCombinable").Hidden = True
                .Columns("CombinedDescription").Hidden = True
                .Columns("CombBasePrice1").Hidden = True
                .Columns("CombBasePrice2").Hidden = True
                .Columns("CombBasePrice3").Hidden = True
                .Columns("CombBasePrice4").Hidden = True
                .Columns("CombBasePrice5").Hidden = True
                .Columns("CombAuxPrice1").Hidden = True
                .Columns("CombAuxPrice2").Hidden = True
                .Columns("CombAuxPrice3").Hidden = True
                .Columns("CombAuxPrice4").Hidden = True
                .Columns("CombAuxPrice5").Hidden = True
                .Columns("ActivateAlwaysCombined").Hidden = True
                .Columns("MandatoryCombined").Hidden = True
                .Columns("CombinedAssocType").Hidden = True
                .Columns("CombinedDepartmentAssoc").Hidden = True
                .Columns("CombinedDepartmentAssocDescription").Hidden = True
                .Columns("CombinedMaxiscreenAssoc").Hidden = True
                .Columns("CombinedMaxiscreenAssocDescription").Hidden = True
                .Columns("ApplyDiscountsInComb").Hidden = True

                ' Proportion1Description is hidden along with the columns of proportions 2 to 9.
                .Columns("Proportion1Description").Hidden = True

                ' As in the caption and width passes, the proportion columns are hidden by kind
                ' across proportions rather than block by block. The result is the same because
                ' each line names its key.
                .Columns("Proportion2Active").Hidden = True
                .Columns("Proportion3Active").Hidden = True
                .Columns("Proportion4Active").Hidden = True
                .Columns("Proportion5Active").Hidden = True
                .Columns("Proportion6Active").Hidden = True
                .Columns("Proportion7Active").Hidden = True
                .Columns("Proportion7Active").Hidden = True
                .Columns("Proportion8Active").Hidden = True
                .Columns("Proportion9Active").Hidden = True

                .Columns("Proportion2Amount").Hidden = True
                .Columns("Proportion3Amount").Hidden = True
                .Columns("Proportion4Amount").Hidden = True
                .Columns("Proportion5Amount").Hidden = True
                .Columns("Proportion6Amount").Hidden = True
                .Columns("Proportion7Amount").Hidden = True
                .Columns("Proportion8Amount").Hidden = True
                .Columns("Proportion9Amount").Hidden = True

                .Columns("Proportion2Description").Hidden = True
                .Columns("Proportion3Description").Hidden = True
                .Columns("Proportion4Description").Hidden = True
                .Columns("Proportion5Description").Hidden = True
                .Columns("Proportion6Description").Hidden = True
                .Columns("Proportion7Description").Hidden = True
                .Columns("Proportion8Description").Hidden = True
                .Columns("Proportion9Description").Hidden = True

                ' All 40 proportion price columns are hidden: levels 1 to 5 for proportions 2 to
                ' 9.
                .Columns("Proportion2Price1").Hidden = True
                .Columns("Proportion3Price1").Hidden = True
                .Columns("Proportion4Price1").Hidden = True
                .Columns("Proportion5Price1").Hidden = True
                .Columns("Proportion6Price1").Hidden = True
                .Columns("Proportion7Price1").Hidden = True
                .Columns("Proportion8Price1").Hidden = True
                .Columns("Proportion9Price1").Hidden = True

                .Columns("Proportion2Price2").Hidden = True
                .Columns("Proportion3Price2").Hidden = True
                .Columns("Proportion4Price2").Hidden = True
                .Columns("Proportion5Price2").Hidden = True
                .Columns("Proportion6Price2").Hidden = True
                .Columns("Proportion7Price2").Hidden = True
                .Columns("Proportion8Price2").Hidden = True
                .Columns("Proportion9Price2").Hidden = True

                .Columns("Proportion2Price3").Hidden = True
                .Columns("Proportion3Price3").Hidden = True
                .Columns("Proportion4Price3").Hidden = True
                .Columns("Proportion5Price3").Hidden = True
                .Columns("Proportion6Price3").Hidden = True
                .Columns("Proportion7Price3").Hidden = True
                .Columns("Proportion8Price3").Hidden = True
                .Columns("Proportion9Price3").Hidden = True

                .Columns("Proportion2Price4").Hidden = True
                .Columns("Proportion3Price4").Hidden = True
                .Columns("Proportion4Price4").Hidden = True
                .Columns("Proportion5Price4").Hidden = True
                .Columns("Proportion6Price4").Hidden = True
                .Columns("Proportion7Price4").Hidden = True
                .Columns("Proportion8Price4").Hidden = True
                .Columns("Proportion9Price4").Hidden = True

                .Columns("Proportion2Price5").Hidden = True
                .Columns("Proportion3Price5").Hidden = True
                .Columns("Proportion4Price5").Hidden = True
                .Columns("Proportion5Price5").Hidden = True
                .Columns("Proportion6Price5").Hidden = True
                .Columns("Proportion7Price5").Hidden = True
                .Columns("Proportion8Price5").Hidden = True
                .Columns("Proportion9Price5").Hidden = True

                ' Each PLU code column and its description companion are both hidden, so no
                ' companion is left showing without its code.
                .Columns("Proportion2PluDiscount").Hidden = True
                .Columns("Proportion3PluDiscount").Hidden = True
                .Columns("Proportion4PluDiscount").Hidden = True
                .Columns("Proportion5PluDiscount").Hidden = True
                .Columns("Proportion6PluDiscount").Hidden = True
                .Columns("Proportion7PluDiscount").Hidden = True
                .Columns("Proportion8PluDiscount").Hidden = True
                .Columns("Proportion9PluDiscount").Hidden = True

                .Columns("Proportion2PluDiscountDescription").Hidden = True
                .Columns("Proportion3PluDiscountDescription").Hidden = True
                .Columns("Proportion4PluDiscountDescription").Hidden = True
                .Columns("Proportion5PluDiscountDescription").Hidden = True
                .Columns("Proportion6PluDiscountDescription").Hidden = True
                .Columns("Proportion7PluDiscountDescription").Hidden = True
                .Columns("Proportion8PluDiscountDescription").Hidden = True
                .Columns("Proportion9PluDiscountDescription").Hidden = True

                ' ApplyDiscountsInProp, at 121, is the last column hidden. Is_Inventoriable, the
                ' purchase tax pair, ExtendedArtDescription and any sale-price columns are left
                ' untouched.
                .Columns("ApplyDiscountsInProp").Hidden = True
            End If
        End With
    End Sub

End Class
