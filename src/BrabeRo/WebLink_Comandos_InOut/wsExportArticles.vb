' Request and result shapes for an article export. wsInputExportArticles carries the filter values
' sent in. Each InfoArticle returned holds its own prices, VAT figures, name texts and flags. It
' also holds a list of InfoLinesArticle rows that repeat the price and discount fields next to an
' Altern number. All three classes are marked Serializable, so their instances can be passed
' through .NET serialization.
Namespace WebLink_Comandos_InOut

    <Serializable>
    Public Class wsInputExportArticles
        Public Property Dept1 As Integer
        Public Property Dept2 As Integer
        Public Property Art1 As Long
        Public Property Art2 As Long
        Public Property Modified As Boolean
        Public Property TypePrice As Integer
        Public Property Disc As Integer
    End Class

    <Serializable>
    Public Class InfoLinesArticle
        Public Property D1 As String
        Public Property D2 As String
        Public Property D3 As String
        ''' <summary>
        ''' Money amounts use Decimal, which keeps decimal fractions exact instead of rounding them
        ''' the way binary floating point does.
        ''' </summary>
        Public Property Price As Decimal
        Public Property Discount As Decimal
        Public Property PriceDisc As Decimal
        Public Property PerDisc As Decimal
        Public Property Altern As Integer
    End Class

    <Serializable>
    Public Class InfoArticle
        Public Property Article As Long
        Public Property Description As String
        Public Property PLUAddress As String
        Public Property Price As Decimal
        Public Property Discount As Decimal
        Public Property PriceDisc As Decimal
        Public Property PerDisc As Decimal
        Public Property SalesVAT As Decimal
        Public Property SAC As Boolean
        Public Property Name_D1 As String
        Public Property Name_D2 As String
        Public Property Name_D3 As String
        ''' <summary>
        ''' Starts as an empty list, so lines can be added at once without a Nothing check, unless
        ''' something later assigns Nothing.
        ''' </summary>
        Public Property InfoLines As List(Of InfoLinesArticle) = New List(Of InfoLinesArticle)
        Public Property KeyWords As String
        Public Property Outlet As Boolean
        Public Property Is_Invontariable As Boolean
        Public Property BuyVATCode As Integer
        Public Property BuyVATPer As Decimal
        ''' <summary>
        ''' Each article carries its own error text next to its data.
        ''' </summary>
        Public Property ErrorMessage As String
    End Class
End Namespace
