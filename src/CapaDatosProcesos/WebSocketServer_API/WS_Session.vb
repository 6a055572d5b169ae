' Records a web session's id, server version number and current page name.
Namespace WebSocketServer_API

    <Serializable>
    Public Class WS_Session

        Public Property id As String

        Public Property version_servidor As Integer

        Public Property nombre_pagina_actual As String

    End Class
End Namespace
