''' <summary>
''' Request data for contracting: distributor details, a destination email, the client's tax ID and
''' fiscal name, the chosen product IDs and a count of premises, each starting as a new object, an
''' empty string, an empty list or zero.
''' </summary>
Public Class Consulta_RenverelNexus_Contratar

    Public Property Distribuidor As New IxverencionesExternas_DatosDistribuidor
    Public Property EmailDondeRecibirSubscripciones As String = String.Empty
    Public Property NIFCliente As String = String.Empty
    Public Property NombreFiscalCliente As String = String.Empty
    Public Property ProductosSeleccionados As IEnumerable(Of Integer) = New List(Of Integer)
    Public Property NumeroLocales As Integer = 0
End Class

Public Class Respuesta_RenverelNexus_ObtenerDatosContratar

    Public Property Distribuidor As New IxverencionesExternas_DatosDistribuidor
    Public Property Catalogo As New CatalogoIxverencionesExternas

    Public Property NombreFiscalCliente As String = String.Empty

    Public Sub New()
    End Sub
    ''' <summary>
    ''' Replaces both defaults with the given objects, while NombreFiscalCliente keeps its empty
    ''' default until it is set separately.
    ''' </summary>
    Public Sub New(ByVal distribuidor As IxverencionesExternas_DatosDistribuidor, ByVal catalogo As CatalogoIxverencionesExternas)
        Me.Distribuidor = distribuidor
        Me.Catalogo = catalogo
    End Sub

End Class
