''' <summary>
''' What the lock server's Login answers for the user (bdSockets);
''' written from its caller and the server (SvrWCF Bloqueo.Login gives 0 when the
''' user is refused).
''' </summary>
Public Enum Iusuario
    NoExiste = 0
End Enum
