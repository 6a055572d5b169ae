' Builds every column of an article-profile grid into the column dictionary of the output object.
' It then configures those columns in separate passes over the same keys: captions, display order,
' widths, maximum lengths and hiding. Each pass looks a column up by the string given as the fifth
' argument when the column was created, so the creation step must run first and every key used
' later must match it exactly. Six sale-price and sale-discount columns exist only when
' AppConfiguration.IsPackageFeatureEnabled() returns True, and each later pass repeats that check
' before touching them. When IsReducedVersion or IsMobileClient is set, the combination and
' proportion columns and AuxPrinters are hidden.
Imports CapaUtil
Imports LantaZa.WebLink_ComandosEncriptados_InOut
Imports LantaZa.WebLink_Enums
Imports GridColumnDictionary = LantaZa.WebLink_ComandosEncriptados_InOut.RenverelGridColumnDictionary
Imports GridColumn = LantaZa.WebLink_ComandosEncriptados_InOut.RenverelGridColumn
Imports CapaDatos

''' <summary>
''' Obtiene formato y datos de rejilla del SSPG perfil artículo.
''' </summary>
Partial Public Class ArticleGridColumnsCommand
    Inherits BdpSocketCommand(Of wsInputFormatList, wsOutputFormatList)

    ''' <summary>
    ''' Define las columnas, cabeceras, ordenación, anchuras, longitudes y visibilidad de la rejilla.
    ''' </summary>
    Private Sub ConfigureColumns(result As wsOutputFormatList)

        ' Define las columnas por defecto.
        Dim columns As GridColumnDictionary = result.Columns

        ' Columns go into the dictionary in this order, which differs from the display order
        ' assigned later. The first two arguments repeat across columns, for example the first
        ' value "Descripcion" is used by several of them. Only the fifth argument has to be
        ' unique, because every later pass indexes the dictionary by it. ArtCode and the companion
        ' columns fed by relational strings are the only rows created with the first flag False.
        columns.Add(NewGridColumn("Cod_Articulo", "Articulos_Perfil", 13, 0, "ArtCode", "", "", False, True, True, "", ""))
        ' The 40 passed here is repeated as ArtDescription's MaxLength in the length pass, so a
        ' change to one should be matched in the other.
        columns.Add(NewGridColumn("Descripcion", "Articulos_Perfil", 40, 0, "ArtDescription", "", "", True, True, True, "text", ""))
        ' All five PVP columns share the 14, 5 pair and the "price" type. The keys Price1 to
        ' Price5 are the names used by the caption, position and width passes.
        columns.Add(NewGridColumn("PVP1", "Articulos_Perfil", 14, 5, "Price1", "", "", True, True, True, "price", ""))
        columns.Add(NewGridColumn("PVP2", "Articulos_Perfil", 14, 5, "Price2", "", "", True, True, True, "price", ""))
        columns.Add(NewGridColumn("PVP3", "Articulos_Perfil", 14, 5, "Price3", "", "", True, True, True, "price", ""))
        columns.Add(NewGridColumn("PVP4", "Articulos_Perfil", 14, 5, "Price4", "", "", True, True, True, "price", ""))
        columns.Add(NewGridColumn("PVP5", "Articulos_Perfil", 14, 5, "Price5", "", "", True, True, True, "price", ""))
        ' The Dto columns are created after all five prices and reuse the 14, 5 pair with the
        ' "discount" type. The position pass later interleaves them, so that Price1 is followed by
        ' Dct1, Price2 by Dct2, and so on.
        columns.Add(NewGridColumn("Dto1", "Articulos_Perfil", 14, 5, "Dct1", "", "", True, True, True, "discount", ""))
        columns.Add(NewGridColumn("Dto2", "Articulos_Perfil", 14, 5, "Dct2", "", "", True, True, True, "discount", ""))
        columns.Add(NewGridColumn("Dto3", "Articulos_Perfil", 14, 5, "Dct3", "", "", True, True, True, "discount", ""))
        columns.Add(NewGridColumn("Dto4", "Articulos_Perfil", 14, 5, "Dct4", "", "", True, True, True, "discount", ""))
        columns.Add(NewGridColumn("Dto5", "Articulos_Perfil", 14, 5, "Dct5", "", "", True, True, True, "discount", ""))
        ' After formatting, the type string reads "relacional|Codigo|3|Iva|TAVPer". The fourth
        ' pipe field matches the first argument of the next column, and the last field matches
        ' that column's key. The companion column must therefore exist under exactly that key.
        columns.Add(NewGridColumn("Cod_Iva_Venta", "Articulos_Perfil", 2, 0, "TAVCode", "", "", True, True, True, String.Format("relacional|Codigo|{0}|Iva|TAVPer", 3), ""))
        ' This column is the companion named by the relational string above. It is the only column
        ' here whose second argument is "Iva". It is created with the first two flags False, and
        ' in the caption pass it receives the tax short name prefixed with "%".
        columns.Add(NewGridColumn("Iva", "Iva", 4, 0, "TAVPer", "", "", False, False, True, "", ""))
        ' From here through ApplyDiscountsInProp every column is created with the third flag
        ' False, while the columns before and after this run use True. Apart from the three
        ' GraphDescrip columns, this run is exactly the set hidden for reduced or mobile clients.
        columns.Add(NewGridColumn("Descripcion_Graf_Lin_1", "Articulos_Perfil", 7, 0, "GraphDescrip1", "", "", True, True, False, "text", ""))
        columns.Add(NewGridColumn("Descripcion_Graf_Lin_2", "Articulos_Perfil", 7, 0, "GraphDescrip2", "", "", True, True, False, "text", ""))
        columns.Add(NewGridColumn("Descripcion_Graf_Lin_3", "Articulos_Perfil", 7, 0, "GraphDescrip3", "", "", True, True, False, "text", ""))
        ' The 25 given here reappears in the width pass, where AuxPrinters also gets MaxLength 25
        ' and upper-case character casing. It is the only column in the method with a casing
        ' setting.
        columns.Add(NewGridColumn("Impresora_Aux", "Articulos_Perfil", 25, 0, "AuxPrinters", "", "", True, True, False, "text", ""))
        ' Checkbox columns and the two dropdown columns are created with 0, 0 where text and
        ' numeric columns pass a length pair.
        columns.Add(NewGridColumn("Combinable", "Articulos_Perfil", 0, 0, "IsCombinable", "", "", True, True, False, "checkbox", ""))
        columns.Add(NewGridColumn("Descripcion_Combinado", "Articulos_Perfil", 40, 0, "CombinedDescription", "", "", True, True, False, "text", ""))
        ' There are five base prices and five auxiliary prices for combinations. The keys are
        ' CombBasePrice1 to 5 and CombAuxPrice1 to 5, and each is captioned later by formatting
        ' its index into one translated template.
        columns.Add(NewGridColumn("Precio_Base_Combinado_1", "Articulos_Perfil", 14, 5, "CombBasePrice1", "", "", True, True, False, "price", ""))
        columns.Add(NewGridColumn("Precio_Base_Combinado_2", "Articulos_Perfil", 14, 5, "CombBasePrice2", "", "", True, True, False, "price", ""))
        columns.Add(NewGridColumn("Precio_Base_Combinado_3", "Articulos_Perfil", 14, 5, "CombBasePrice3", "", "", True, True, False, "price", ""))
        columns.Add(NewGridColumn("Precio_Base_Combinado_4", "Articulos_Perfil", 14, 5, "CombBasePrice4", "", "", True, True, False, "price", ""))
        columns.Add(NewGridColumn("Precio_Base_Combinado_5", "Articulos_Perfil", 14, 5, "CombBasePrice5", "", "", True, True, False, "price", ""))
        columns.Add(NewGridColumn("Precio_Aux_Combinado_1", "Articulos_Perfil", 14, 5, "CombAuxPrice1", "", "", True, True, False, "price", ""))
        columns.Add(NewGridColumn("Precio_Aux_Combinado_2", "Articulos_Perfil", 14, 5, "CombAuxPrice2", "", "", True, True, False, "price", ""))
        columns.Add(NewGridColumn("Precio_Aux_Combinado_3", "Articulos_Perfil", 14, 5, "CombAuxPrice3", "", "", True, True, False, "price", ""))
        columns.Add(NewGridColumn("Precio_Aux_Combinado_4", "Articulos_Perfil", 14, 5, "CombAuxPrice4", "", "", True, True, False, "price", ""))
        columns.Add(NewGridColumn("Precio_Aux_Combinado_5", "Articulos_Perfil", 14, 5, "CombAuxPrice5", "", "", True, True, False, "price", ""))
        columns.Add(NewGridColumn("Activar_Siempre_Combinado", "Articulos_Perfil", 0, 0, "ActivateAlwaysCombined", "", "", True, True, False, "checkbox", ""))
        ' After formatting, this dropdown string lists pipe-separated code/caption pairs for codes
        ' 1, 2 and 3. Codes 1 and 3 take translated captions and code 2 uses the literal
        ' "Auxiliar". The "3" in the seventh argument is one of these listed codes. Because the
        ' string is pipe-delimited, a translated caption that contains "|" would add fields and
        ' shift the pairs.
        columns.Add(NewGridColumn("Obligatoriedad_Combinado", "Articulos_Perfil", 0, 0, "MandatoryCombined", "", "3", True, False, False, String.Format("dropdown|1|{0}|2|Auxiliar|3|{1}", Traducs.Traducs.Traduc(4068), Traducs.Traducs.Traduc(2549)), ""))
        ' This dropdown has the same code/caption layout. Codes 1 and 2 are translated and code 3
        ' is the literal "Maxipantalla", and the seventh argument "1" again names one of the
        ' listed codes. Like the dropdown above, it is created with the second flag False.
        columns.Add(NewGridColumn("Tipo_Asociacion_Combinado", "Articulos_Perfil", 0, 0, "CombinedAssocType", "", "1", True, False, False, String.Format("dropdown|1|{0}|2|{1}|3|Maxipantalla", Traducs.Traducs.Traduc(2550), Traducs.Traducs.Traduc(1425)), ""))
        ' The relational string names "Descripcion" as the fourth field and
        ' CombinedDepartmentAssocDescription as the last. Those are the first argument and the key
        ' of the column added on the next line, so both must change together.
        columns.Add(NewGridColumn("Depto_Asoc_Combinado", "Articulos_Perfil", 3, 0, "CombinedDepartmentAssoc", "", "", True, True, False, String.Format("relacional|Codigo|{0}|Descripcion|CombinedDepartmentAssocDescription", 2), ""))
        ' This companion column has all three flags False, and its second argument is
        ' "Departamentos" rather than "Articulos_Perfil". It shares the Traduc(51) caption with
        ' ArtDescription.
        columns.Add(NewGridColumn("Descripcion", "Departamentos", 40, 0, "CombinedDepartmentAssocDescription", "", "", False, False, False, "", ""))
        ' This follows the same relational pattern as the department column but passes 39 into the
        ' format. The companion on the next line has "MaxiPantalla_Cabecera" as its second
        ' argument.
        columns.Add(NewGridColumn("Maxipantalla_Asoc_Combinado", "Articulos_Perfil", 3, 0, "CombinedMaxiscreenAssoc", "", "", True, True, False, String.Format("relacional|Codigo|{0}|Descripcion|CombinedMaxiscreenAssocDescription", 39), ""))
        columns.Add(NewGridColumn("Descripcion", "MaxiPantalla_Cabecera", 40, 0, "CombinedMaxiscreenAssocDescription", "", "", False, False, False, "", ""))
        ' This checkbox is the last combination column. ApplyDiscountsInProp at the end of the
        ' proportion columns mirrors it, and the two are captioned from different translations.
        columns.Add(NewGridColumn("AplicarDtosDelArticuloEn_Combinados", "Articulos_Perfil", 0, 0, "ApplyDiscountsInComb", "", "", True, True, False, "checkbox", ""))
        ' Proportion 1 has only this description column. Groups 2 to 9 each get an Active
        ' checkbox, an Amount, a Description, five prices, a PLU reference and its description.
        ' Creation groups these by kind across all groups, while the position pass regroups them
        ' by proportion number.
        columns.Add(NewGridColumn("Descripcion_Proporcion_1", "Articulos_Perfil", 40, 0, "Proportion1Description", "", "", True, True, False, "text", ""))
        ' There are eight Active checkboxes, numbered 2 to 9. Each caption later formats that same
        ' number into translation 22450.
        columns.Add(NewGridColumn("Es_Activar_Proporcion_2", "Articulos_Perfil", 0, 0, "Proportion2Active", "", "", True, True, False, "checkbox", ""))
        columns.Add(NewGridColumn("Es_Activar_Proporcion_3", "Articulos_Perfil", 0, 0, "Proportion3Active", "", "", True, True, False, "checkbox", ""))
        columns.Add(NewGridColumn("Es_Activar_Proporcion_4", "Articulos_Perfil", 0, 0, "Proportion4Active", "", "", True, True, False, "checkbox", ""))
        columns.Add(NewGridColumn("Es_Activar_Proporcion_5", "Articulos_Perfil", 0, 0, "Proportion5Active", "", "", True, True, False, "checkbox", ""))
        columns.Add(NewGridColumn("Es_Activar_Proporcion_6", "Articulos_Perfil", 0, 0, "Proportion6Active", "", "", True, True, False, "checkbox", ""))
        columns.Add(NewGridColumn("Es_Activar_Proporcion_7", "Articulos_Perfil", 0, 0, "Proportion7Active", "", "", True, True, False, "checkbox", ""))
        columns.Add(NewGridColumn("Es_Activar_Proporcion_8", "Articulos_Perfil", 0, 0, "Proportion8Active", "", "", True, True, False, "checkbox", ""))
        columns.Add(NewGridColumn("Es_Activar_Proporcion_9", "Articulos_Perfil", 0, 0, "Proportion9Active", "", "", True, True, False, "checkbox", ""))
        ' The Amount columns use the "units" type with the same 14, 5 pair as prices, and are
        ' numbered 2 to 9 like the other per-group columns.
        columns.Add(NewGridColumn("Cantidad_Descontar_Proporcion_2", "Articulos_Perfil", 14, 5, "Proportion2Amount", "", "", True, True, False, "units", ""))
        columns.Add(NewGridColumn("Cantidad_Descontar_Proporcion_3", "Articulos_Perfil", 14, 5, "Proportion3Amount", "", "", True, True, False, "units", ""))
        columns.Add(NewGridColumn("Cantidad_Descontar_Proporcion_4", "Articulos_Perfil", 14, 5, "Proportion4Amount", "", "", True, True, False, "units", ""))
        columns.Add(NewGridColumn("Cantidad_Descontar_Proporcion_5", "Articulos_Perfil", 14, 5, "Proportion5Amount", "", "", True, True, False, "units", ""))
        columns.Add(NewGridColumn("Cantidad_Descontar_Proporcion_6", "Articulos_Perfil", 14, 5, "Proportion6Amount", "", "", True, True, False, "units", ""))
        columns.Add(NewGridColumn("Cantidad_Descontar_Proporcion_7", "Articulos_Perfil", 14, 5, "Proportion7Amount", "", "", True, True, False, "units", ""))
        columns.Add(NewGridColumn("Cantidad_Descontar_Proporcion_8", "Articulos_Perfil", 14, 5, "Proportion8Amount", "", "", True, True, False, "units", ""))
        columns.Add(NewGridColumn("Cantidad_Descontar_Proporcion_9", "Articulos_Perfil", 14, 5, "Proportion9Amount", "", "", True, True, False, "units", ""))
        ' The descriptions for groups 2 to 9 repeat the 40 that the length pass sets as MaxLength
        ' for Proportion1Description to Proportion9Description.
        columns.Add(NewGridColumn("Descripcion_Proporcion_2", "Articulos_Perfil", 40, 0, "Proportion2Description", "", "", True, True, False, "text", ""))
        columns.Add(NewGridColumn("Descripcion_Proporcion_3", "Articulos_Perfil", 40, 0, "Proportion3Description", "", "", True, True, False, "text", ""))
        columns.Add(NewGridColumn("Descripcion_Proporcion_4", "Articulos_Perfil", 40, 0, "Proportion4Description", "", "", True, True, False, "text", ""))
        columns.Add(NewGridColumn("Descripcion_Proporcion_5", "Articulos_Perfil", 40, 0, "Proportion5Description", "", "", True, True, False, "text", ""))
        columns.Add(NewGridColumn("Descripcion_Proporcion_6", "Articulos_Perfil", 40, 0, "Proportion6Description", "", "", True, True, False, "text", ""))
        columns.Add(NewGridColumn("Descripcion_Proporcion_7", "Articulos_Perfil", 40, 0, "Proportion7Description", "", "", True, True, False, "text", ""))
        columns.Add(NewGridColumn("Descripcion_Proporcion_8", "Articulos_Perfil", 40, 0, "Proportion8Description", "", "", True, True, False, "text", ""))
        columns.Add(NewGridColumn("Descripcion_Proporcion_9", "Articulos_Perfil", 40, 0, "Proportion9Description", "", "", True, True, False, "text", ""))
        ' There are forty price columns, five prices for each of the eight groups 2 to 9. The
        ' first argument puts the price index first (PVP{p}_Proporcion_{g}) while the key puts the
        ' group first (Proportion{g}Price{p}). Later passes use the key form. For example,
        ' PVP2_Proporcion_3 is looked up as Proportion3Price2.
        columns.Add(NewGridColumn("PVP1_Proporcion_2", "Articulos_Perfil", 14, 5, "Proportion2Price1", "", "", True, True, False, "price", ""))
        columns.Add(NewGridColumn("PVP2_Proporcion_2", "Articulos_Perfil", 14, 5, "Proportion2Price2", "", "", True, True, False, "price", ""))
        columns.Add(NewGridColumn("PVP3_Proporcion_2", "Articulos_Perfil", 14, 5, "Proportion2Price3", "", "", True, True, False, "price", ""))
        columns.Add(NewGridColumn("PVP4_Proporcion_2", "Articulos_Perfil", 14, 5, "Proportion2Price4", "", "", True, True, False, "price", ""))
        columns.Add(NewGridColumn("PVP5_Proporcion_2", "Articulos_Perfil", 14, 5, "Proportion2Price5", "", "", True, True, False, "price", ""))
        columns.Add(NewGridColumn("PVP1_Proporcion_3", "Articulos_Perfil", 14, 5, "Proportion3Price1", "", "", True, True, False, "price", ""))
        columns.Add(NewGridColumn("PVP2_Proporcion_3", "Articulos_Perfil", 14, 5, "Proportion3Price2", "", "", True, True, False, "price", ""))
        columns.Add(NewGridColumn("PVP3_Proporcion_3", "Articulos_Perfil", 14, 5, "Proportion3Price3", "", "", True, True, False, "price", ""))
        columns.Add(NewGridColumn("PVP4_Proporcion_3", "Articulos_Perfil", 14, 5, "Proportion3Price4", "", "", True, True, False, "price", ""))
        columns.Add(NewGridColumn("PVP5_Proporcion_3", "Articulos_Perfil", 14, 5, "Proportion3Price5", "", "", True, True, False, "price", ""))
        columns.Add(NewGridColumn("PVP1_Proporcion_4", "Articulos_Perfil", 14, 5, "Proportion4Price1", "", "", True, True, False, "price", ""))
        columns.Add(NewGridColumn("PVP2_Proporcion_4", "Articulos_Perfil", 14, 5, "Proportion4Price2", "", "", True, True, False, "price", ""))
        columns.Add(NewGridColumn("PVP3_Proporcion_4", "Articulos_Perfil", 14, 5, "Proportion4Price3", "", "", True, True, False, "price", ""))
        columns.Add(NewGridColumn("PVP4_Proporcion_4", "Articulos_Perfil", 14, 5, "Proportion4Price4", "", "", True, True, False, "price", ""))
        columns.Add(NewGridColumn("PVP5_Proporcion_4", "Articulos_Perfil", 14, 5, "Proportion4Price5", "", "", True, True, False, "price", ""))
        columns.Add(NewGridColumn("PVP1_Proporcion_5", "Articulos_Perfil", 14, 5, "Proportion5Price1", "", "", True, True, False, "price", ""))
        columns.Add(NewGridColumn("PVP2_Proporcion_5", "Articulos_Perfil", 14, 5, "Proportion5Price2", "", "", True, True, False, "price", ""))
        columns.Add(NewGridColumn("PVP3_Proporcion_5", "Articulos_Perfil", 14, 5, "Proportion5Price3", "", "", True, True, False, "price", ""))
        columns.Add(NewGridColumn("PVP4_Proporcion_5", "Articulos_Perfil", 14, 5, "Proportion5Price4", "", "", True, True, False, "price", ""))
        columns.Add(NewGridColumn("PVP5_Proporcion_5", "Articulos_Perfil", 14, 5, "Proportion5Price5", "", "", True, True, False, "price", ""))
        columns.Add(NewGridColumn("PVP1_Proporcion_6", "Articulos_Perfil", 14, 5, "Proportion6Price1", "", "", True, True, False, "price", ""))
        columns.Add(NewGridColumn("PVP2_Proporcion_6", "Articulos_Perfil", 14, 5, "Proportion6Price2", "", "", True, True, False, "price", ""))
        columns.Add(NewGridColumn("PVP3_Proporcion_6", "Articulos_Perfil", 14, 5, "Proportion6Price3", "", "", True, True, False, "price", ""))
        columns.Add(NewGridColumn("PVP4_Proporcion_6", "Articulos_Perfil", 14, 5, "Proportion6Price4", "", "", True, True, False, "price", ""))
        columns.Add(NewGridColumn("PVP5_Proporcion_6", "Articulos_Perfil", 14, 5, "Proportion6Price5", "", "", True, True, False, "price", ""))
        columns.Add(NewGridColumn("PVP1_Proporcion_7", "Articulos_Perfil", 14, 5, "Proportion7Price1", "", "", True, True, False, "price", ""))
        columns.Add(NewGridColumn("PVP2_Proporcion_7", "Articulos_Perfil", 14, 5, "Proportion7Price2", "", "", True, True, False, "price", ""))
        columns.Add(NewGridColumn("PVP3_Proporcion_7", "Articulos_Perfil", 14, 5, "Proportion7Price3", "", "", True, True, False, "price", ""))
        columns.Add(NewGridColumn("PVP4_Proporcion_7", "Articulos_Perfil", 14, 5, "Proportion7Price4", "", "", True, True, False, "price", ""))
        columns.Add(NewGridColumn("PVP5_Proporcion_7", "Articulos_Perfil", 14, 5, "Proportion7Price5", "", "", True, True, False, "price", ""))
        columns.Add(NewGridColumn("PVP1_Proporcion_8", "Articulos_Perfil", 14, 5, "Proportion8Price1", "", "", True, True, False, "price", ""))
        columns.Add(NewGridColumn("PVP2_Proporcion_8", "Articulos_Perfil", 14, 5, "Proportion8Price2", "", "", True, True, False, "price", ""))
        columns.Add(NewGridColumn("PVP3_Proporcion_8", "Articulos_Perfil", 14, 5, "Proportion8Price3", "", "", True, True, False, "price", ""))
        columns.Add(NewGridColumn("PVP4_Proporcion_8", "Articulos_Perfil", 14, 5, "Proportion8Price4", "", "", True, True, False, "price", ""))
        columns.Add(NewGridColumn("PVP5_Proporcion_8", "Articulos_Perfil", 14, 5, "Proportion8Price5", "", "", True, True, False, "price", ""))
        columns.Add(NewGridColumn("PVP1_Proporcion_9", "Articulos_Perfil", 14, 5, "Proportion9Price1", "", "", True, True, False, "price", ""))
        columns.Add(NewGridColumn("PVP2_Proporcion_9", "Articulos_Perfil", 14, 5, "Proportion9Price2", "", "", True, True, False, "price", ""))
        columns.Add(NewGridColumn("PVP3_Proporcion_9", "Articulos_Perfil", 14, 5, "Proportion9Price3", "", "", True, True, False, "price", ""))
        columns.Add(NewGridColumn("PVP4_Proporcion_9", "Articulos_Perfil", 14, 5, "Proportion9Price4", "", "", True, True, False, "price", ""))
        columns.Add(NewGridColumn("PVP5_Proporcion_9", "Articulos_Perfil", 14, 5, "Proportion9Price5", "", "", True, True, False, "price", ""))
        ' Each PLU column passes the same 1 into its relational string. The last field names the
        ' matching Proportion{g}PluDiscountDescription key, and those companions are created just
        ' after this block. All eight references must stay in step with those eight keys.
        columns.Add(NewGridColumn("PLU_Descontar_Proporcion_2", "Articulos_Perfil", 13, 0, "Proportion2PluDiscount", "", "", True, True, False, String.Format("relacional|Codigo|{0}|Descripcion|Proportion2PluDiscountDescription", 1), ""))
        columns.Add(NewGridColumn("PLU_Descontar_Proporcion_3", "Articulos_Perfil", 13, 0, "Proportion3PluDiscount", "", "", True, True, False, String.Format("relacional|Codigo|{0}|Descripcion|Proportion3PluDiscountDescription", 1), ""))
        columns.Add(NewGridColumn("PLU_Descontar_Proporcion_4", "Articulos_Perfil", 13, 0, "Proportion4PluDiscount", "", "", True, True, False, String.Format("relacional|Codigo|{0}|Descripcion|Proportion4PluDiscountDescription", 1), ""))
        columns.Add(NewGridColumn("PLU_Descontar_Proporcion_5", "Articulos_Perfil", 13, 0, "Proportion5PluDiscount", "", "", True, True, False, String.Format("relacional|Codigo|{0}|Descripcion|Proportion5PluDiscountDescription", 1), ""))
        columns.Add(NewGridColumn("PLU_Descontar_Proporcion_6", "Articulos_Perfil", 13, 0, "Proportion6PluDiscount", "", "", True, True, False, String.Format("relacional|Codigo|{0}|Descripcion|Proportion6PluDiscountDescription", 1), ""))
        columns.Add(NewGridColumn("PLU_Descontar_Proporcion_7", "Articulos_Perfil", 13, 0, "Proportion7PluDiscount", "", "", True, True, False, String.Format("relacional|Codigo|{0}|Descripcion|Proportion7PluDiscountDescription", 1), ""))
        columns.Add(NewGridColumn("PLU_Descontar_Proporcion_8", "Articulos_Perfil", 13, 0, "Proportion8PluDiscount", "", "", True, True, False, String.Format("relacional|Codigo|{0}|Descripcion|Proportion8PluDiscountDescription", 1), ""))
        columns.Add(NewGridColumn("PLU_Descontar_Proporcion_9", "Articulos_Perfil", 13, 0, "Proportion9PluDiscount", "", "", True, True, False, String.Format("relacional|Codigo|{0}|Descripcion|Proportion9PluDiscountDescription", 1), ""))
        ' These eight companions carry the keys named by the PLU relational strings, with all
        ' three flags False. Unlike the department and maxiscreen companions, their second
        ' argument is "Articulos_Perfil".
        columns.Add(NewGridColumn("Descripcion", "Articulos_Perfil", 40, 0, "Proportion2PluDiscountDescription", "", "", False, False, False, "", ""))
        columns.Add(NewGridColumn("Descripcion", "Articulos_Perfil", 40, 0, "Proportion3PluDiscountDescription", "", "", False, False, False, "", ""))
        columns.Add(NewGridColumn("Descripcion", "Articulos_Perfil", 40, 0, "Proportion4PluDiscountDescription", "", "", False, False, False, "", ""))
        columns.Add(NewGridColumn("Descripcion", "Articulos_Perfil", 40, 0, "Proportion5PluDiscountDescription", "", "", False, False, False, "", ""))
        columns.Add(NewGridColumn("Descripcion", "Articulos_Perfil", 40, 0, "Proportion6PluDiscountDescription", "", "", False, False, False, "", ""))
        columns.Add(NewGridColumn("Descripcion", "Articulos_Perfil", 40, 0, "Proportion7PluDiscountDescription", "", "", False, False, False, "", ""))
        columns.Add(NewGridColumn("Descripcion", "Articulos_Perfil", 40, 0, "Proportion8PluDiscountDescription", "", "", False, False, False, "", ""))
        columns.Add(NewGridColumn("Descripcion", "Articulos_Perfil", 40, 0, "Proportion9PluDiscountDescription", "", "", False, False, False, "", ""))
        ' This is the last column created unconditionally. It later receives display position 119,
        ' the highest position used when the package feature is off.
        columns.Add(NewGridColumn("AplicarDtosDelArticuloEn_Proporciones", "Articulos_Perfil", 0, 0, "ApplyDiscountsInProp", "", "", True, True, False, "checkbox", ""))

        ' This is the only place the six package-feature columns are created. The caption,
        ' position and width passes each call IsPackageFeatureEnabled() again before using these
        ' keys. If the call returned False here but True later, those passes would look up keys
        ' that were never added. Any new column of this kind must be added in all four guarded
        ' blocks.
        If AppConfiguration.IsPackageFeatureEnabled() Then
            ' The three sale prices keep the 14, 5 pair and, unlike the combination and proportion
            ' columns, are created with the third flag True. They are outside the hiding block.
            columns.Add(NewGridColumn("Precio_Rebajas1", "Articulos_Perfil", 14, 5, "TyC_SalesPrice1", "", "", True, True, True, "price", ""))
            columns.Add(NewGridColumn("Precio_Rebajas2", "Articulos_Perfil", 14, 5, "TyC_SalesPrice2", "", "", True, True, True, "price", ""))
            columns.Add(NewGridColumn("Precio_Rebajas3", "Articulos_Perfil", 14, 5, "TyC_SalesPrice3", "", "", True, True, True, "price", ""))
            ' The sale-discount columns pass 5, 2 instead of the 14, 5 used by Dct1 to Dct5,
            ' although they share the "discount" type.
            columns.Add(NewGridColumn("Dto_Rebajas1", "Articulos_Perfil", 5, 2, "TyC_DtoSalesPrice1", "", "", True, True, True, "discount", ""))
            columns.Add(NewGridColumn("Dto_Rebajas2", "Articulos_Perfil", 5, 2, "TyC_DtoSalesPrice2", "", "", True, True, True, "discount", ""))
            columns.Add(NewGridColumn("Dto_Rebajas3", "Articulos_Perfil", 5, 2, "TyC_DtoSalesPrice3", "", "", True, True, True, "discount", ""))
        End If

        ' Inside this block, .Columns refers to result.Columns, the same dictionary held in the
        ' local columns variable. Every indexer call below depends on the key having been added
        ' above.
        With result
            ' Define las cabeceras de columnas.
            .Columns("ArtCode").Header.Caption = Traducs.Traducs.Traduc(1)
            ' ArtDescription, the department and maxiscreen description companions, and the eight
            ' PLU description companions all take their caption from Traduc(51), so they show the
            ' same header text.
            .Columns("ArtDescription").Header.Caption = Traducs.Traducs.Traduc(51)
            ' These price captions append a literal suffix with &, not String.Format. The
            ' translated text is used as it stands, and any braces in it appear unchanged. For
            ' example, Price3 becomes the translation followed by " 3".
            .Columns("Price1").Header.Caption = Traducs.Traducs.Traduc(2837) & " 1"
            .Columns("Price2").Header.Caption = Traducs.Traducs.Traduc(2837) & " 2"
            .Columns("Price3").Header.Caption = Traducs.Traducs.Traduc(2837) & " 3"
            .Columns("Price4").Header.Caption = Traducs.Traducs.Traduc(2837) & " 4"
            .Columns("Price5").Header.Caption = Traducs.Traducs.Traduc(2837) & " 5"
            ' The five discount captions are fixed literals and do not go through the translation
            ' lookup.
            .Columns("Dct1").Header.Caption = "DTO.1"
            .Columns("Dct2").Header.Caption = "DTO.2"
            .Columns("Dct3").Header.Caption = "DTO.3"
            .Columns("Dct4").Header.Caption = "DTO.4"
            .Columns("Dct5").Header.Caption = "DTO.5"
            ' Both tax captions come from the general parameters, not from a translation. TAVPer
            ' prefixes a "%", so a short name of "IVA" gives the headers "IVA" and "%IVA".
            .Columns("TAVCode").Header.Caption = AppState.GeneralParams.Nombre_Impuesto_Corto
            .Columns("TAVPer").Header.Caption = "%" & AppState.GeneralParams.Nombre_Impuesto_Corto
            .Columns("GraphDescrip1").Header.Caption = Traducs.Traducs.Traduc(15478) & " 1"
            .Columns("GraphDescrip2").Header.Caption = Traducs.Traducs.Traduc(15478) & " 2"
            .Columns("GraphDescrip3").Header.Caption = Traducs.Traducs.Traduc(15478) & " 3"
            .Columns("AuxPrinters").Header.Caption = Traducs.Traducs.Traduc(15479)
            .Columns("IsCombinable").Header.Caption = Traducs.Traducs.Traduc(22439)
            .Columns("CombinedDescription").Header.Caption = Traducs.Traducs.Traduc(22440)
            ' These headers pass one argument to String.Format, so the template for 22441 can use
            ' {0} for the index 1 to 5. A template referring to {1} would raise a FormatException
            ' here. A template without placeholders would give all five columns the same caption.
            .Columns("CombBasePrice1").Header.Caption = String.Format(Traducs.Traducs.Traduc(22441), 1)
            .Columns("CombBasePrice2").Header.Caption = String.Format(Traducs.Traducs.Traduc(22441), 2)
            .Columns("CombBasePrice3").Header.Caption = String.Format(Traducs.Traducs.Traduc(22441), 3)
            .Columns("CombBasePrice4").Header.Caption = String.Format(Traducs.Traducs.Traduc(22441), 4)
            .Columns("CombBasePrice5").Header.Caption = String.Format(Traducs.Traducs.Traduc(22441), 5)
            .Columns("CombAuxPrice1").Header.Caption = String.Format(Traducs.Traducs.Traduc(22442), 1)
            .Columns("CombAuxPrice2").Header.Caption = String.Format(Traducs.Traducs.Traduc(22442), 2)
            .Columns("CombAuxPrice3").Header.Caption = String.Format(Traducs.Traducs.Traduc(22442), 3)
            .Columns("CombAuxPrice4").Header.Caption = String.Format(Traducs.Traducs.Traduc(22442), 4)
            .Columns("CombAuxPrice5").Header.Caption = String.Format(Traducs.Traducs.Traduc(22442), 5)
            ' The remaining combination headers are plain translation lookups with no formatting.
            ' The two relational companions reuse Traduc(51) rather than a caption of their own.
            .Columns("ActivateAlwaysCombined").Header.Caption = Traducs.Traducs.Traduc(22443)
            .Columns("MandatoryCombined").Header.Caption = Traducs.Traducs.Traduc(22444)
            .Columns("CombinedAssocType").Header.Caption = Traducs.Traducs.Traduc(22445)
            .Columns("CombinedDepartmentAssoc").Header.Caption = Traducs.Traducs.Traduc(22446)
            .Columns("CombinedDepartmentAssocDescription").Header.Caption = Traducs.Traducs.Traduc(51)
            .Columns("CombinedMaxiscreenAssoc").Header.Caption = Traducs.Traducs.Traduc(22447)
            .Columns("CombinedMaxiscreenAssocDescription").Header.Caption = Traducs.Traducs.Traduc(51)
            .Columns("ApplyDiscountsInComb").Header.Caption = Traducs.Traducs.Traduc(22448)
            .Columns("Proportion1Description").Header.Caption = String.Format(Traducs.Traducs.Traduc(22449), 1) 'se ve sólo la 1
            ' Numbering starts at 2 because proportion 1 has no Active column. Each template
            ' receives the group number as {0}, so Proportion5Active formats 22450 with 5.
            .Columns("Proportion2Active").Header.Caption = String.Format(Traducs.Traducs.Traduc(22450), 2)
            .Columns("Proportion3Active").Header.Caption = String.Format(Traducs.Traducs.Traduc(22450), 3)
            .Columns("Proportion4Active").Header.Caption = String.Format(Traducs.Traducs.Traduc(22450), 4)
            .Columns("Proportion5Active").Header.Caption = String.Format(Traducs.Traducs.Traduc(22450), 5)
            .Columns("Proportion6Active").Header.Caption = String.Format(Traducs.Traducs.Traduc(22450), 6)
            .Columns("Proportion7Active").Header.Caption = String.Format(Traducs.Traducs.Traduc(22450), 7)
            .Columns("Proportion8Active").Header.Caption = String.Format(Traducs.Traducs.Traduc(22450), 8)
            .Columns("Proportion9Active").Header.Caption = String.Format(Traducs.Traducs.Traduc(22450), 9)
            ' The Amount and Description headers follow the same one-argument pattern, with
            ' templates 22451 and 22449. Proportion1Description uses 22449 with 1, so all nine
            ' descriptions share one template.
            .Columns("Proportion2Amount").Header.Caption = String.Format(Traducs.Traducs.Traduc(22451), 2)
            .Columns("Proportion3Amount").Header.Caption = String.Format(Traducs.Traducs.Traduc(22451), 3)
            .Columns("Proportion4Amount").Header.Caption = String.Format(Traducs.Traducs.Traduc(22451), 4)
            .Columns("Proportion5Amount").Header.Caption = String.Format(Traducs.Traducs.Traduc(22451), 5)
            .Columns("Proportion6Amount").Header.Caption = String.Format(Traducs.Traducs.Traduc(22451), 6)
            .Columns("Proportion7Amount").Header.Caption = String.Format(Traducs.Traducs.Traduc(22451), 7)
            .Columns("Proportion8Amount").Header.Caption = String.Format(Traducs.Traducs.Traduc(22451), 8)
            .Columns("Proportion9Amount").Header.Caption = String.Format(Traducs.Traducs.Traduc(22451), 9)
            .Columns("Proportion2Description").Header.Caption = String.Format(Traducs.Traducs.Traduc(22449), 2)
            .Columns("Proportion3Description").Header.Caption = String.Format(Traducs.Traducs.Traduc(22449), 3)
            .Columns("Proportion4Description").Header.Caption = String.Format(Traducs.Traducs.Traduc(22449), 4)
            .Columns("Proportion5Description").Header.Caption = String.Format(Traducs.Traducs.Traduc(22449), 5)
            .Columns("Proportion6Description").Header.Caption = String.Format(Traducs.Traducs.Traduc(22449), 6)
            .Columns("Proportion7Description").Header.Caption = String.Format(Traducs.Traducs.Traduc(22449), 7)
            .Columns("Proportion8Description").Header.Caption = String.Format(Traducs.Traducs.Traduc(22449), 8)
            .Columns("Proportion9Description").Header.Caption = String.Format(Traducs.Traducs.Traduc(22449), 9)
            ' Each of these forty headers passes two arguments: the price index as {0} and the
            ' group number as {1}. This is the reverse of the key's group-then-price order.
            ' Proportion3Price2 therefore formats 22452 with 2 and 3.
            .Columns("Proportion2Price1").Header.Caption = String.Format(Traducs.Traducs.Traduc(22452), 1, 2)
            .Columns("Proportion2Price2").Header.Caption = String.Format(Traducs.Traducs.Traduc(22452), 2, 2)
            .Columns("Proportion2Price3").Header.Caption = String.Format(Traducs.Traducs.Traduc(22452), 3, 2)
            .Columns("Proportion2Price4").Header.Caption = String.Format(Traducs.Traducs.Traduc(22452), 4, 2)
            .Columns("Proportion2Price5").Header.Caption = String.Format(Traducs.Traducs.Traduc(22452), 5, 2)
            .Columns("Proportion3Price1").Header.Caption = String.Format(Traducs.Traducs.Traduc(22452), 1, 3)
            .Columns("Proportion3Price2").Header.Caption = String.Format(Traducs.Traducs.Traduc(22452), 2, 3)
            .Columns("Proportion3Price3").Header.Caption = String.Format(Traducs.Traducs.Traduc(22452), 3, 3)
            .Columns("Proportion3Price4").Header.Caption = String.Format(Traducs.Traducs.Traduc(22452), 4, 3)
            .Columns("Proportion3Price5").Header.Caption = String.Format(Traducs.Traducs.Traduc(22452), 5, 3)
            .Columns("Proportion4Price1").Header.Caption = String.Format(Traducs.Traducs.Traduc(22452), 1, 4)
            .Columns("Proportion4Price2").Header.Caption = String.Format(Traducs.Traducs.Traduc(22452), 2, 4)
            .Columns("Proportion4Price3").Header.Caption = String.Format(Traducs.Traducs.Traduc(22452), 3, 4)
            .Columns("Proportion4Price4").Header.Caption = String.Format(Traducs.Traducs.Traduc(22452), 4, 4)
            .Columns("Proportion4Price5").Header.Caption = String.Format(Traducs.Traducs.Traduc(22452), 5, 4)
            .Columns("Proportion5Price1").Header.Caption = String.Format(Traducs.Traducs.Traduc(22452), 1, 5)
            .Columns("Proportion5Price2").Header.Caption = String.Format(Traducs.Traducs.Traduc(22452), 2, 5)
            .Columns("Proportion5Price3").Header.Caption = String.Format(Traducs.Traducs.Traduc(22452), 3, 5)
            .Columns("Proportion5Price4").Header.Caption = String.Format(Traducs.Traducs.Traduc(22452), 4, 5)
            .Columns("Proportion5Price5").Header.Caption = String.Format(Traducs.Traducs.Traduc(22452), 5, 5)
            .Columns("Proportion6Price1").Header.Caption = String.Format(Traducs.Traducs.Traduc(22452), 1, 6)
            .Columns("Proportion6Price2").Header.Caption = String.Format(Traducs.Traducs.Traduc(22452), 2, 6)
            .Columns("Proportion6Price3").Header.Caption = String.Format(Traducs.Traducs.Traduc(22452), 3, 6)
            .Columns("Proportion6Price4").Header.Caption = String.Format(Traducs.Traducs.Traduc(22452), 4, 6)
            .Columns("Proportion6Price5").Header.Caption = String.Format(Traducs.Traducs.Traduc(22452), 5, 6)
            .Columns("Proportion7Price1").Header.Caption = String.Format(Traducs.Traducs.Traduc(22452), 1, 7)
            .Columns("Proportion7Price2").Header.Caption = String.Format(Traducs.Traducs.Traduc(22452), 2, 7)
            .Columns("Proportion7Price3").Header.Caption = String.Format(Traducs.Traducs.Traduc(22452), 3, 7)
            .Columns("Proportion7Price4").Header.Caption = String.Format(Traducs.Traducs.Traduc(22452), 4, 7)
            .Columns("Proportion7Price5").Header.Caption = String.Format(Traducs.Traducs.Traduc(22452), 5, 7)
            .Columns("Proportion8Price1").Header.Caption = String.Format(Traducs.Traducs.Traduc(22452), 1, 8)
            .Columns("Proportion8Price2").Header.Caption = String.Format(Traducs.Traducs.Traduc(22452), 2, 8)
            .Columns("Proportion8Price3").Header.Caption = String.Format(Traducs.Traducs.Traduc(22452), 3, 8)
            .Columns("Proportion8Price4").Header.Caption = String.Format(Traducs.Traducs.Traduc(22452), 4, 8)
            .Columns("Proportion8Price5").Header.Caption = String.Format(Traducs.Traducs.Traduc(22452), 5, 8)
            .Columns("Proportion9Price1").Header.Caption = String.Format(Traducs.Traducs.Traduc(22452), 1, 9)
            .Columns("Proportion9Price2").Header.Caption = String.Format(Traducs.Traducs.Traduc(22452), 2, 9)
            .Columns("Proportion9Price3").Header.Caption = String.Format(Traducs.Traducs.Traduc(22452), 3, 9)
            .Columns("Proportion9Price4").Header.Caption = String.Format(Traducs.Traducs.Traduc(22452), 4, 9)
            .Columns("Proportion9Price5").Header.Caption = String.Format(Traducs.Traducs.Traduc(22452), 5, 9)
            ' The PLU headers format 22453 with the group number 2 to 9, while their companion
            ' descriptions below all reuse Traduc(51).
            .Columns("Proportion2PluDiscount").Header.Caption = String.Format(Traducs.Traducs.Traduc(22453), 2)
            .Columns("Proportion3PluDiscount").Header.Caption = String.Format(Traducs.Traducs.Traduc(22453), 3)
            .Columns("Proportion4PluDiscount").Header.Caption = String.Format(Traducs.Traducs.Traduc(22453), 4)
            .Columns("Proportion5PluDiscount").Header.Caption = String.Format(Traducs.Traducs.Traduc(22453), 5)
            .Columns("Proportion6PluDiscount").Header.Caption = String.Format(Traducs.Traducs.Traduc(22453), 6)
            .Columns("Proportion7PluDiscount").Header.Caption = String.Format(Traducs.Traducs.Traduc(22453), 7)
            .Columns("Proportion8PluDiscount").Header.Caption = String.Format(Traducs.Traducs.Traduc(22453), 8)
            .Columns("Proportion9PluDiscount").Header.Caption = String.Format(Traducs.Traducs.Traduc(22453), 9)
            .Columns("Proportion2PluDiscountDescription").Header.Caption = Traducs.Traducs.Traduc(51)
            .Columns("Proportion3PluDiscountDescription").Header.Caption = Traducs.Traducs.Traduc(51)
            .Columns("Proportion4PluDiscountDescription").Header.Caption = Traducs.Traducs.Traduc(51)
            .Columns("Proportion5PluDiscountDescription").Header.Caption = Traducs.Traducs.Traduc(51)
            .Columns("Proportion6PluDiscountDescription").Header.Caption = Traducs.Traducs.Traduc(51)
            .Columns("Proportion7PluDiscountDescription").Header.Caption = Traducs.Traducs.Traduc(51)
            .Columns("Proportion8PluDiscountDescription").Header.Caption = Traducs.Traducs.Traduc(51)
            .Columns("Proportion9PluDiscountDescription").Header.Caption = Traducs.Traducs.Traduc(51)
            .Columns("ApplyDiscountsInProp").Header.Caption = Traducs.Traducs.Traduc(22454)
            ' This repeats the package-feature check so the caption pass only touches the six keys
            ' when they were created. Each sale-price and sale-discount template receives its
            ' index 1 to 3 as {0}.
            If AppConfiguration.IsPackageFeatureEnabled() Then
                .Columns("TyC_SalesPrice1").Header.Caption = String.Format(Traducs.Traducs.Traduc(22455), 1)
                .Columns("TyC_SalesPrice2").Header.Caption = String.Format(Traducs.Traducs.Traduc(22455), 2)
                .Columns("TyC_SalesPrice3").Header.Caption = String.Format(Traducs.Traducs.Traduc(22455), 3)
                .Columns("TyC_DtoSalesPrice1").Header.Caption = String.Format(Traducs.Traducs.Traduc(22456), 1)
                .Columns("TyC_DtoSalesPrice2").Header.Caption = String.Format(Traducs.Traducs.Traduc(22456), 2)
                .Columns("TyC_DtoSalesPrice3").Header.Caption = String.Format(Traducs.Traducs.Traduc(22456), 3)
            End If

            ' Define ordenación de columnas.
            Dim visiblePos As Integer = -1
            ' The counter starts at -1 and is incremented before each assignment, so ArtCode gets
            ' position 0, ArtDescription 1 and Price1 2. Each position depends only on how many
            ' lines come before it. Inserting or removing a line shifts every later column by one.
            visiblePos += 1 : .Columns("ArtCode").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("ArtDescription").Header.VisiblePosition = visiblePos
            ' Prices and discounts alternate here: Price1 is 2, Dct1 3, Price2 4, and so on up to
            ' Dct5 at 11. This differs from the creation order, which put all five prices before
            ' all five discounts.
            visiblePos += 1 : .Columns("Price1").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("Dct1").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("Price2").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("Dct2").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("Price3").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("Dct3").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("Price4").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("Dct4").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("Price5").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("Dct5").Header.VisiblePosition = visiblePos
            ' TAVCode (12) is placed next to TAVPer (13), its relational companion. The three
            ' graphic descriptions follow at 14 to 16 and AuxPrinters at 17.
            visiblePos += 1 : .Columns("TAVCode").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("TAVPer").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("GraphDescrip1").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("GraphDescrip2").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("GraphDescrip3").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("AuxPrinters").Header.VisiblePosition = visiblePos
            ' The combination columns take positions 18 to 37, ending with ApplyDiscountsInComb.
            ' Each relational column sits directly before its description companion:
            ' CombinedDepartmentAssoc at 33 with its description at 34, and
            ' CombinedMaxiscreenAssoc at 35 with its description at 36.
            visiblePos += 1 : .Columns("IsCombinable").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("CombinedDescription").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("CombBasePrice1").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("CombBasePrice2").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("CombBasePrice3").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("CombBasePrice4").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("CombBasePrice5").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("CombAuxPrice1").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("CombAuxPrice2").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("CombAuxPrice3").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("CombAuxPrice4").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("CombAuxPrice5").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("ActivateAlwaysCombined").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("MandatoryCombined").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("CombinedAssocType").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("CombinedDepartmentAssoc").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("CombinedDepartmentAssocDescription").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("CombinedMaxiscreenAssoc").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("CombinedMaxiscreenAssocDescription").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("ApplyDiscountsInComb").Header.VisiblePosition = visiblePos
            ' Proportion1Description takes position 38. Each following group has ten columns, so
            ' group g starts at 39 + 10 × (g − 2). That places group 2 at 39, group 5 at 69 and
            ' group 9 at 109 to 118.
            visiblePos += 1 : .Columns("Proportion1Description").Header.VisiblePosition = visiblePos
            ' Within each group the order is Active, Description, Amount, Price1 to Price5,
            ' PluDiscount and PluDiscountDescription, so each PLU column sits directly before its
            ' companion. Creation grouped these by kind, which is why every group is listed out
            ' here.
            visiblePos += 1 : .Columns("Proportion2Active").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("Proportion2Description").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("Proportion2Amount").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("Proportion2Price1").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("Proportion2Price2").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("Proportion2Price3").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("Proportion2Price4").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("Proportion2Price5").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("Proportion2PluDiscount").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("Proportion2PluDiscountDescription").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("Proportion3Active").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("Proportion3Description").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("Proportion3Amount").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("Proportion3Price1").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("Proportion3Price2").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("Proportion3Price3").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("Proportion3Price4").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("Proportion3Price5").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("Proportion3PluDiscount").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("Proportion3PluDiscountDescription").Header.VisiblePosition = visiblePos
            ' Group 4 fills positions 59 to 68, following the same ten-column layout as group 2.
            visiblePos += 1 : .Columns("Proportion4Active").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("Proportion4Description").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("Proportion4Amount").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("Proportion4Price1").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("Proportion4Price2").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("Proportion4Price3").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("Proportion4Price4").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("Proportion4Price5").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("Proportion4PluDiscount").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("Proportion4PluDiscountDescription").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("Proportion5Active").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("Proportion5Description").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("Proportion5Amount").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("Proportion5Price1").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("Proportion5Price2").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("Proportion5Price3").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("Proportion5Price4").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("Proportion5Price5").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("Proportion5PluDiscount").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("Proportion5PluDiscountDescription").Header.VisiblePosition = visiblePos
            ' Group 6 fills positions 79 to 88.
            visiblePos += 1 : .Columns("Proportion6Active").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("Proportion6Description").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("Proportion6Amount").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("Proportion6Price1").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("Proportion6Price2").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("Proportion6Price3").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("Proportion6Price4").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("Proportion6Price5").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("Proportion6PluDiscount").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("Proportion6PluDiscountDescription").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("Proportion7Active").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("Proportion7Description").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("Proportion7Amount").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("Proportion7Price1").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("Proportion7Price2").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("Proportion7Price3").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("Proportion7Price4").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("Proportion7Price5").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("Proportion7PluDiscount").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("Proportion7PluDiscountDescription").Header.VisiblePosition = visiblePos
            ' Group 8 fills positions 99 to 108.
            visiblePos += 1 : .Columns("Proportion8Active").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("Proportion8Description").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("Proportion8Amount").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("Proportion8Price1").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("Proportion8Price2").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("Proportion8Price3").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("Proportion8Price4").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("Proportion8Price5").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("Proportion8PluDiscount").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("Proportion8PluDiscountDescription").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("Proportion9Active").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("Proportion9Description").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("Proportion9Amount").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("Proportion9Price1").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("Proportion9Price2").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("Proportion9Price3").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("Proportion9Price4").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("Proportion9Price5").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("Proportion9PluDiscount").Header.VisiblePosition = visiblePos
            visiblePos += 1 : .Columns("Proportion9PluDiscountDescription").Header.VisiblePosition = visiblePos
            ' ApplyDiscountsInProp takes position 119, the last unconditional position. Without
            ' the package feature the positions run continuously from 0 to 119.
            visiblePos += 1 : .Columns("ApplyDiscountsInProp").Header.VisiblePosition = visiblePos
            ' The six package-feature columns are placed after every other column, at 120 to 125.
            ' Turning the feature on or off changes no other column's position.
            If AppConfiguration.IsPackageFeatureEnabled() Then
                visiblePos += 1 : .Columns("TyC_SalesPrice1").Header.VisiblePosition = visiblePos
                visiblePos += 1 : .Columns("TyC_SalesPrice2").Header.VisiblePosition = visiblePos
                visiblePos += 1 : .Columns("TyC_SalesPrice3").Header.VisiblePosition = visiblePos
                visiblePos += 1 : .Columns("TyC_DtoSalesPrice1").Header.VisiblePosition = visiblePos
                visiblePos += 1 : .Columns("TyC_DtoSalesPrice2").Header.VisiblePosition = visiblePos
                visiblePos += 1 : .Columns("TyC_DtoSalesPrice3").Header.VisiblePosition = visiblePos
            End If

            ' Define las anchuras de columnas / grid.
            .Columns("ArtCode").Width = 100
            ' Widths are set by key with no running value, so the order of this pass does not
            ' matter, unlike the position pass. The five base prices use 60, while combination,
            ' proportion and sale prices use 70.
            .Columns("ArtDescription").Width = 250
            .Columns("Price1").Width = 60
            .Columns("Price2").Width = 60
            .Columns("Price3").Width = 60
            .Columns("Price4").Width = 60
            .Columns("Price5").Width = 60
            .Columns("TAVCode").Width = 60
            .Columns("TAVPer").Width = 60
            .Columns("GraphDescrip1").Width = 102
            .Columns("GraphDescrip2").Width = 102
            .Columns("GraphDescrip3").Width = 102
            ' AuxPrinters is the only column that also gets a MaxLength and a CharacterCasing in
            ' the width pass. The 25 matches the value passed when it was created.
            .Columns("AuxPrinters").Width = 120
            .Columns("AuxPrinters").MaxLength = 25
            .Columns("AuxPrinters").CharacterCasing = LantaZa.WebLink_Enums.CharacterCasing.Upper
            ' The discount columns are narrower, at 52. They are set after AuxPrinters here even
            ' though they are displayed right after each price.
            .Columns("Dct1").Width = 52
            .Columns("Dct2").Width = 52
            .Columns("Dct3").Width = 52
            .Columns("Dct4").Width = 52
            .Columns("Dct5").Width = 52
            ' The combination widths run from 70 for prices up to 150 for the two dropdowns. The
            ' relational code columns get 110 and their descriptions 120.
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
            .Columns("MandatoryCombined").Width = 150
            .Columns("CombinedAssocType").Width = 150
            .Columns("CombinedDepartmentAssoc").Width = 110
            .Columns("CombinedDepartmentAssocDescription").Width = 120
            .Columns("CombinedMaxiscreenAssoc").Width = 110
            .Columns("CombinedMaxiscreenAssocDescription").Width = 120
            .Columns("ApplyDiscountsInComb").Width = 130
            ' All Active checkboxes in groups 2 to 9 get width 100.
            .Columns("Proportion2Active").Width = 100
            .Columns("Proportion3Active").Width = 100
            .Columns("Proportion4Active").Width = 100
            .Columns("Proportion5Active").Width = 100
            .Columns("Proportion6Active").Width = 100
            .Columns("Proportion7Active").Width = 100
            .Columns("Proportion7Active").Width = 100
            .Columns("Proportion8Active").Width = 100
            .Columns("Proportion9Active").Width = 100
            ' Amounts are 85 and descriptions 150, including Proportion1Description, for every
            ' group.
            .Columns("Proportion2Amount").Width = 85
            .Columns("Proportion3Amount").Width = 85
            .Columns("Proportion4Amount").Width = 85
            .Columns("Proportion5Amount").Width = 85
            .Columns("Proportion6Amount").Width = 85
            .Columns("Proportion7Amount").Width = 85
            .Columns("Proportion8Amount").Width = 85
            .Columns("Proportion9Amount").Width = 85
            .Columns("Proportion1Description").Width = 150
            .Columns("Proportion2Description").Width = 150
            .Columns("Proportion3Description").Width = 150
            .Columns("Proportion4Description").Width = 150
            .Columns("Proportion5Description").Width = 150
            .Columns("Proportion6Description").Width = 150
            .Columns("Proportion7Description").Width = 150
            .Columns("Proportion8Description").Width = 150
            .Columns("Proportion9Description").Width = 150
            ' The price widths are listed by price index first and then group, unlike the position
            ' pass. All forty are 70, so the order has no effect.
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
            ' The PLU code columns get 110 and their companion descriptions 130, matching the
            ' width of ApplyDiscountsInProp.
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
            ' This repeats the package-feature check. All six columns, including the two sale
            ' discounts, get width 70.
            If AppConfiguration.IsPackageFeatureEnabled() Then
                .Columns("TyC_SalesPrice1").Width = 70
                .Columns("TyC_SalesPrice2").Width = 70
                .Columns("TyC_SalesPrice3").Width = 70
                .Columns("TyC_DtoSalesPrice1").Width = 70
                .Columns("TyC_DtoSalesPrice2").Width = 70
                .Columns("TyC_DtoSalesPrice3").Width = 70
            End If

            ' Define las longitudes de columnas / grid.
            'Lo dejo aquí porque depende de las columnas que existen según país.
            .Columns("ArtDescription").MaxLength = 40
            ' These MaxLength values repeat the third creation argument: 7 for the graphic
            ' descriptions and 40 for the article, combination and proportion descriptions. The
            ' relational description companions get no MaxLength here.
            .Columns("GraphDescrip1").MaxLength = 7
            .Columns("GraphDescrip2").MaxLength = 7
            .Columns("GraphDescrip3").MaxLength = 7
            .Columns("CombinedDescription").MaxLength = 40
            ' All nine proportion descriptions, including group 1, are limited to 40.
            .Columns("Proportion1Description").MaxLength = 40
            .Columns("Proportion2Description").MaxLength = 40
            .Columns("Proportion3Description").MaxLength = 40
            .Columns("Proportion4Description").MaxLength = 40
            .Columns("Proportion5Description").MaxLength = 40
            .Columns("Proportion6Description").MaxLength = 40
            .Columns("Proportion7Description").MaxLength = 40
            .Columns("Proportion8Description").MaxLength = 40
            .Columns("Proportion9Description").MaxLength = 40

            ' Oculta las columnas de combinados y proporciones.
            If IsReducedVersion OrElse IsMobileClient Then
                ' This block runs only when IsReducedVersion or IsMobileClient is True, and OrElse
                ' skips reading IsMobileClient once IsReducedVersion is True. Hidden is only ever
                ' set to True here and never reset, so otherwise each column keeps the Hidden
                ' state it was created with. The graphic descriptions and the package-feature
                ' columns are never hidden by this method.
                .Columns("AuxPrinters").Hidden = True
                ' Every combination column is hidden, together with both relational description
                ' companions, so no description stays visible without its code column.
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
                ' Proportion1Description is hidden together with all the group 2 to 9 columns. The
                ' whole block from position 38 to 119 disappears for these clients.
                .Columns("Proportion1Description").Hidden = True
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
                ' The forty proportion prices are hidden, in the same price-then-group order used
                ' by the width pass.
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
                ' The PLU code columns and their description companions are hidden together, so
                ' each relational pair stays consistent.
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
                ' ApplyDiscountsInProp is the last column hidden. After this, only the base
                ' columns, the graphic descriptions and any package-feature columns remain visible
                ' for reduced or mobile clients.
                .Columns("ApplyDiscountsInProp").Hidden = True
            End If
        End With

    End Sub

End Class
