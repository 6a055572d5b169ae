Imports System.Text.RegularExpressions
Imports BrabeRo.WebLink_Enums

''' <summary>
''' Builds the ORDER BY parts of the web link's article searches: the column of the profile's
''' article search (SeleccionArticulosPerfil, keyed by Cod_Articulo like the profile table
''' Articulos_Perfil) that an ArticleField names, and the direction of an OrderType. The two are
''' joined by the caller as "column direction", followed by its OFFSET/FETCH paging.
''' </summary>
''' <remarks>
''' The members are Shared: the searches hold a SortClauseBuilder field and call through it, and
''' the builder keeps no state.
''' </remarks>
Public Class SortClauseBuilder

    ''' <summary>
    ''' The column an article field is sorted by. The names are the profile article columns the
    ''' export mapping (ArticleOrderMapper.MapArticleToExport) reads each field from; a field that
    ''' is computed rather than stored (a description or percentage looked up from a code) sorts
    ''' by its code. A value that names no field sorts by the article code.
    ''' </summary>
    Public Shared Function Selecc_CampoOrden(ByVal campo As ArticleField) As String
        Select Case campo
            Case ArticleField.ArtCode : Return "Cod_Articulo"
            Case ArticleField.ArtDescription : Return "Descripcion"
            Case ArticleField.DeptCode, ArticleField.DeptDescription : Return "Cod_Depto_Venta"
            Case ArticleField.TAVCode, ArticleField.TAVPer : Return "Cod_Iva_Venta"
            Case ArticleField.BuyTAVCode, ArticleField.BuyTAVPer : Return "Cod_IVA_Compra"
            Case ArticleField.AuxPrinters : Return "Impresoras_Aux"
            Case ArticleField.PriceConfirmation : Return "Confimacion_Precio"
            Case ArticleField.Commissionable : Return "Comisionable"
            Case ArticleField.FreeDescription : Return "Descripcion_Libre"
            Case ArticleField.ModifiablePrice : Return "Precio_Modificable"
            Case ArticleField.DontPrintTicketValue0 : Return "No_Imprimir_Ticket_Si_Valor_Cero"
            Case ArticleField.Weight : Return "Es_Peso"
            Case ArticleField.DontNotifyUnitsPrice0 : Return "No_Avisar_Si_Precio_O_Unid_Cero"
            Case ArticleField.NotifyModifyPriceUnits : Return "Avisar_Modif_Precio_Peso"
            Case ArticleField.TwoForOne : Return "Articulo_Dos_Por_Uno"
            Case ArticleField.MenuDish : Return "Es_PlatoDeMenu"
            Case ArticleField.WebArticle : Return "Articulo_Web"
            Case ArticleField.IsCombinable : Return "Combinable"
            Case ArticleField.CombinedDescription : Return "Descripcion_Combinado"
            Case ArticleField.ActivateAlwaysCombined : Return "Activar_Siempre_Combinado"
            Case ArticleField.MandatoryCombined : Return "Obligatoriedad_Combinado"
            Case ArticleField.CombinedAssocType : Return "Tipo_Asociacion_Combinado"
            Case ArticleField.CombinedDepartmentAssoc : Return "Depto_Asoc_Combinado"
            Case ArticleField.CombinedMaxiscreenAssoc : Return "Maxipantalla_Asoc_Combinado"
            Case ArticleField.ApplyDiscountsInComb : Return "AplicarDtosDelArticuloEn_Combinados"
            Case ArticleField.ApplyDiscountsInProp : Return "AplicarDtosDelArticuloEn_Proporciones"
        End Select

        ' The numbered families: Price1..5, Dct1..5, GraphDescrip1..3, CombBasePrice1..5,
        ' CombAuxPrice1..5 and the ProportionN groups.
        Dim nombre As String = [Enum].GetName(GetType(ArticleField), campo)
        If nombre Is Nothing Then Return "Cod_Articulo"
        Dim m As Match = Regex.Match(nombre, "^(Price|Dct|GraphDescrip|CombBasePrice|CombAuxPrice)(\d)$")
        If m.Success Then
            Dim n As String = m.Groups(2).Value
            Select Case m.Groups(1).Value
                Case "Price" : Return "PVP" & n
                Case "Dct" : Return "Dto" & n
                Case "GraphDescrip" : Return "Descripcion_Graf_Lin_" & n
                Case "CombBasePrice" : Return "Precio_Base_Combinado_" & n
                Case "CombAuxPrice" : Return "Precio_Aux_Combinado_" & n
            End Select
        End If
        m = Regex.Match(nombre, "^Proportion(\d)(Description|Active|Amount|Price(\d)|PluDiscount)$")
        If m.Success Then
            Dim n As String = m.Groups(1).Value
            Select Case m.Groups(2).Value
                Case "Description" : Return "Descripcion_Proporcion_" & n
                Case "Active" : Return "Activar_Proporcion_" & n
                Case "Amount" : Return "Cantidad_Descontar_Proporcion_" & n
                Case "PluDiscount" : Return "PLU_Descontar_Proporcion_" & n
                Case Else : Return "PVP" & m.Groups(3).Value & "_Proporcion_" & n
            End Select
        End If
        Return "Cod_Articulo"
    End Function

    ''' <summary>
    ''' The direction of an order: ASC or DESC; None (no order) gives "", and callers that test
    ''' for it leave the ORDER BY out.
    ''' </summary>
    Public Shared Function SelecTipoOrden(ByVal tipo As OrderType) As String
        Select Case tipo
            Case OrderType.ASC : Return "ASC"
            Case OrderType.DESC : Return "DESC"
            Case Else : Return ""
        End Select
    End Function

End Class
