Public Module InfoGalvonia
    ''' <summary>
    ''' Nombres iniciales de los paquetes MSI de Galvonia ("nombre versión.msi"), los que muestra
    ''' la información del sistema.
    ''' </summary>
    Public sMsiDriverPackage As String = "Galvonia Windows Driver Package"
    Public sMsiCommServerService As String = "Galvonia CommServerService"
End Module
