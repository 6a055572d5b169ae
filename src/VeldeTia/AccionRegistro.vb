' Writes values under HKEY_LOCAL_MACHINE and grants the current user full control of a key. The
' two writers open the key for writing, create it when it is missing, write a DWORD or a string
' value and report success as a Boolean, closing the key afterwards. SetRegSecurity changes the
' key's access rules in two gated steps and returns whether they succeeded.
Option Strict On
Imports Microsoft.Win32
Imports System.Security.AccessControl

Module AccionRegistro

    Public Function EscribirInteger(KeyName As String, KeyValue As String, Value As Integer) As Boolean
        Dim RegKey As RegistryKey = Nothing

        Try
            ' OpenSubKey returns Nothing for an absent key, which switches to CreateSubKey; any
            ' failure, such as lacking rights to HKLM, ends in False.
            RegKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey(KeyName, True)
            If RegKey Is Nothing Then
                RegKey = Registry.LocalMachine.CreateSubKey(KeyName)
            End If

            RegKey.SetValue(KeyValue, Value, RegistryValueKind.DWord)
            EscribirInteger = True

        Catch ex As Exception
            EscribirInteger = False

        End Try

        ' The key is closed after the Try block, so it is released whether or not SetValue
        ' succeeded.
        If RegKey IsNot Nothing Then
            RegKey.Close()
        End If
    End Function

    Public Function EscribirString(KeyName As String, KeyValue As String, Value As String) As Boolean
        Dim RegKey As RegistryKey = Nothing

        Try
            ' Same open-or-create path as EscribirInteger, but the value is stored as a string.
            RegKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey(KeyName, True)
            If RegKey Is Nothing Then
                RegKey = Registry.LocalMachine.CreateSubKey(KeyName)
            End If

            RegKey.SetValue(KeyValue, Value, RegistryValueKind.String)
            EscribirString = True

        Catch ex As Exception
            EscribirString = False

        End Try

        If RegKey IsNot Nothing Then
            RegKey.Close()
        End If
    End Function


    Public Function SetRegSecurity(subKeyPath As String) As Boolean
        Dim bOk As Boolean = False
        Dim subKeyForAccessControl As String = Environment.UserDomainName & "\" & Environment.UserName
        Try
            Const rights As RegistryRights = RegistryRights.FullControl
            Dim rs As RegistrySecurity
            Dim rules As RegistryAccessRule

            Using regKey As RegistryKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey(subKeyPath, True)
                Try
                    rules = New RegistryAccessRule(subKeyForAccessControl, rights, InheritanceFlags.None, PropagationFlags.NoPropagateInherit, AccessControlType.Allow)
                    rs = regKey.GetAccessControl(AccessControlSections.Access)
                    ' Set replaces this user's rules on the key itself only, and bOk reports
                    ' whether the modification succeeded, which gates the second step.
                    rs.ModifyAccessRule(AccessControlModification.[Set], rules, bOk)

                Catch ex As Exception
                End Try
                Try
                    ' The rules are read again from the key, an inherit-only full-control rule for
                    ' subkeys is added, and the result is written back only when the add succeeds.
                    ' A missing key or any error leaves bOk False.
                    If bOk Then
                        rules = New RegistryAccessRule(subKeyForAccessControl, rights, InheritanceFlags.ContainerInherit Or InheritanceFlags.ObjectInherit, PropagationFlags.InheritOnly, AccessControlType.Allow)
                        rs = regKey.GetAccessControl(AccessControlSections.Access)
                        rs.ModifyAccessRule(AccessControlModification.Add, rules, bOk)
                        If bOk Then
                            regKey.SetAccessControl(rs)
                        End If
                    End If
                Catch ex As Exception
                End Try

            End Using

        Catch ex As Exception

        End Try

        Return bOk
    End Function

End Module
