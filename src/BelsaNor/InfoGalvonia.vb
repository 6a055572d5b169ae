Imports Microsoft.Win32

Public Module InfoGalvonia
    ''' <summary>
    ''' Nombres iniciales de los paquetes MSI de Galvonia ("nombre versión.msi"), los que muestra
    ''' la información del sistema.
    ''' </summary>
    Public sMsiDriverPackage As String = "Galvonia Windows Driver Package"
    Public sMsiCommServerService As String = "Galvonia CommServerService"
    ''' <summary>
    ''' El nombre del servicio de Windows del servidor de comunicaciones (su ServiceName).
    ''' </summary>
    Public sServicioCommServer As String = "Galvonia Comm Server"
    ''' <summary>
    ''' El ProgID del control OCX de los terminales (AxEldaTor.AxOman).
    ''' </summary>
    Public sProgIdOCX As String = "EldaTor.Oman"

    Public Function VersionMsiDriverPackage() As String
        Return InfoSoftwareInstalado.UltimaVersionInstalada(sMsiDriverPackage, "")
    End Function

    Public Function VersionMsiCommServer() As String
        Return InfoSoftwareInstalado.UltimaVersionInstalada(sMsiCommServerService, "")
    End Function

    Public Function GalvoniaCommServerActivo(ByRef Existe As Boolean) As Boolean
        Return InfoWindowsServices.EstadoDelServicio(sServicioCommServer, Existe) = ServiceProcess.ServiceControllerStatus.Running
    End Function

    ''' <summary>
    ''' Versión del ejecutable del servicio, el de su ImagePath en el registro; "" si no está.
    ''' </summary>
    Public Function VersionCommService() As String
        Return VersionFichero(LeerRegistro("SYSTEM\CurrentControlSet\Services\" & sServicioCommServer, "ImagePath"))
    End Function

    ''' <summary>
    ''' Versión del fichero del OCX registrado con su ProgID; "" si no está.
    ''' </summary>
    Public Function VersionOmanOCX() As String
        Dim sClsid = LeerRegistro(sProgIdOCX & "\CLSID", "", Registry.ClassesRoot)
        If sClsid = "" Then Return ""
        Return VersionFichero(LeerRegistro("CLSID\" & sClsid & "\InprocServer32", "", Registry.ClassesRoot))
    End Function

    Private Function LeerRegistro(sClave As String, sValor As String, Optional Raiz As RegistryKey = Nothing) As String
        Try
            Using Clave = If(Raiz, Registry.LocalMachine).OpenSubKey(sClave, False)
                If Clave Is Nothing Then Return ""
                Return CStr(Clave.GetValue(sValor, ""))
            End Using
        Catch ex As Exception
            Return ""
        End Try
    End Function

    Private Function VersionFichero(sRuta As String) As String
        sRuta = sRuta.Trim().Trim(""""c)
        If sRuta = "" OrElse Not IO.File.Exists(sRuta) Then Return ""
        Return InfoVersion.CadenaVersionNormalizada(FileVersionInfo.GetVersionInfo(sRuta))
    End Function
End Module
