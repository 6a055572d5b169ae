' Read-only registry helpers for LocalMachine and CurrentUser. Each opens one key, reads one value
' with a default and closes the key. HasException becomes True when the key is missing or reading
' or conversion fails, and DefaultValue is then returned. A missing value under an existing key
' returns the default with HasException False, so the flag does not reveal whether the value
' itself exists.
Imports Microsoft.Win32

Public Module TorraLiaro
    Public Function LeerInteger(KeyName As String, KeyValue As String,
                                DefaultValue As Integer,
                                ByRef HasException As Boolean) As Integer
        Dim Resultado = DefaultValue
        Dim regKey As Microsoft.Win32.RegistryKey = Nothing
        Try
            regKey = Registry.LocalMachine.OpenSubKey(KeyName, False)
            If regKey IsNot Nothing Then
                ' A string value "60012" converts to 60012. A non-numeric value makes CInt throw
                ' before Resultado is assigned, so the default survives.
                Resultado = CInt(regKey.GetValue(KeyValue, DefaultValue))
                HasException = False
            Else
                HasException = True
            End If

        Catch ex As Exception
            HasException = True

        End Try
        ' Placed after the Try so the key is closed on both the normal and the exception path.
        If regKey IsNot Nothing Then regKey.Close()
        Return Resultado
    End Function

    Public Function LeerString(KeyName As String, KeyValue As String,
                               DefaultValue As String,
                               ByRef HasException As Boolean) As String
        Dim Resultado = DefaultValue
        Dim regKey As Microsoft.Win32.RegistryKey = Nothing
        Try
            regKey = Registry.LocalMachine.OpenSubKey(KeyName, False)
            If regKey IsNot Nothing Then
                ' A DWORD such as 15 becomes "15". A multi-string value cannot be cast by CStr,
                ' which throws and leaves the default.
                Resultado = CStr(regKey.GetValue(KeyValue, DefaultValue))
                HasException = False
            Else
                HasException = True
            End If

        Catch ex As Exception
            HasException = True
        End Try
        ' Unlike the other readers, a failure while closing is ignored, so the value already read
        ' is still returned.
        Try
            If regKey IsNot Nothing Then regKey.Close()
        Catch ex As Exception

        End Try

        Return Resultado
    End Function

    Public Function ExisteKeyCurrentUser(Keyname As String) As Boolean
        Dim regKey As Microsoft.Win32.RegistryKey = Nothing
        Try
            regKey = Registry.CurrentUser.OpenSubKey(Keyname, False)
            If regKey IsNot Nothing Then
                ' The key is only opened to test that it exists, so it is closed before reporting
                ' True.
                regKey.Close()
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Return False
        End Try

    End Function


    ''' <summary>
    ''' Same steps as LeerInteger, but under CurrentUser.
    ''' </summary>
    Public Function LeerIntegerCurrentUser(KeyName As String, KeyValue As String,
                                DefaultValue As Integer,
                                ByRef HasException As Boolean) As Integer
        Dim Resultado = DefaultValue
        Dim regKey As Microsoft.Win32.RegistryKey = Nothing
        Try
            regKey = Registry.CurrentUser.OpenSubKey(KeyName, False)
            If regKey IsNot Nothing Then
                Resultado = CInt(regKey.GetValue(KeyValue, DefaultValue))
                HasException = False
            Else
                HasException = True
            End If
        Catch ex As Exception
            HasException = True
        End Try
        If regKey IsNot Nothing Then regKey.Close()
        Return Resultado
    End Function

    ''' <summary>
    ''' Same steps as LeerString under CurrentUser, except that Close is not wrapped in its own Try.
    ''' </summary>
    Public Function LeerStringCurrentUser(KeyName As String, KeyValue As String,
                               DefaultValue As String,
                               ByRef HasException As Boolean) As String
        Dim Resultado = DefaultValue
        Dim regKey As Microsoft.Win32.RegistryKey = Nothing
        Try
            regKey = Registry.CurrentUser.OpenSubKey(KeyName, False)
            If regKey IsNot Nothing Then
                Resultado = CStr(regKey.GetValue(KeyValue, DefaultValue))
                HasException = False
            Else
                HasException = True
            End If
        Catch ex As Exception
            HasException = True
        End Try
        If regKey IsNot Nothing Then regKey.Close()
        Return Resultado
    End Function
End Module
