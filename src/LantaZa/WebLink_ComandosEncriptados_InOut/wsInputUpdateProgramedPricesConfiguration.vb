Imports BrabeRo.WebLink_Comandos_InOut

Namespace WebLink_ComandosEncriptados_InOut

    ''' <summary>
    ''' ArticlesPrices starts as an empty list, so an update that names no articles sends an empty
    ''' list rather than Nothing.
    ''' </summary>
    <Serializable>
    Public Class wsInputUpdateProgramedPricesConfiguration
        ''' <summary>
        '''  Fecha del programador de precios 
        ''' </summary>
        Public Property ProgramedPriceDate As DateTime

        ''' <summary>
        ''' Perfil de tienda en el que se van a cambiar los precios de los artículos 
        ''' </summary>
        Public Property ProfileCode As Integer

        ''' <summary>
        '''  Lista de artículos y precios
        ''' </summary>
        Public Property ArticlesPrices As New List(Of ArticlePricesType)

    End Class
End Namespace
