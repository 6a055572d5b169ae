''' <summary>
''' The comments translated into a language: status (Estado, 0 when read, -1 when the read
''' failed) and the comments with their translated text (Contenido).
''' </summary>
Public Class ListCommandA

    Private ReadOnly _estado As Integer
    Private ReadOnly _contenido As List(Of DecimalCodeDescription)

    Public Sub New(ByVal estado As Integer)
        _estado = estado
        _contenido = New List(Of DecimalCodeDescription)()
    End Sub

    Public Sub New(ByVal contenido As IEnumerable(Of DecimalCodeDescription))
        _estado = 0
        _contenido = New List(Of DecimalCodeDescription)(contenido)
    End Sub

    Public ReadOnly Property Estado As Integer
        Get
            Return _estado
        End Get
    End Property

    Public ReadOnly Property Contenido As IEnumerable(Of DecimalCodeDescription)
        Get
            Return _contenido
        End Get
    End Property

End Class
