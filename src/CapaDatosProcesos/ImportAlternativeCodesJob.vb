Partial Public Class ImportAlternativeCodesJob
    Implements IResultSet(Of ImportAlternativeCodesJob.ImportMode, String),
               IRequestHandler(Of BrabeRo.WebLink_Comandos_InOut.xwsOutputImportAlternativeCodes)

    Private ReadOnly _mode As ImportMode
    Private ReadOnly _request As String
    Private _result As String

    ''' <summary>
    ''' Full is 0, so an uninitialised ImportMode reads as Full. ErrorSQL marks an import stopped
    ''' by a failed query.
    ''' </summary>
    Public Enum ImportMode
        ErrorSQL = -1
        Full = 0
        Incremental = 1
    End Enum

    Public Sub New(ByVal mode As ImportMode)
        _mode = mode
        _result = ""
    End Sub

    ''' <summary>
    ''' A finished import: result holds the messages of the rows that were not saved, empty when
    ''' every row was.
    ''' </summary>
    Public Sub New(ByVal result As String)
        _mode = ImportMode.Full
        _result = result
    End Sub

    Public Function GetStatus() As ImportMode Implements IResultSet(Of ImportMode, String).GetStatus
        Return _mode
    End Function

    Public Function GetMessage() As String Implements IResultSet(Of ImportMode, String).GetMessage
        Return _result
    End Function

    Public Function GetData() As String Implements IResultSet(Of ImportMode, String).GetData
        Return _result
    End Function

    ''' <summary>
    ''' The row messages go into the report; a failed query also sets the error message.
    ''' </summary>
    Public Sub FillDocuments(ByVal output As BrabeRo.WebLink_Comandos_InOut.xwsOutputImportAlternativeCodes) Implements IRequestHandler(Of BrabeRo.WebLink_Comandos_InOut.xwsOutputImportAlternativeCodes).FillDocuments
        output.Rapport = _result
        output.ErrorMessage = GetErrorText()
    End Sub

    Public Function GetErrorCode() As ErrorMessages.ErrorCode Implements IRequestHandler(Of BrabeRo.WebLink_Comandos_InOut.xwsOutputImportAlternativeCodes).GetErrorCode
        Return CType(_mode, ErrorMessages.ErrorCode)
    End Function

    Public Function GetErrorText() As String Implements IRequestHandler(Of BrabeRo.WebLink_Comandos_InOut.xwsOutputImportAlternativeCodes).GetErrorText
        If _mode = ImportMode.ErrorSQL Then Return "ERROR AL CONSULTAR LOS CÓDIGOS ALTERNATIVOS EN LA BASE DE DATOS"
        Return ""
    End Function

End Class
