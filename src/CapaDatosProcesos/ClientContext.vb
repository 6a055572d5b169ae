Public Class ClientContext

    Public ReadOnly IsOnline As Boolean            'Indica si el puerto del agente está abierto y, por tanto, debe usarse o no el agente.
    Private ReadOnly _agent As JsonApiClient       'Agente en funcionamiento.
    ''' <summary>
    ''' All three fields are ReadOnly and fixed once the constructor has run.
    ''' </summary>
    Private ReadOnly _port As Integer              'Puerto de comunicaciones front-end/back-end del agente de impresión.

End Class
