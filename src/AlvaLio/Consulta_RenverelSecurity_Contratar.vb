''' <summary>
''' Request to contract a service. It carries distributor details, the customer NIF, the
''' establishment name, up to three emails for daily information, the chosen product code and a
''' count of additional agents.
''' </summary>
Public Class Consulta_RenverelSecurity_Contratar

    Public Sub New()
        ' The constructor creates this object, so Distribuidor is set after construction, though
        ' the setter can still assign Nothing.
        Distribuidor = New IxverencionesExternas_DatosDistribuidor
    End Sub

    Public Property Distribuidor As IxverencionesExternas_DatosDistribuidor

    Public Property NIFCliente As String

    Public Property NombreEstablecimiento As String

    Public Property EmailInformacionDiaria1 As String

    Public Property EmailInformacionDiaria2 As String

    Public Property EmailInformacionDiaria3 As String

    Public Property ProductoSeleccionado As Integer

    Public Property AgentesAdicionales As Integer

End Class
