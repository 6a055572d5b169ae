''' <summary>
''' The articles' descriptions in a language: status (Estado, 0 when read, -1 when the read
''' failed) and one text bundle per article (Contenido).
''' </summary>
Public Class ListCommandB

    Private ReadOnly _estado As Integer
    Private ReadOnly _contenido As List(Of GatewayTextBundle)

    Public Sub New(ByVal estado As Integer)
        _estado = estado
        _contenido = New List(Of GatewayTextBundle)()
    End Sub

    Public Sub New(ByVal contenido As IEnumerable(Of GatewayTextBundle))
        _estado = 0
        _contenido = New List(Of GatewayTextBundle)(contenido)
    End Sub

    Public ReadOnly Property Estado As Integer
        Get
            Return _estado
        End Get
    End Property

    Public ReadOnly Property Contenido As IEnumerable(Of GatewayTextBundle)
        Get
            Return _contenido
        End Get
    End Property

End Class
