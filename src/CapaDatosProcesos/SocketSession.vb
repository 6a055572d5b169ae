' Holds a session's order entry, payment split and request lines; IsReady reports true only once
' the request list holds at least one line.
Partial Public Class SocketSession
    Implements IDisposable

#Region "Propiedades"

    Private oSocket As OrderEntry
    Private sNetwork As IPaymentSplit
    Private lstRequests As List(Of IDocumentLine)

    Private bPrimerInicio As Boolean
    Private bDispuesto As Boolean


    Public ReadOnly Property IsReady() As Boolean
        Get
            Return lstRequests.Count > 0
        End Get
    End Property

#End Region

End Class
