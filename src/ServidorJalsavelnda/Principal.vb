' Declares data-holding types with no logic beyond storage: an empty MainForm class, Totals
' carrying one line's article code, amounts and description, and ExternalServiceConfig exposing a
' Timeout.
Imports CapaDatos
Imports CapaDatosProcesos.WebSocketServer_API
Imports CapaUtil
Imports SuperWebSocket
Imports WebSocket4Net
Imports Perifericos
Imports System.Threading

Public Class MainForm

End Class

Public Class Totals
    Property Linea As Integer
    Property CodArticulo As Decimal
    Property Subtotal As Decimal
    Property Descripcion As String
    Property Tax As Decimal
    Property Discount As Decimal
    Property Total As Decimal

    ''' <summary>
    ''' Argument order differs from property order: Discount, Total and Tax come last, so positional
    ''' callers must pass Tax after Total.
    ''' </summary>
    Public Sub New(ByVal Linea As Integer, ByVal CodArticulo As Decimal, ByVal Subtotal As Decimal, ByVal Descripcion As String, ByVal Discount As Decimal, ByVal Total As Decimal, ByVal Tax As Decimal)
        Me.Linea = Linea
        Me.CodArticulo = CodArticulo
        Me.Subtotal = Subtotal
        Me.Descripcion = Descripcion
        Me.Discount = Discount
        Me.Total = Total
        Me.Tax = Tax
    End Sub
End Class

Public Class ExternalServiceConfig
    Implements IConfiguracionServicioExterno
    Public Property Timeout As Integer
End Class
