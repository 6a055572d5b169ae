''' <summary>
''' Command 104. An empty Comando starts a session by issuing an encrypted challenge GUID. A
''' non-empty one must decrypt to the client token followed by that same GUID.
''' </summary>
Public Class CmdExe104_AccessControl
    Inherits CmdDTO104_AccessControl

    Protected _RequiredAccessControl As Boolean
    Protected _AccessControl As Boolean = False
    Private sGUIDsesion As String = ""

    Public Sub New(RequiredAccessControl As Boolean)
        _RequiredAccessControl = RequiredAccessControl
    End Sub

    Public Overrides Sub Execute(ComandosDeSesion As Dictionary(Of Integer, ICommandDTO), ByRef ForzarCierreConexion As Boolean)
        CadenaError = ""
        CadenaReto = ""
        ForzarCierreConexion = False

        ' This only becomes True when a challenge is issued. Any other outcome, success included,
        ' clears sGUIDsesion in Finally, so each challenge can be answered once.
        Dim bDialogoIniciado As Boolean = Nothing
        Try
            'Si Comando es Nothing o "" => Es reto. Devuelvo el mensaje con el reto inicial y finalizo.
            If Comando Is Nothing OrElse Comando = "" Then
                sGUIDsesion = Guid.NewGuid.ToString() '1. Calculo Reto con SessionID en Base64
                CadenaReto = EncriptadoSincronizacion.EncriptaCadena(sGUIDsesion) '2. Devuelvo el mensaje encriptado en Base64 al cliente
                bDialogoIniciado = True
                Exit Try
            End If

            'Si sguid=="" => ERROR: NO EXISTE RETO
            If sGUIDsesion Is Nothing OrElse sGUIDsesion = "" Then
                CadenaError = "ERROR: NO EXISTE RETO PREVIO"
                Exit Try
            End If

            Dim sTokenDesencriptado As String = EncriptadoSincronizacion.DesencriptaCadena(Me.Comando) '4. Comando llega en Base64->DESENCRIPTACIÓN->Decode base64 => Token+SessionID
            'Las dos cadenas base64 deben acabar en la misma cadena, en este orden:
            If Not sTokenDesencriptado.EndsWith(sGUIDsesion) Then
                CadenaError = "ERROR: RETO PREVIO INCORRECTO"
                Exit Try
            End If

            Dim sTokenRecibido As String = sTokenDesencriptado.Substring(0, sTokenDesencriptado.Length - sGUIDsesion.Length)
            'Si los tokens del cliente y el servidor coinciden o son vacíos en ambos...(false en otro caso)
            If (sTokenRecibido = "" AndAlso MiAplicacion.Instancia.ListaTokensAcceso.Count = 0) Then
                _AccessControl = True
                Exit Try
            End If
            '5. Compara Token de sesión con tokens en ConfigAgenteSincronizacion.xml. Debe coincidir unol.. OK. Sino=> CADENA ERROR...
            For Each tokenDisponible In MiAplicacion.Instancia.ListaTokensAcceso
                If (sTokenRecibido = tokenDisponible.Token) Then
                    _AccessControl = True
                    Exit Try
                End If
            Next
            ' This is reached only when no configured token matched exactly.
            CadenaError = "ERROR: TOKEN DE ACCESO INCORRECTO"
            Exit Try

        Catch ex As Exception
            CadenaError = ex.Message
        Finally
            'Si ha fallado el protocolo en cualquier momento me aseguro de que en la siguente llamada se pedirá reto
            If Not bDialogoIniciado Then
                sGUIDsesion = ""
            End If
        End Try
    End Sub

    'FUNCION QUE DEVUELVE SI EL ACCESO ESTÁ AUTORIZADO O NO
    Public Shared Function PuedoAcceder(ComandosDeSesion As Dictionary(Of Integer, ICommandDTO)) As String
        Try
            If Not ComandosDeSesion.ContainsKey(104) Then
                Return "ERROR: EL COMANDO ACCESS CONTROL NO ES ACCESIBLE"
            End If
            ' If entry 104 is another command type, CType throws, and the exception is returned as
            ' error text.
            Dim Command_AccessControl As CmdExe104_AccessControl = CType(ComandosDeSesion.Item(104), CmdExe104_AccessControl)

            ' An empty string means access is allowed. When authorization is not required, the
            ' challenge result is not checked at all.
            If Not Command_AccessControl._RequiredAccessControl Then 'Si no se requiere autorización retorno OK sin comprobar
                Return ""
            End If
            If Not Command_AccessControl._AccessControl Then
                Return "NO DISPONE DE PERMISO PARA ACCEDER AL SERVICIO"
            End If
            Return ""


        Catch ex As Exception
            Return "ERROR COMANDO PUBLICAR: EXCEPCIÓN DEL COMANDO ACCESS CONTROL: " & ex.Message
        End Try
    End Function
End Class
