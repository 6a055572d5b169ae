Imports BrabeRo.WebLink_Enums

Namespace WebLink_ComandosEncriptados_InOut
    ''' <summary>
    ''' Comando: GetList. Allows to get a list of operation (GetList)
    ''' </summary>
    <Serializable>
    Public Class wsInputGetList
        Public Property TituloListado As String = String.Empty
        ''' <summary>
        ''' Nothing assigned to an Integer is 0, so a request that never sets ReportCode sends 0,
        ''' which is outside the ReportCode &gt; 0 case noted on ReportPdfBase64.
        ''' </summary>
        Public Property ReportCode As Integer = Nothing
        ''' <summary>
        ''' Starts as an empty list, not Nothing, on a new instance, so parameters can be added
        ''' without creating the list first.
        ''' </summary>
        Public Property ParamUsuarioWeb As List(Of String) = New List(Of String)
        ''' <summary>
        ''' Defaults to PDF when the caller picks no download type.
        ''' </summary>
        Public Property TipoDescarga As LantaZa.WebLink_Enums.EnumTipoFicheroDescarga = LantaZa.WebLink_Enums.EnumTipoFicheroDescarga.PDF
    End Class

    ''' <summary>
    ''' <para>Comando: GetList. Allows to get a list of operation (GetList)</para>
    ''' <para>Operation's result list</para>
    ''' </summary>
    <Serializable>
    Public Class wsOutputGetList
        Public Property ErrorMessage As String
        Public Property ReportName As String ' Nombre del informe
        Public Property ReportPdfBase64 As String ' Grupo de bytes del pdf en codificación Base64 por si se ha llamado a la función GetList con el parámetro ReportCode > 0
    End Class


    ''' <summary>
    ''' Command: GetListsInfo. Stores the information of a list, AKA entry point
    ''' </summary>
    <Serializable>
    Public Class wsInputGetListsInfo
        Public List As EnumList = EnumList.SpecialLists
    End Class

    ''' <summary>
    ''' Command: GetListsInfo. Stores the information of a list, AKA entry point
    ''' </summary>
    <Serializable>
    Public Class wsOutputGetListsInfo
        ''' <summary>
        ''' Not initialized, so it stays Nothing until filled, unlike the list fields elsewhere that
        ''' start empty.
        ''' </summary>
        Public Listados As List(Of ListInfo)
        Public ErrorMessage As String
    End Class

    ''' <summary>
    ''' Stores the information of a list, AKA entry point
    ''' </summary>
    <Serializable>
    Public Class ListInfo
        Public Property Codigo As Integer
        Public Property Titulo As String
        Public Property Filtros As List(Of ListParameter)
    End Class

    ''' <summary>
    ''' Stores the information of the filters of a list
    ''' </summary>
    <Serializable>
    Public Class ListParameter
        Public Property CodigoParametro As EnumListFilter
        Public Property NombreParametro As String
        Public Property ValorPorDefecto1 As String
        Public Property ValorPorDefecto2 As String
        Public Property TipoValor As Type
    End Class


    ''' <summary>
    ''' Command: GetRelationalInfo. Returns the information of a relational field
    ''' </summary>
    <Serializable>
    Public Class wsInputGetRelationalInfo
        Public Property CodeField As String
        Public Property DescriptionField As String
        Public Property Table As LantaZa.WebLink_Enums.WebLinkTableType
        Public Property ConditionValues As String = String.Empty
        Public Property ActualPage As Integer
        Public Property ItemsPerPage As Integer
    End Class

    ''' <summary>
    ''' Command: GetRelationalInfo.Returns the information of a relational field
    ''' </summary>
    <Serializable>
    Public Class wsOutputGetRelationalInfo
        Public Property ErrorMessage As String
        ''' <summary>
        ''' Starts empty. NumberItems is a separate value and is not derived from this dictionary's
        ''' Count.
        ''' </summary>
        Public Property ResultList As Dictionary(Of String, String) = New Dictionary(Of String, String)
        Public Property NumberItems As Integer
    End Class


    ''' <summary>
    ''' Command: GetDescriptionOfRelationalField. Returns the description of a relational table
    ''' </summary>
    <Serializable>
    Public Class wsInputGetDescriptionOfRelationalField
        Public Property DescriptionField As String
        Public Property Table As LantaZa.WebLink_Enums.WebLinkTableType
        Public Property CodeFieldValue As Decimal
        Public Property CodeFieldValueAsString As String
    End Class

    ''' <summary>
    ''' Command: GetDescriptionOfRelationalField. Returns the description of a relational table
    ''' </summary>
    <Serializable>
    Public Class wsOutputGetDescriptionOfRelationalField
        Public Property ErrorMessage As String
        Public Property DescriptionOfRelationalField As String
    End Class


    ''' <summary>
    ''' Command: Navigator. Depending on the 'CodeSearchType' navigator type goes to the first, previous, next or last code in the list. 
    ''' </summary>
    <Serializable>
    Public Class wsInputNavigator
        Public ArtCode As Long
        Public CodeSearchType As LantaZa.WebLink_Enums.NavigationType
        Public nTable As LantaZa.WebLink_Enums.WebLinkTableType
    End Class

    ''' <summary>
    ''' Command: Navigator. Depending on the 'CodeSearchType' navigator type goes to the first, previous, next or last code in the list.
    ''' </summary>
    <Serializable>
    Public Class wsOutputNavigator
        Public ReturnArtCode As Long
        Public ErrorMessage As String
    End Class


    ''' <summary>
    ''' Command: FormatList. Returns the colummns and its types for the table
    ''' </summary>
    <Serializable>
    Public Class wsInputFormatList
        Public Name As String
    End Class

    ''' <summary>
    ''' Command: FormatList. Returns the colummns and its types for the table
    ''' </summary>
    <Serializable>
    Public Class wsOutputFormatList
        Public ErrorMessage As String
        Public Columns As RenverelGridColumnDictionary = New RenverelGridColumnDictionary
    End Class
    ''' <summary>
    ''' Diccionario de columnas
    ''' </summary>
    <Serializable>
    Public Class RenverelGridColumnDictionary
        Inherits Dictionary(Of String, RenverelGridColumn)

        ''' <summary>
        ''' Lets a KeyValuePair be added in one call. It goes through Dictionary.Add, so a duplicate
        ''' key throws ArgumentException and a Nothing key throws ArgumentNullException.
        ''' </summary>
        Public Overloads Sub Add(ByVal item As KeyValuePair(Of String, RenverelGridColumn))
            MyBase.Add(item.Key, item.Value)
        End Sub
    End Class
    <Serializable>
    Public Class RenverelGridColumn

        Public Campo As String
        Public CampoDB As String
        Public DataType As String
        Public Precision As Integer
        Public Scale As Integer
        Public Label As String
        Public ValorPorDefecto As String
        Public EsEditable As Boolean = True
        Public Visible As Boolean = True
        Public EsOrdenable As Boolean = True
        Public Editor As String
        Public Placeholder As String
        Public Width As Integer
        Public EsObligatorio As Boolean = True

        ''' <summary>
        ''' Has no storage of its own, so MaxLength and Precision are one value: setting MaxLength
        ''' to 50 makes Precision 50.
        ''' </summary>
        Public Property MaxLength() As Integer
            Get
                Return Precision
            End Get
            Set(ByVal value As Integer)
                Precision = value
            End Set
        End Property

        Public ReadOnly Property DeberiaSerVisible As Boolean
            Get
                ' True unless the column is editable with an editor lacking "getData", and
                ' "relacional" in the editor forces True. Example: EsEditable True with Editor
                ' "texto" gives False. When EsEditable is False, Editor is never read; otherwise
                ' a Nothing Editor contains neither. Contains is case-sensitive.
                Return Not (EsEditable AndAlso Not (Editor IsNot Nothing AndAlso Editor.Contains("getData"))) OrElse (Editor IsNot Nothing AndAlso Editor.Contains("relacional"))
            End Get
        End Property
        ''' <summary>
        ''' Inverse view of Visible, so setting Hidden to True sets Visible to False.
        ''' </summary>
        Public Property Hidden() As Boolean
            Get
                Return Not Visible
            End Get
            Set(ByVal value As Boolean)
                Visible = Not value
            End Set
        End Property
        ''' <summary>
        ''' Each column builds its own header bound to itself, so the header's Caption and this
        ''' column's Label are the same value.
        ''' </summary>
        Public Property Header() As RenverelGridColumnHeader = New RenverelGridColumnHeader(Me)
        Public Property CharacterCasing As LantaZa.WebLink_Enums.CharacterCasing
    End Class

    <Serializable>
    Public Class RenverelGridColumnHeader
        Private _column As RenverelGridColumn
        Public Property VisiblePosition As Integer

        ''' <summary>
        ''' Leaves _column Nothing, so Caption works only on a header built with the column
        ''' constructor.
        ''' </summary>
        Private Sub New()
        End Sub

        Public Sub New(ByVal column As RenverelGridColumn)
            _column = column
        End Sub

        Public Property Caption() As String
            Get
                Return _column.Label
            End Get
            Set(ByVal value As String)
                _column.Label = value
            End Set
        End Property

    End Class

End Namespace
