' Request and reply for a stock query keyed by article, Altern and store, answered with a Decimal
' stock figure and error text.
Namespace WebLink_Comandos_InOut

    <Serializable>
    Public Class wsInputGetStock
        Public Property Article As Long
        Public Property Altern As Integer
        Public Property Store As Integer
    End Class

    <Serializable>
    Public Class wsOutputGetStock
        Public Property Stock As Decimal
        Public Property ErrorMessage As String
    End Class
End Namespace
