''' <summary>
''' Serializable request for one RMA, carrying NumeroRMA (default 0), NumeroRMAMayorista and a
''' SoloConsulta flag.
''' </summary>
<Serializable()> Public Class ProductosCombinadosObtenerRMA_ParamIn
    Public Property NumeroRMA As Long = 0
    Public Property NumeroRMAMayorista As String
    Public Property SoloConsulta As Boolean

End Class
