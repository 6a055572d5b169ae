Imports QualaVik

''' <summary>
''' Logger that keeps broadcast messages in a data set rather than in a window.
''' </summary>
Public Class LogEnDtBroadcast
    Implements ILogWebSockets

    Private mds As DsBroadcast
    Public Sub New(ByVal Ds As DataSet)
        mds = TryCast(Ds, DsBroadcast)
        If mds Is Nothing Then mds = New DsBroadcast

    End Sub
    Public Sub AnyadirMensage(ByVal Msg As String) Implements ILogWebSockets.AnyadirMensage
        mds.Cadenas.AddCadenasRow(Date.Now, Msg)
    End Sub
End Class
