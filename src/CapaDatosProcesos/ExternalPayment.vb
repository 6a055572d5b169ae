Imports CapaUtil
Imports Newtonsoft.Json

''' <summary>
''' A payment an external provider (a payment gateway, a terminal of another company) took for a
''' sale: its reference and operation, as the payment's MetaInfo holds them, and the document it
''' paid once the sale is saved.
''' </summary>
Public Class ExternalPayment

    Public Referencia As String = ""
    Public Operacion As String = ""
    Public Tipo As Decimal
    Public Numero As Decimal
    Public Terminal As Decimal
    Public Fecha As Date
    Public Serie As String = ""
    Private _confirmado As Boolean

    Public Function HayDatos() As Boolean
        Return Referencia <> "" OrElse Operacion <> ""
    End Function

    ''' <summary>
    ''' The external payment a MetaInfo describes (empty when it describes none).
    ''' </summary>
    Public Shared Function Procesar(ByVal MetaInfo As String) As ExternalPayment
        Dim Pago As New ExternalPayment
        If String.IsNullOrWhiteSpace(MetaInfo) Then Return Pago
        Dim Info As Tpv.Cobros.MetaInfoCobro = Nothing
        Try
            Info = JsonConvert.DeserializeObject(Of Tpv.Cobros.MetaInfoCobro)(MetaInfo)
        Catch ex As JsonException
            Return Pago
        End Try
        If Info Is Nothing Then Return Pago
        If Info.Pasarela IsNot Nothing Then
            Pago.Referencia = If(Info.Pasarela.ReferenciaPago, "")
            Pago.Operacion = If(Info.Pasarela.IdOperacion, "")
        ElseIf Info.ObraVel IsNot Nothing Then
            Pago.Referencia = If(Info.ObraVel.ReferenciaPago, "")
            Pago.Operacion = If(Info.ObraVel.OrderIdentifier, "")
        End If
        Return Pago
    End Function

    ''' <summary>
    ''' An external payment already confirmed by its provider, tied to the document it paid.
    ''' </summary>
    Public Shared Function Procesar(ByVal MetaInfo As String, ByVal Tipo As Decimal, ByVal Numero As Decimal, ByVal Terminal As Decimal,
                                    ByVal Fecha As Date, ByVal Serie As String) As ExternalPayment
        Dim Pago As ExternalPayment = Procesar(MetaInfo)
        Pago.Tipo = Tipo
        Pago.Numero = Numero
        Pago.Terminal = Terminal
        Pago.Fecha = Fecha
        Pago.Serie = Serie
        Pago._confirmado = True
        Return Pago
    End Function

    ''' <summary>
    ''' A pending external payment is taken as confirmed once the sale that used it is saved.
    ''' </summary>
    Public Sub Confirmar()
        _confirmado = True
    End Sub

    Public ReadOnly Property Confirmado As Boolean
        Get
            Return _confirmado
        End Get
    End Property

End Class
