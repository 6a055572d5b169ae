Imports Xunit

' SvrWCF: the lock server keeps one holder per lock among logged-in users.
Public Class SvrWCFTests

    Private Shared Function B64(Texto As String) As String
        Return Convert.ToBase64String(Text.Encoding.UTF8.GetBytes(Texto))
    End Function

    <Fact>
    Public Sub UnBloqueoTieneUnSoloDuenoHastaQueSale()
        Dim Servidor As New SvrWCF.Bloqueo
        Dim Bloqueo = B64("ARTICULO 100")

        ' Nobody logged in gets no lock.
        Assert.Equal(0, Servidor.Bloquear("PC1", "TPV", Bloqueo))

        Assert.Equal(1, Servidor.Login("PC1", "TPV", B64("LIC1"), "Caja 1"))
        Assert.Equal(1, Servidor.Login("PC2", "TPV", B64("LIC2"), "Caja 2"))
        Assert.Equal(1, Servidor.Bloquear("PC1", "TPV", Bloqueo))
        Assert.Equal(0, Servidor.Bloquear("PC2", "TPV", Bloqueo))
        Assert.Single(Servidor.Obtener_bloqueos().Tables("Bloqueos").Rows)

        ' Logging out releases the user's locks.
        Assert.Equal(1, Servidor.Logout("PC1", "TPV"))
        Assert.Equal(1, Servidor.Bloquear("PC2", "TPV", Bloqueo))
        Assert.Single(Servidor.Obtener_registros().Tables("Usuarios").Rows)
    End Sub

    <Fact>
    Public Sub UnaLicenciaCortaNoEntraDesdeOtraMaquina()
        Dim Servidor As New SvrWCF.Bloqueo
        Assert.Equal(1, Servidor.Login("PC1", "TPV", B64("LIC1"), "Caja 1"))
        Assert.Equal(0, Servidor.Login("PC9", "TPV", B64("LIC1"), "Caja 1"))
    End Sub

    <Fact>
    Public Sub LaClaveSeComparaLiteralSalvoElAsteriscoFinal()
        Dim Servidor As New SvrWCF.Bloqueo
        Assert.Equal(1, Servidor.Login("PC1", "TPV", B64("LIC1"), "Caja 1"))
        Assert.Equal(1, Servidor.Login("PC2", "TPV", B64("LIC2"), "Caja 2"))
        Assert.Equal(1, Servidor.Bloquear("PC1", "TPV", B64("L_User_5")))
        ' A quote or a % in the key is plain text, not a broken filter or a pattern.
        Assert.Equal(1, Servidor.Bloquear("PC2", "TPV", B64("CLIENTE O'NEIL")))
        Assert.Equal(1, Servidor.Bloquear("PC2", "TPV", B64("L_User_5%")))
        ' The table-level lock "L_User_*" is refused while one of its rows is held.
        Assert.Equal(0, Servidor.Bloquear("PC2", "TPV", B64("L_User_*")))
    End Sub

End Class
