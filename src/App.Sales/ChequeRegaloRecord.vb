''' <summary>
''' A gift cheque of ChequesRegalo read by its number, as the collection screen takes it: its amount
''' and whether it can still pay (a spent cheque cannot).
''' </summary>
Public Class ChequeRegaloRecord

    Private ReadOnly _tabla As New CapaDatos.DsChequesRegalo.ChequesRegaloDataTable

    Public Sub New(ByVal Numero As Integer)
        Using ta As New CapaUtil.zTableAdapter
            ta.FillConParametros(_tabla, "*", "ChequesRegalo", "Numero = @Numero",
                                 New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Numero", Numero)}, "", True)
        End Using
    End Sub

    Public ReadOnly Property Existe As Boolean
        Get
            Return _tabla.Rows.Count > 0
        End Get
    End Property

    Public ReadOnly Property Numero As Integer
        Get
            Return CInt(_tabla(0).Numero)
        End Get
    End Property

    Public ReadOnly Property Importe As Decimal
        Get
            If _tabla(0).IsNull("Importe") Then Return 0D
            Return _tabla(0).Importe
        End Get
    End Property

    ''' <summary>
    ''' A spent cheque is refused, with the document that spent it.
    ''' </summary>
    Public Function ValidarCheque(ByRef Mensaje As String) As Boolean
        If Not Existe Then Return False
        If Not _tabla(0).IsNull("Gastado") AndAlso CBool(_tabla(0)("Gastado")) Then
            Mensaje = String.Format("{0} {1}: {2} {3}", Numero, Traducs.Traducs.Traduc(10742), _tabla(0)("DocGastado_Serie"), _tabla(0)("DocGastado_Numero"))
            Return False
        End If
        Return True
    End Function

End Class
