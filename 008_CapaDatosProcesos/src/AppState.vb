''' <summary>
''' Every member is Shared, so one copy of this state is seen by the whole process.
''' </summary>
Public Class AppState

#Region "Propiedades"

    Public Shared CurrentPasswordRow As CapaDatos.DsPassWords.PassWordsRow

    Public Shared UserName As String

    Private Shared securityCode As Integer

    Public Shared LastAccess As Date
    Public Shared Balance As Decimal
    Public Shared Discount As Decimal

    'Datos de los Parámetros Generales
    Private Shared generalParamsRow As CapaDatos.DsParamGenerales.ParamGeneralesRow

    Public Shared StorageAccess As Object

    Public Shared IsOnline As Boolean

    Public Shared Printer As Object

#End Region

End Class
