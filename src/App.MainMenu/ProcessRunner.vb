' Holds a Process and two file strings; StatusMessage returns the second, and Dispose releases the
' process only when one exists.
Partial Class ProcessRunner
    Implements IDisposable

    Private p As Process
    Private fichero, fichunzip As String
    Private esTabla As Boolean
#Region "Propiedades"
    Public ReadOnly Property StatusMessage() As String
        Get
            Return fichunzip
        End Get
    End Property
#End Region

    Public Sub Dispose() Implements IDisposable.Dispose
        If p IsNot Nothing Then p.Dispose()
    End Sub
End Class
