Imports Microsoft.Win32

''' <summary>
''' Una versión de .NET Framework instalada, tal como la anota el registro.
''' </summary>
Public Class clsInfoFramework
    Public Property Version As String = ""
    Public Property ServicePack As String = ""
    ''' <summary>
    ''' Stays 0 when the registry key has no Release value.
    ''' </summary>
    Public Property Release As Integer
    Public Property Extension As String = ""
End Class

Public Module InfoFramework
    ''' <summary>
    ''' Las versiones de .NET Framework de la clave NDP del registro; vacía si no se puede leer.
    ''' </summary>
    Public Function DameListaFrameworks() As List(Of clsInfoFramework)
        Dim oLista As New List(Of clsInfoFramework)
        Try
            ' If the NDP key is missing, the list is returned empty.
            Using NDP = Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\NET Framework Setup\NDP")
                If NDP Is Nothing Then Return oLista
                For Each sVersion In NDP.GetSubKeyNames()
                    ' Only subkeys starting with "v" are version keys; any others are skipped.
                    If Not sVersion.StartsWith("v") Then Continue For
                    Using Clave = NDP.OpenSubKey(sVersion)
                        ' The version key is listed with an empty extension, then each of its
                        ' subkeys under its own name, so one version can give several entries.
                        AñadeFramework(oLista, Clave, "")
                        For Each sExtension In Clave.GetSubKeyNames()
                            Using SubClave = Clave.OpenSubKey(sExtension)
                                AñadeFramework(oLista, SubClave, sExtension)
                            End Using
                        Next
                    End Using
                Next
            End Using
        Catch ex As Exception
        End Try
        ' Any registry error stops the scan silently, and the entries gathered so far are
        ' returned.
        Return oLista
    End Function

    Private Sub AñadeFramework(oLista As List(Of clsInfoFramework), Clave As RegistryKey, sExtension As String)
        Dim sVersion = CStr(Clave.GetValue("Version", ""))
        ' Keys without a Version value add no entry.
        If sVersion = "" Then Exit Sub
        oLista.Add(New clsInfoFramework With {.Version = sVersion,
                                              .ServicePack = CStr(Clave.GetValue("SP", "")),
                                              .Release = CInt(Clave.GetValue("Release", 0)),
                                              .Extension = sExtension})
    End Sub
End Module
