' Holds one article's data as auto-implemented properties with no methods, validation or computed
' values, so the code that fills it sets every value and the code that reads it applies any rules.
' Besides the general article fields, it carries nine numbered proportions: proportion 1 has only
' a description, and proportions 2 through 9 each repeat the same field group. Any property left
' unset keeps the language default of False, zero or Nothing.
Namespace WebLink_Comandos_InOut
    ''' <summary>
    ''' The proportions are separate named properties, not a collection, so code that handles them
    ''' by number must address each name explicitly.
    ''' </summary>
    Public Class ECommerceSupplementDataType

        Public Property WebArticle As Boolean
        Public Property TAVCode As Integer
        Public Property TAVPer As Decimal
        ''' <summary>
        ''' Nothing in this class fills ErrorMessage or ties it to the other fields, so it stays
        ''' Nothing unless a caller sets it.
        ''' </summary>
        Public Property ErrorMessage As String
        Public Property ArtDescription As String
        Public Property SaleInfo As Article_SaleInfo
        Public Property GraphDescrip1 As String
        Public Property GraphDescrip2 As String
        Public Property GraphDescrip3 As String
        Public Property ExtendedArtDescription As String
        Public Property ArtCode As Long
        ''' <summary>
        ''' The IEnumerable type allows enumeration but not indexing or a direct count, and like
        ''' SaleInfo it is Nothing until assigned.
        ''' </summary>
        Public Property Alergenos As IEnumerable(Of AlergenoDataType)

        ''' <summary>
        ''' Proportion 1 has no Active flag, amount, price or discount fields, unlike proportions 2
        ''' to 9.
        ''' </summary>
        Public Property Proportion1Description As String
        ''' <summary>
        ''' The Active flags are independent of their proportion's other fields, so an inactive
        ''' proportion can still hold non-zero amounts and prices.
        ''' </summary>
        Public Property Proportion2Active As Boolean
        Public Property Proportion3Active As Boolean
        Public Property Proportion4Active As Boolean
        Public Property Proportion5Active As Boolean
        Public Property Proportion6Active As Boolean
        Public Property Proportion7Active As Boolean
        Public Property Proportion8Active As Boolean
        Public Property Proportion9Active As Boolean

        Public Property Proportion2Amount As Decimal
        Public Property Proportion3Amount As Decimal
        Public Property Proportion4Amount As Decimal
        Public Property Proportion5Amount As Decimal
        Public Property Proportion6Amount As Decimal
        Public Property Proportion7Amount As Decimal
        Public Property Proportion8Amount As Decimal
        Public Property Proportion9Amount As Decimal

        Public Property Proportion2Description As String
        Public Property Proportion3Description As String
        Public Property Proportion4Description As String
        Public Property Proportion5Description As String
        Public Property Proportion6Description As String
        Public Property Proportion7Description As String
        Public Property Proportion8Description As String
        Public Property Proportion9Description As String

        ''' <summary>
        ''' Each proportion from 2 to 9 has five price slots; for example, proportion 3 uses
        ''' Proportion3Price1 through Proportion3Price5, and each slot reads zero until assigned.
        ''' </summary>
        Public Property Proportion2Price1 As Decimal
        Public Property Proportion3Price1 As Decimal
        Public Property Proportion4Price1 As Decimal
        Public Property Proportion5Price1 As Decimal
        Public Property Proportion6Price1 As Decimal
        Public Property Proportion7Price1 As Decimal
        Public Property Proportion8Price1 As Decimal
        Public Property Proportion9Price1 As Decimal

        Public Property Proportion2Price2 As Decimal
        Public Property Proportion3Price2 As Decimal
        Public Property Proportion4Price2 As Decimal
        Public Property Proportion5Price2 As Decimal
        Public Property Proportion6Price2 As Decimal
        Public Property Proportion7Price2 As Decimal
        Public Property Proportion8Price2 As Decimal
        Public Property Proportion9Price2 As Decimal

        Public Property Proportion2Price3 As Decimal
        Public Property Proportion3Price3 As Decimal
        Public Property Proportion4Price3 As Decimal
        Public Property Proportion5Price3 As Decimal
        Public Property Proportion6Price3 As Decimal
        Public Property Proportion7Price3 As Decimal
        Public Property Proportion8Price3 As Decimal
        Public Property Proportion9Price3 As Decimal

        Public Property Proportion2Price4 As Decimal
        Public Property Proportion3Price4 As Decimal
        Public Property Proportion4Price4 As Decimal
        Public Property Proportion5Price4 As Decimal
        Public Property Proportion6Price4 As Decimal
        Public Property Proportion7Price4 As Decimal
        Public Property Proportion8Price4 As Decimal
        Public Property Proportion9Price4 As Decimal

        Public Property Proportion2Price5 As Decimal
        Public Property Proportion3Price5 As Decimal
        Public Property Proportion4Price5 As Decimal
        Public Property Proportion5Price5 As Decimal
        Public Property Proportion6Price5 As Decimal
        Public Property Proportion7Price5 As Decimal
        Public Property Proportion8Price5 As Decimal
        Public Property Proportion9Price5 As Decimal

        ''' <summary>
        ''' Each discount is a Long code paired with its own description string, which default to
        ''' zero and Nothing when unset.
        ''' </summary>
        Public Property Proportion2PluDiscount As Long
        Public Property Proportion2PluDiscountDescription As String

        Public Property Proportion3PluDiscount As Long
        Public Property Proportion3PluDiscountDescription As String

        Public Property Proportion4PluDiscount As Long
        Public Property Proportion4PluDiscountDescription As String

        Public Property Proportion5PluDiscount As Long
        Public Property Proportion5PluDiscountDescription As String

        Public Property Proportion6PluDiscount As Long
        Public Property Proportion6PluDiscountDescription As String

        Public Property Proportion7PluDiscount As Long
        Public Property Proportion7PluDiscountDescription As String

        Public Property Proportion8PluDiscount As Long
        Public Property Proportion8PluDiscountDescription As String
        Public Property Proportion9PluDiscount As Long
        Public Property Proportion9PluDiscountDescription As String
        ''' <summary>
        ''' This is a single flag for the whole object rather than one per proportion, and this
        ''' class only stores it without applying any discount.
        ''' </summary>
        Public Property ApplyDiscountsInProp As Boolean
    End Class
End Namespace
