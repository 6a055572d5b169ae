' Serializable input and output classes for web link commands. Most commands pair a wsInput class
' carrying the request parameters with a wsOutput class carrying the results and an ErrorMessage
' string. The export outputs hold ExpandoObject records, so their fields are not fixed at compile
' time. wsOutputGetVersion is the only class with logic: two checks that classify its Application
' code string.
Imports BrabeRo.WebLink_Enums
Imports System.Dynamic

Namespace WebLink_Comandos_InOut

    <Serializable>
    Public Class wsOutputGetVersion
        Public Property Version As Integer
        Public Property Subversion As Integer
        Public Property Revision As String
        Public Property Application As String
        Public Property ApplicationDescription As String
        Public Property ErrorMessage As String

        ''' <summary>
        ''' Uses exact string equality with no trimming, so "03" and "3" match but "003" or " 3" do
        ''' not. Besides 1, 3, 5 and 9 (with or without one leading zero), only "19" is accepted.
        ''' VB's = treats a Nothing string as empty, so a missing Application returns False rather
        ''' than throwing.
        ''' </summary>
        Public Function TieneMesas() As Boolean
            'APLICACION DE TPV
            Return (Application = "1" OrElse
                Application = "01" OrElse
                Application = "3" OrElse
                Application = "03" OrElse
                Application = "5" OrElse
                Application = "05" OrElse
                Application = "9" OrElse
                Application = "09" OrElse
                Application = "19")
        End Function

        ''' <summary>
        ''' Normalises the code before comparing, unlike TieneMesas. For example, "007" becomes "7"
        ''' and matches, and "0 7" becomes " 7", then "7" after Trim, and matches. "70" stays "70"
        ''' and does not match.
        ''' </summary>
        Public Function EsPeluquerias() As Boolean
            ' Needed because TrimStart on a Nothing string would throw NullReferenceException.
            If Application Is Nothing Then
                Return False
            End If
            Return Application.TrimStart("0"c).Trim().Equals("7")
        End Function
    End Class

    <Serializable>
    Public Class wsInputGetIsModuleEnabled
        Public Property ModuleId As String
    End Class

    <Serializable>
    Public Class wsOutputGetIsModuleEnabled
        Public Property Enabled As Boolean
        Public Property ErrorMessage As String
    End Class

    <Serializable>
    Public Class wsInputAddPoints
        Public Property Customer As Integer
        Public Property PointsAdded As Decimal
        Public Property Reason As String
    End Class

    <Serializable>
    Public Class wsOutputAddPoints
        Public Property ErrorMessage As String
    End Class

    <Serializable>
    Public Class wsInputGetPoints
        Public Property Customer As Integer
    End Class

    <Serializable>
    Public Class wsOutputGetPoints
        Public Property Points As Decimal
        Public Property ErrorMessage As String
    End Class

    <Serializable>
    Public Class Tender
        Public Property Id As Integer
        Public Property Name As String
        Public Property Type As Integer
    End Class

    <Serializable>
    Public Class wsInputExportDocumentsByExportProfile
        ''' <summary>
        ''' Nullable types let an unset value stay Nothing, which is distinct from zero, a default
        ''' date or False.
        ''' </summary>
        Public Property ExportProfileCode As Decimal?
        Public Property InitialDate As Date?
        Public Property FinalDate As Date?
        Public Property IncludeBalances As Boolean?
        Public Property OnlyLastMovements As Boolean?
    End Class

    <Serializable>
    Public Class wsOutputExportDocumentsByExportProfile

        ''' <summary>
        ''' Keyed by document type, with each value a sequence of dynamic records.
        ''' </summary>
        Public Property DocumentsLists As IDictionary(Of TipoDocumentoWebLink, IEnumerable(Of ExpandoObject))

        Public Property ErrorMessage As String
    End Class

    <Serializable>
    Public Class wsInputExportStockAndSalesSummaryByExportProfile
        Public Property ExportProfileCode As Decimal?
        Public Property InitialDate As Date?
        Public Property FinalDate As Date?
    End Class

    <Serializable>
    Public Class wsOutputExportStockAndSalesSummaryByExportProfile
        ''' <summary>
        ''' Keyed by a Decimal rather than by document type, with each value a sequence of dynamic
        ''' records.
        ''' </summary>
        Public Property ExportedData As IDictionary(Of Decimal, IEnumerable(Of ExpandoObject))

        Public Property ErrorMessage As String
    End Class

    <Serializable>
    Public Class wsInputExportManagmentDocumentsByExportProfile
        Public Property ExportProfileCode As Decimal?
        Public Property InitialDate As Date?
        Public Property FinalDate As Date?
        Public Property OnlyLastMovements As Boolean?
    End Class

    <Serializable>
    Public Class wsOutputExportManagmentDocumentsByExportProfile

        ''' <summary>
        ''' Unlike the other document export output, each document type maps to a single
        ''' ExpandoObject, not a sequence.
        ''' </summary>
        Public Property DocumentsLists As IDictionary(Of TipoDocumentoWebLink, ExpandoObject)

        Public Property ErrorMessage As String
    End Class

    <Serializable>
    Public Class wsInputExportPurchaseNotes
        Public Property ExportProfileCode As Decimal?
        ''' <summary>
        ''' Date.Now includes the time of day and is taken when the object is constructed. Both
        ''' dates therefore default to almost the same moment.
        ''' </summary>
        Public Property InitialDate As Date = Date.Now
        Public Property FinalDate As Date = Date.Now
        ''' <summary>
        ''' Each Initial/Final pair defaults to a low and a high bound: 0 to 999999999 for
        ''' suppliers, and an empty string to "zzzzzz" for serials.
        ''' </summary>
        Public Property InitialSupplier As Int64 = 0
        Public Property FinalSupplier As Int64 = 999999999
        Public Property InitialSerial As String = String.Empty
        Public Property FinalSerial As String = "zzzzzz"
    End Class

    <Serializable>
    Public Class wsOutputExportPurchaseNotes

        Public Property ExportedData As ExpandoObject

        Public Property ErrorMessage As String
    End Class

    <Serializable>
    Public Class wsInputGetInfoSAC
        Public Property ArtAltern As String
        Public Property ArtAlternRENVEREL As Integer
    End Class

    <Serializable>
    Public Class wsOutputGetInfoSAC
        Public Property ArtCode As Int64
        Public Property D1 As Decimal
        Public Property D2 As Decimal
        Public Property D3 As Decimal
        Public Property NameD1 As String
        Public Property NameD2 As String
        Public Property NameD3 As String
        Public Property ErrorMessage As String
    End Class

    <Serializable>
    Public Class SACType
        Public Property Active As Boolean
        Public Property DValue As Decimal
        Public Property DName As String
        ''' <summary>
        ''' Starts as an empty list, not Nothing, so callers can Add to it on a new instance without
        ''' creating it first.
        ''' </summary>
        Public Property DText As New List(Of String)
    End Class

    <Serializable>
    Public Class wsInputGetItemSAC
        Public Property ArtCode As Int64
    End Class

    <Serializable>
    Public Class wsOutputGetItemSAC
        Public Property Description As String

        ''' <summary>
        ''' A new output already holds three separate SACType instances, each with Active False and
        ''' an empty DText.
        ''' </summary>
        Public Property InfoD1 As New SACType
        Public Property InfoD2 As New SACType
        Public Property InfoD3 As New SACType

        Public Property ErrorMessage As String
    End Class

    <Serializable>
    Public Class SAC_DimensionInfo
        ''' <summary>
        ''' The explicit False matches Boolean's default value.
        ''' </summary>
        Public Property Active As Boolean = False
        Public Property Index As Decimal
        Public Property Name As String
        ''' <summary>
        ''' Starts empty, so items can be added to a new instance straight away.
        ''' </summary>
        Public Property Values As New List(Of SAC_DimensionInfo_Value)
    End Class

    <Serializable>
    Public Class SAC_DimensionInfo_Value
        Public Property Description As String
        Public Property LineId As Integer
        Public Property OrderId As Integer
    End Class

End Namespace
