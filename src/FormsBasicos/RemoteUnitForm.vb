''' <summary>
''' Form state: a status text, progress and completion flags, a start date, raw bytes, and an
''' event-raising zClsFoco reference.
''' </summary>
Public Class RemoteUnitForm

    Private WithEvents FocusManager As CapaUtil.zClsFoco
    Public Property StatusText() As String

#Region "Declaraciones"
    Private _inProgress As Boolean
    Private _completed As Boolean
    Private _startDate As Date
    Private _data As Byte()

#End Region

End Class
