' Registers, reads and removes a program's entry under the machine-wide (HKLM) Run key, the entry
' Windows uses to start programs at logon. Reads open the key read-only and return False or an
' empty string on any failure. Writes and deletes first check that the current Windows user is in
' the Administrators role, and otherwise return without doing anything. Every registry access
' swallows its exceptions, so callers never get an error back.
Imports Microsoft.Win32

Public Module WinStartupUtil
    Public Const RunSubKeyPath As String = "Software\Microsoft\Windows\CurrentVersion\Run"
    Public Const RunSubKeyPathSysWow64 As String = "Software\Wow6432Node\Microsoft\Windows\CurrentVersion\Run"
    Public Const RunOnceSubKeyPath As String = "Software\Microsoft\Windows\CurrentVersion\RunOnce"
    Public Const RunOnceSubKeyPathSysWow64 As String = "Software\Wow6432Node\Microsoft\Windows\CurrentVersion\RunOnce"

    Public Function SoyAdministrador() As Boolean
        My.User.InitializeWithWindowsUser()
        Return My.User.IsInRole(ApplicationServices.BuiltInRole.Administrator)
    End Function

    Public Function AutoarranqueAplicacionExiste(IdentificadorAplicacion As String) As Boolean
        Try
            Using RegKey As RegistryKey = Registry.LocalMachine.
                OpenSubKey(RunSubKeyPath, False)
                ' If the Run key is absent, OpenSubKey returns Nothing and the resulting
                ' NullReferenceException lands in the Catch, giving False.
                Return (RegKey.GetValue(IdentificadorAplicacion) IsNot Nothing)
            End Using
        Catch ex As Exception
        End Try
        Return False
    End Function
    Public Function AutoarranqueAplicacionPathGet(IdentificadorAplicacion As String) As String
        Try
            Using RegKey As RegistryKey = Registry.LocalMachine.
                OpenSubKey(RunSubKeyPath, False)
                Dim Valor = RegKey.GetValue(IdentificadorAplicacion)
                ' A missing value and a failed read both give "", so callers cannot tell them
                ' apart.
                If Valor Is Nothing Then Return ""
                Return CType(Valor, String)
            End Using
        Catch ex As Exception
        End Try
        Return ""
    End Function

    Public Sub AutoarranqueAplicacionPathSet(IdentificadorAplicacion As String, Path As String)
        ' Writing under HKLM needs administrator rights, so non-admin callers return without any
        ' write being attempted.
        If Not SoyAdministrador() Then Exit Sub
        Try
            Using RegKey As RegistryKey = Registry.LocalMachine.
                OpenSubKey(RunSubKeyPath, True)
                RegKey.SetValue(IdentificadorAplicacion, Path)
            End Using
        Catch ex As Exception
        End Try
    End Sub
    Public Sub AutoarranqueAplicacionPathDelete(IdentificadorAplicacion As String)
        If Not SoyAdministrador() Then Exit Sub
        Try
            Using RegKey As RegistryKey = Registry.LocalMachine.
                OpenSubKey(RunSubKeyPath, True)
                ' DeleteValue throws when the value does not exist, and the Catch makes deleting
                ' an absent entry a no-op.
                RegKey.DeleteValue(IdentificadorAplicacion)
            End Using
        Catch ex As Exception
        End Try
    End Sub

End Module
