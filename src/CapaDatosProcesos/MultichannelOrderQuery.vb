Imports BrabeRo.WebLink_Comandos_InOut

Partial Public Class MultichannelOrderQuery
    Implements IResultSet(Of MultichannelOrderQuery.MultichannelOrderKind, TenderTranslationCatalog), IRequestHandler(Of xwsOutputGetMultichannelOrder)

    ''' <summary>
    ''' Until assigned, _kind holds 0, which is Correcto.
    ''' </summary>
    Private _kind As MultichannelOrderKind
    ''' <summary>
    ''' Stays Nothing when the status-only constructor is used.
    ''' </summary>
    Protected _currentOrder As TenderTranslationCatalog

    ''' <summary>
    ''' Members run from -2 to 12 with explicit values. Reordering the lines keeps each number, but
    ''' editing a value changes what an existing integer converts back to.
    ''' </summary>
    Public Enum MultichannelOrderKind As Integer
        MultichannelOrderKindNegativeTwo = -2
        DataError = -1
        Correcto = 0
        ''' <summary>
        ''' OK shares the value 0 with Correcto, so the two compare equal and GetMessage for 0 may
        ''' give either name; GetErrorText tests the value, so it is unaffected.
        ''' </summary>
        OK = Correcto
        PagadaCompleta = 1
        Cerrada = 2
        Bloqueada = 3
        NoExisteLaComanda = 4
        MultichannelOrderKindFive = 5
        MultichannelOrderKindSix = 6
        MultichannelOrderKindSeven = 7
        MultichannelOrderKindEight = 8
        MultichannelOrderKindNine = 9
        MultichannelOrderKindTen = 10
        MultichannelOrderKindEleven = 11
        MultichannelOrderKindTwelve = 12
    End Enum
    ''' <summary>
    ''' A status-only result: _currentOrder stays Nothing, so GetData returns Nothing.
    ''' </summary>
    Public Sub New(ByVal kind As MultichannelOrderKind)
        _kind = kind
    End Sub

    Public Sub New(ByVal data As TenderTranslationCatalog)
        ' The data constructor always reports Correcto, even when data is Nothing.
        _kind = MultichannelOrderKind.Correcto
        _currentOrder = data
    End Sub

    Public Function GetStatus() As MultichannelOrderKind Implements IResultSet(Of MultichannelOrderQuery.MultichannelOrderKind, TenderTranslationCatalog).GetStatus
        Return _kind
    End Function

    Public Function GetMessage() As String Implements IResultSet(Of MultichannelOrderQuery.MultichannelOrderKind, TenderTranslationCatalog).GetMessage
        Return _kind.ToString()
    End Function

    Public Function GetData() As TenderTranslationCatalog Implements IResultSet(Of MultichannelOrderQuery.MultichannelOrderKind, TenderTranslationCatalog).GetData
        Return _currentOrder
    End Function

    Public Sub FillDocuments(ByVal output As xwsOutputGetMultichannelOrder) Implements IRequestHandler(Of xwsOutputGetMultichannelOrder).FillDocuments
        ' The raw integer goes out, so Cerrada is sent as 2 and DataError as -1.
        output.Status = CInt(_kind)
        ' Empty on success, otherwise the member name, such as "NoExisteLaComanda".
        output.ErrorMessage = GetErrorText()
    End Sub

    Public Function GetErrorCode() As ErrorMessages.ErrorCode Implements IRequestHandler(Of xwsOutputGetMultichannelOrder).GetErrorCode
        ' The number carries over unchanged: NoExisteLaComanda becomes ErrorCode 4 and DataError
        ' becomes -1, whether or not ErrorCode names them.
        Return CType(CInt(_kind), ErrorMessages.ErrorCode)
    End Function

    Public Function GetErrorText() As String Implements IRequestHandler(Of xwsOutputGetMultichannelOrder).GetErrorText
        ' Correcto and OK are both 0, so either gives an empty text and success carries no
        ' message.
        If _kind = MultichannelOrderKind.Correcto Then Return ""
        Return GetMessage()
    End Function
End Class
