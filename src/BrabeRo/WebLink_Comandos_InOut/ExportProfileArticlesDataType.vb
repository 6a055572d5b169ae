' Serializable data carriers for article export: ExportProfileArticlesDataType extends the
' supplement type with tax, printing, pricing flags and combination settings, and
' ExportArticleListDataType extends it again with department, POS and self-ordering profile IDs,
' inventory and purchase-tax fields. Each constructor runs its base constructor first and then
' sets its own identifier and tax fields to zero or False.
Imports System

Namespace WebLink_Comandos_InOut
    <Serializable()>
    Public Class ExportProfileArticlesDataType
        Inherits SupplementDataType

        ''' <summary>
        ''' Calling MyBase.New first keeps the SupplementDataType initialisation ahead of this
        ''' class's own default for the comments profile ID.
        ''' </summary>
        Sub New()
            MyBase.New()
            POS_CommentsProfileID = 0
        End Sub

        Public Property TAVCode As Integer
        Public Property TAVPer As Decimal
        Public Property AuxPrinters As String
        Public Property Commissionable As Boolean

        Public Property ModifiablePrice As Boolean

        Public Property DontPrintTicketValue0 As Boolean

        Public Property Weight As Boolean

        Public Property DontNotifyUnitsPrice0 As Boolean

        Public Property NotifyModifyPriceUnits As Boolean

        Public Property TwoForOne As Boolean
        ''' <summary>
        ''' Typed Decimal like the other profile IDs in the derived class, unlike the Integer
        ''' TAVCode, and set to zero by the constructor.
        ''' </summary>
        Public Property POS_CommentsProfileID As Decimal
        Public Property ErrorMessage As String

        Public Property PriceConfirmation As Boolean

        Public Property FreeDescription As Boolean

        Public Property IsCombinable As Boolean
        Public Property CombinedDescription As String

        ''' <summary>
        ''' Five numbered base prices for the combination come first, followed by five auxiliary
        ''' prices numbered the same way.
        ''' </summary>
        Public Property CombBasePrice1 As Decimal

        Public Property CombBasePrice2 As Decimal

        Public Property CombBasePrice3 As Decimal

        Public Property CombBasePrice4 As Decimal

        Public Property CombBasePrice5 As Decimal

        Public Property CombAuxPrice1 As Decimal

        Public Property CombAuxPrice2 As Decimal

        Public Property CombAuxPrice3 As Decimal

        Public Property CombAuxPrice4 As Decimal

        Public Property CombAuxPrice5 As Decimal

        Public Property ActivateAlwaysCombined As Boolean

        Public Property MandatoryCombined As Integer

        Public Property CombinedAssocType As Integer

        Public Property CombinedDepartmentAssoc As Integer

        Public Property CombinedDepartmentAssocDescription As String

        Public Property CombinedMaxiscreenAssoc As Integer

        Public Property CombinedMaxiscreenAssocDescription As String

        Public Property ApplyDiscountsInComb As Boolean

    End Class

    ''' <summary>
    ''' Article list export record that inherits every profile-article field and adds department
    ''' data, dish flags, POS and self-ordering profile IDs and purchase tax.
    ''' </summary>
    <Serializable()>
    Public Class ExportArticleListDataType
        Inherits ExportProfileArticlesDataType

        ''' <summary>
        ''' The base constructor already zeroes POS_CommentsProfileID, so only the fields declared
        ''' here are set after it.
        ''' </summary>
        Sub New()
            MyBase.New()
            POS_SupplementsProfileID = 0
            SelfOrdering_CommentsProfileID = 0
            SelfOrdering_SupplementsProfileID = 0
            POS_MenuID = 0
            POS_FastfoodID = 0
            POS_PackID = 0
            Is_Inventoriable = False
            BuyTAVCode = 0
            BuyTAVPer = 0
        End Sub

        Public Property DeptCode As Integer
        Public Property DeptDescription As String
        Public Property MenuDish As Boolean
        Public Property WebArticle As Boolean
        Public Property POS_SupplementsProfileID As Decimal
        Public Property SelfOrdering_CommentsProfileID As Decimal
        Public Property SelfOrdering_SupplementsProfileID As Decimal

        Public Property POS_MenuID As Decimal
        Public Property POS_FastfoodID As Decimal
        Public Property POS_PackID As Decimal

        Public Property Is_Inventoriable As Boolean

        ''' <summary>
        ''' BuyTAVCode and BuyTAVPer mirror the inherited TAVCode and TAVPer pair, and both start at
        ''' zero.
        ''' </summary>
        Public Property BuyTAVCode As Integer
        Public Property BuyTAVPer As Decimal
    End Class
End Namespace
