' Holds one article's data for the e-commerce link as serializable auto-properties added to the
' inherited supplement type; it has no logic, so callers fill and read the properties directly.
Namespace WebLink_Comandos_InOut

    ''' <summary>
    ''' Formatters that honor Serializable copy these fields along with the inherited ones.
    ''' </summary>
    <Serializable()> Public Class EccommerceArticleListDataType
        Inherits ECommerceSupplementDataType

        Public Property DeptCode As Integer
        Public Property DeptDescription As String
        Public Property AuxPrinters As String
        Public Property MenuDish As Boolean
        ''' <summary>
        ''' These = 0 initializers match Decimal's default, so each ID reads 0 until assigned.
        ''' </summary>
        Public Property POS_SupplementsProfileID As Decimal = 0
        Public Property SelfOrdering_CommentsProfileID As Decimal = 0
        Public Property SelfOrdering_SupplementsProfileID As Decimal = 0
        Public Property POS_MenuID As Decimal = 0
        Public Property POS_FastfoodID As Decimal = 0
        Public Property POS_PackID As Decimal = 0
        Public Property Commissionable As Boolean
        Public Property ModifiablePrice As Boolean
        Public Property DontPrintTicketValue0 As Boolean
        Public Property Weight As Boolean
        Public Property DontNotifyUnitsPrice0 As Boolean
        Public Property NotifyModifyPriceUnits As Boolean
        Public Property TwoForOne As Boolean
        Public Property POS_CommentsProfileID As Decimal = 0
        Public Property PriceConfirmation As Boolean
        Public Property FreeDescription As Boolean
        ''' <summary>
        ''' Neither collection has an initializer, so both are Nothing until assigned; check before
        ''' enumerating.
        ''' </summary>
        Public Property SAC_Dimensions As IEnumerable(Of SAC_DimensionInfo)
        Public Property SAC_PricesTable As IList(Of SAC_DimensionInfo_PriceRow)
        Public Property Is_Inventoriable As Boolean
        Public Property BuyTAVCode As Integer
        Public Property BuyTAVPer As Decimal
    End Class

End Namespace
