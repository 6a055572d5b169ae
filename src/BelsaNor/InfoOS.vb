' Reports facts about the current Windows session and operating system. User, machine and domain
' names come from Environment, and administrator status comes from the current Windows identity.
' Most OS facts come from the first Win32_OperatingSystem row returned by WMI, which
' _DameManejadorSO wraps in OperatingSystem0 and caches in moSistemaOperativo. Each wrapper
' catches any exception and returns "" or 0 instead of throwing. VersionNT reads the Windows NT
' CurrentVersion registry key directly rather than using WMI.
Imports System.Management
Imports BelsaNor.ROOT.CIMV2
Imports Microsoft.Win32
Imports System.Globalization
Imports System.Security.Principal


Public Module InfoOS
    Private moSO As ManagementObject
    ''' <summary>
    ''' Filled lazily by _DameManejadorSO. It stays Nothing while the WMI query returns no rows, so
    ''' every later call repeats the query until one succeeds.
    ''' </summary>
    Private moSistemaOperativo As OperatingSystem0

    ''' <summary>
    ''' Checks the current process identity for the built-in Administrators role; any failure counts
    ''' as not being an administrator.
    ''' </summary>
    Public Function SoyUsuarioAdministrador() As Boolean
        Try
            Dim WrkId = WindowsIdentity.GetCurrent()
            Dim WrkPrincipal = New WindowsPrincipal(WrkId)
            Dim bEsAdministrador = WrkPrincipal.IsInRole(WindowsBuiltInRole.Administrator)
            Return bEsAdministrador
        Catch ex As Exception
            Return False
        End Try
    End Function

    Public Function NombreMaquina() As String
        ' Microsoft propuso el uso de LogonServercpp propiedad, sin embargo, esta propiedad no está confirmado.
        ' para que funcione y, a veces, daba un resultado inesperado. Uso de la propiedad de la 
        ' Environment.MachineName
        Return Environment.MachineName
    End Function

    Public Function NombreRed() As String
        'Microsoft limpió el dominio, lo que implica el uso de GPOs más complicado de explicar
        'y presentación de resultados que en algunos casos lleva a error.
        'Por lo tanto, la llamada principal fue sugerida sobre la propiedad de Environment.UserDomainName
        Return Environment.UserDomainName
    End Function

    Public Function NombreUsuario() As String
        Return Environment.UserName
    End Function

    Public Function BitsDelEntornoDeEjecucion() As Integer
        ' IntPtr.Size is 4 in a 32-bit process and 8 in a 64-bit one, so this gives 32 or 64 for
        ' the running process, not the OS. A 32-bit process on 64-bit Windows returns 32 here
        ' while BitsDelSistemaOperativo returns 64.
        Return IntPtr.Size * 8
    End Function

    Public Function BitsDelSistemaOperativo() As Integer
        Try
            ' Expects text like "64 bits" or "64-bit", which lowered and stripped becomes "64". Any other
            ' wording makes CInt throw and the result is 0.
            Return CInt(_DameManejadorSO.OSArchitecture.ToLower.Replace(" bits", "").Replace("-bit", ""))
        Catch ex As Exception
            Return 0
        End Try
    End Function

    Public Function IdiomaDelSistemaOperativo() As String
        Try
            ' OSLanguage is a Windows language ID; for example 1033 gives
            ' CultureInfo(1033).NativeName, "English (United States)". A code CultureInfo does not
            ' recognise throws and yields "".
            Dim Codigo As Integer = CInt(_DameManejadorSO.OSLanguage)
            Return New CultureInfo(Codigo, False).NativeName
        Catch ex As Exception
            Return ""
        End Try
    End Function

    Public Function SystemDrive() As String
        Try
            Return _DameManejadorSO.SystemDrive
        Catch ex As Exception
            Return ""
        End Try
    End Function

    Public Function SystemDirectory() As String
        Try
            Return _DameManejadorSO.SystemDirectory
        Catch ex As Exception
            Return ""
        End Try
    End Function

    Public Function NombreSistemaOperativo() As String
        Try
            Return _DameManejadorSO.Caption
        Catch ex As Exception
            Return ""
        End Try
    End Function

    Public Function Plataforma() As String
        Try
            Return _DameManejadorSO.OSType.ToString.ToUpper
        Catch ex As Exception
            Return ""
        End Try
    End Function

    Public Function Version() As String
        Try
            Return _DameManejadorSO.Version
        Catch ex As Exception
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' All four outputs are reset to 0 first, so a missing key leaves them at 0. Any value absent
    ''' from the key also reads as 0. CurrentBuild and ReleaseId are converted from text, for
    ''' example "1607" to 1607.
    ''' </summary>
    Public Sub VersionNT(ByRef MajorVersion As Integer, ByRef MinorVersion As Integer, ByRef Build As Integer, ByRef ReleaseID As Integer)
        Dim regKey As Microsoft.Win32.RegistryKey = Nothing
        Try
            MajorVersion = 0
            MinorVersion = 0
            Build = 0
            ReleaseID = 0
            regKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows NT\CurrentVersion",
                                                      False)
            If regKey IsNot Nothing Then
                MajorVersion = CInt(regKey.GetValue("CurrentMajorVersionNumber", 0))
                MinorVersion = CInt(regKey.GetValue("CurrentMinorVersionNumber", 0))
                Build = CInt(regKey.GetValue("CurrentBuild", 0))
                ReleaseID = CInt(regKey.GetValue("ReleaseId", 0))
            End If
        Catch ex As Exception
            ' Zeroes everything, so a conversion failure on a later value also discards the values
            ' already read.
            MajorVersion = 0
            MinorVersion = 0
            Build = 0
            ReleaseID = 0
        End Try
        ' Runs after both the normal and the exception path, so an opened key is always released.
        If regKey IsNot Nothing Then regKey.Close()
    End Sub
    Public Function ServicePackMajorVersion() As Integer
        Try
            Return _DameManejadorSO.ServicePackMajorVersion
        Catch ex As Exception
            Return 0
        End Try
    End Function

    Public Function ServicePackMinorVersion() As Integer
        Try
            Return _DameManejadorSO.ServicePackMinorVersion
        Catch ex As Exception
            Return 0
        End Try
    End Function

    Public Function ServicePackString() As String
        Try
            With _DameManejadorSO()
                Dim DigitoMayor As Integer = .ServicePackMajorVersion
                Dim DigitoMenor As Integer = .ServicePackMinorVersion

                ' Example: major 3 and minor 0 give "3.0"; 0 and 0 give "" rather than "0.0".
                If DigitoMayor > 0 OrElse DigitoMenor > 0 Then
                    Return String.Format("{0}.{1}", DigitoMayor, DigitoMenor)
                Else
                    Return ""
                End If
            End With
        Catch ex As Exception
            Return ""
        End Try
    End Function


    ''' <summary>
    ''' Si WMI responde: una consulta de Win32_OperatingSystem devuelve su fila.
    ''' </summary>
    Public Function TestWMI() As Boolean
        ' ListaManagementObject swallows query errors and returns an empty list, so a failing WMI
        ' reports False here instead of throwing.
        Return ListaManagementObject("root\CIMV2", "Select * From Win32_OperatingSystem").Count > 0
    End Function

    Private Function _DameManejadorSO() As OperatingSystem0
        If moSistemaOperativo IsNot Nothing Then Return moSistemaOperativo

        Dim Lista = ListaManagementObject("root\CIMV2",
                                          "Select * From Win32_OperatingSystem")
        ' Only the first row is kept.
        For Each MO In Lista
            moSistemaOperativo = New OperatingSystem0(MO)
            Exit For
        Next
        ' Returns Nothing when WMI gave no rows; callers then throw on member access inside their
        ' own Try and fall back to their default.
        Return moSistemaOperativo

    End Function


End Module
