' Holds fields with no methods. They are a communications package, a condition table with one
' current row, and external file rows kept both as a list and by integer index. The rest are a
' terminal id, a file name, a cancel flag and a state from 0 to 4.
Imports CapaDatos_Comunicaciones
Imports CapaUtil

Public Class ExternalFileImport
    Private _package As DsPaqueteComunicaciones
    Private _currentCondition As DsDisenyoCondiciones.CodDescRow
    Private _conditions As DsDisenyoCondiciones.CodDescDataTable
    Private _files As List(Of DsPaqueteComunicaciones.FicherosExternosRow)
    Private _state As ExternalFileImportState
    Private _terminalId As Decimal
    Private _fileName As String
    Private _filesByIndex As Dictionary(Of Integer, DsPaqueteComunicaciones.FicherosExternosRow)
    Private _cancelled As Boolean

    Public Enum ExternalFileImportState As Integer
        ExternalFileImportStateZero = 0
        ExternalFileImportStateOne = 1
        ExternalFileImportStateTwo = 2
        ExternalFileImportStateThree = 3
        ExternalFileImportStateFour = 4
    End Enum
End Class
