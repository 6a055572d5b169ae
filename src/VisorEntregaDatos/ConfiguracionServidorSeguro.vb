''' <summary>
''' Settings of the secure web server that the bootstrapper hands to its modules: the port it
''' listens on, which the access rules are checked against.
''' </summary>
Public Class ConfiguracionServidorSeguro
    Public Property Puerto As Integer
End Class
