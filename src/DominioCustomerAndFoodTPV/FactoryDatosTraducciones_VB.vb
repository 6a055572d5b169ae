Imports DominioCustomerAndFood.Almacenamiento.Entidades.Traducciones
Imports DominioCustomerAndFood.Almacenamiento.Estructuras

''' <summary>
''' Converts the translations from the point-of-sale structure to the cloud structure, field by
''' field.
''' </summary>
Public Class FactoryDatosTraducciones_VB
    ''' <summary>
    ''' Requires datosTpv and its Traducciones to be set; a Nothing list makes Select throw
    ''' ArgumentNullException, while an empty list yields an empty Traducciones.
    ''' </summary>
    Friend Function FromEstructuraConfiguracionTraducciones_VB(datosTpv As EstructuraConfiguracionTraducciones_VB) As EstructuraConfiguracionTraducciones
        ' Each source translation becomes one entry, in order and with no deduplication; only
        ' Codigo changes type, via ToString, and ToList builds the list at once so later additions
        ' to the source don't show through.
        Return New EstructuraConfiguracionTraducciones With {
            .DatosConfiguracionTraducciones = New DatosConfiguracionTraducciones With {
                .Traducciones = datosTpv.Traducciones.Select(Function(traduccion) New DatosConfiguracionTraduccion With {
                                                                 .Codigo = traduccion.Codigo.ToString(),
                                                                 .CodigoTraduccion = traduccion.CodigoTraduccion,
                                                                 .CodigoIdioma = traduccion.CodigoIdioma,
                                                                 .Traduccion = traduccion.Traduccion}).ToList
            }
        }
    End Function
End Class
