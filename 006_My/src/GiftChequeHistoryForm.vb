Public Class GiftChequeHistoryForm

    Private startDate As Date
    Private endDate As Date
    ''' <summary>
    ''' Typed row from the same DsChequesRegalo the grid binds through ChequesBindingSource.
    ''' </summary>
    Private currentRow As CapaDatos.DsChequesRegalo.ChequesRegaloRow
    Private loaded As Boolean
    Private printer As CapaUtil.zClsImpresion
    Private referenceDate As Date
    Private selectionMode As Boolean

    'GESTION COLORES 28.04.2011
    Private normalColor As Color
    Private spentColor As Color
    Private blockedColor As Color

End Class
