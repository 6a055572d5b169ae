''' <summary>
''' A base printer that holds a name and a last error code; Imprimir does nothing and returns 0, and
''' PurgarImpresora only resets UltimoErrorPrn.
''' </summary>
Public Class HAL_PrnMatrix
    Public PrinterName As String
    Public UltimoErrorPrn As Integer
    Protected Shared NumImpresiones As Long = 0

    Public Sub New(NombreImpresora As String)
        PrinterName = NombreImpresora
        UltimoErrorPrn = 0
    End Sub

    Public Overridable Function Imprimir(szString As StringBuilderImpresion) As Integer
        Return 0
    End Function

    Public Overridable Sub PurgarImpresora()
        UltimoErrorPrn = 0
    End Sub
End Class
