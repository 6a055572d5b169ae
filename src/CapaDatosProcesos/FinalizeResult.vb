''' <summary>
''' What became of saving an order or one of its lines (adding the lines of a remote order, saving
''' the order with its payments): Correcto (= Ok) or why it was refused, with its message.
''' </summary>
Public Class FinalizeResult

    Public Enum FinalizeResultCode As Integer
        Ok = 0
        Correcto = 0
        Cancelado = 1
        ArticleNotFound = 2
        SupplementTotalMismatch = 3
        InvalidLine = 4
        ArticleNotSellable = 5
        ErrorInterno = 6
    End Enum

    Public ReadOnly Property Codigo As FinalizeResultCode
    Public ReadOnly Property Mensaje As String

    Public Sub New(ByVal codigo As FinalizeResultCode, Optional ByVal mensaje As String = "")
        Me.Codigo = codigo
        Me.Mensaje = If(mensaje, "")
    End Sub

End Class
