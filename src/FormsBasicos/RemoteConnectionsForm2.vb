Partial Public Class RemoteConnectionsForm2

#Region "Constructores"

    ''' <summary>
    ''' Controls and the grid's dataset binding exist only after InitializeComponent runs.
    ''' </summary>
    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

    End Sub

#End Region

End Class
