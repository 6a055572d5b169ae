' Holds one supplement record as a plain, serializable data carrier with no behaviour of its own:
' it extends Supplement and adds a flat set of auto-properties. The members that implement
' IExportSupplementDataType are the article description, five prices, five Dct values, three graph
' descriptions and an extended description. The many Proportion properties are not on that
' interface, so code that sees the object only through it cannot read them. Numbered slots are
' separate properties, so code that walks the slots has to name each one.
Namespace WebLink_Comandos_InOut
''' <summary>
''' Serialization covers the hidden backing field of each auto-property, and it also walks the
''' inherited Supplement part, so that base type must be serializable too. Renaming a property
''' renames its backing field, which can break data serialized before the rename.
''' </summary>
<System.Serializable()>
Public Class SupplementDataType
    Inherits Supplement
    Implements IExportSupplementDataType

#Region " Properties "

    ''' <summary>
    ''' Each Implements clause binds an ordinary auto-property to one interface member, so a value
    ''' set through the class is the value read through IExportSupplementDataType.
    ''' </summary>
    Public Property ArtDescription As String Implements IExportSupplementDataType.ArtDescription
    Public Property Price1 As Decimal Implements IExportSupplementDataType.Price1
    Public Property Price2 As Decimal Implements IExportSupplementDataType.Price2
    Public Property Price3 As Decimal Implements IExportSupplementDataType.Price3
    Public Property Price4 As Decimal Implements IExportSupplementDataType.Price4
    Public Property Price5 As Decimal Implements IExportSupplementDataType.Price5
    Public Property Dct1 As Decimal Implements IExportSupplementDataType.Dct1
    Public Property Dct2 As Decimal Implements IExportSupplementDataType.Dct2
    Public Property Dct3 As Decimal Implements IExportSupplementDataType.Dct3
    Public Property Dct4 As Decimal Implements IExportSupplementDataType.Dct4
    Public Property Dct5 As Decimal Implements IExportSupplementDataType.Dct5
    Public Property GraphDescrip1 As String Implements IExportSupplementDataType.GraphDescrip1
    Public Property GraphDescrip2 As String Implements IExportSupplementDataType.GraphDescrip2
    Public Property GraphDescrip3 As String Implements IExportSupplementDataType.GraphDescrip3
    Public Property ExtendedArtDescription As String Implements IExportSupplementDataType.ExtendedArtDescription
    ''' <summary>
    ''' Slot 1 has only a description here, while slots 2 to 9 each carry an Active flag, an Amount,
    ''' a Description, five prices and a PluDiscount with its description.
    ''' </summary>
    Public Property Proportion1Description As String
    ''' <summary>
    ''' Active flags start False and Amounts start at 0, so an untouched slot reads as inactive with
    ''' a zero amount.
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
    ''' The slot prices form an 8 by 5 grid, where the first digit names the slot and the last names
    ''' the price column. For example, Proportion4Price2 is slot 4, column 2, matching the naming of
    ''' Price2 above. Unset cells stay at 0.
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
    ''' PluDiscount is a Long that defaults to 0, and its paired description string defaults to
    ''' Nothing, so callers that read the description should allow for Nothing.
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
    ''' Defaults to False, like the other plain Boolean flags in this class.
    ''' </summary>
    Public Property ApplyDiscountsInProp As Boolean
    ''' <summary>
    ''' The initializer gives a new instance False instead of Nothing. Because the type is nullable,
    ''' an assignment can still store Nothing, so readers must handle three states: True, False and
    ''' Nothing.
    ''' </summary>
    Public Property NotAllowedAsInvitation As Boolean? = False

#End Region

End Class
End Namespace
