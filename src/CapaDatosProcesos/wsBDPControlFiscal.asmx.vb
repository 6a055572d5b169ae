' Declares the state of a HandyIdentityRequester line, namely verb code, id, name and enable
' flags, plus a typed socket request whose events the class can handle.
Imports CapaUtil
Imports CapaDatosProcesos.ClsMensajeria_WinHandy

Partial Public Class HandyIdentityRequester
    Implements IDocumentLine

#Region "Propiedades"

    Private codVerbo As String
    Private idHandy As Integer
    Private nombreHandy As String
    Private habilitarHandy As Boolean

    Private habilitarModoPreparacion As Boolean
    Private WithEvents rqPedirIdNombreHandy As BdpSocketRequest(Of wsInputPedirIdNombreHandy, wsOutputPedirIdNombreHandy)
    Private disposedValue As Boolean

#End Region

End Class
