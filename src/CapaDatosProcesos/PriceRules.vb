''' <summary>
''' Names of the database tables behind the WebLink table types that the article, profile and
''' price services query.
''' </summary>
Public Class PriceRules

    ''' <summary>
    ''' Table that holds a WebLink table type. Types named like their table give their own name.
    ''' </summary>
    Public Function NombreTabla(ByVal pTabla As LantaZa.WebLink_Enums.WebLinkTableType) As String
        Select Case pTabla
            Case LantaZa.WebLink_Enums.WebLinkTableType.Articles : Return "Articulos"
            Case LantaZa.WebLink_Enums.WebLinkTableType.Departments : Return "Departamentos"
            Case LantaZa.WebLink_Enums.WebLinkTableType.PerfilSuplementos_Cabecera : Return "Perfil_Suplementos_Cabecera"
            Case LantaZa.WebLink_Enums.WebLinkTableType.PerfilSuplementos_Lineas : Return "Perfil_Suplementos_Lineas"
            Case LantaZa.WebLink_Enums.WebLinkTableType.DefinicionMenus : Return "DefinicionMenu"
            Case LantaZa.WebLink_Enums.WebLinkTableType.DefinicionMenusPlatos : Return "DefinicionMenu_Platos"
            Case LantaZa.WebLink_Enums.WebLinkTableType.DefinicionFastfoods : Return "DefinicionFastFood"
            Case LantaZa.WebLink_Enums.WebLinkTableType.DefinicionFastfoodsIngredientes : Return "DefinicionFastFood_Lineas"
            Case LantaZa.WebLink_Enums.WebLinkTableType.DefinicionPacksElementos : Return "DefinicionPacks_Lineas"
            Case LantaZa.WebLink_Enums.WebLinkTableType.ArticulosIdiomasLineas : Return "Articulos_Idiomas_Lineas"
            Case LantaZa.WebLink_Enums.WebLinkTableType.Maxipantallas : Return "MaxiPantalla_Cabecera"
            Case LantaZa.WebLink_Enums.WebLinkTableType.Subfamilias : Return "SubFamilias"
            Case LantaZa.WebLink_Enums.WebLinkTableType.ArticulosCodigosAlternativos : Return "Articulos_Alternativos"
            Case Else : Return pTabla.ToString()
        End Select
    End Function

End Class
