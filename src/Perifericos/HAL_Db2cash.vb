''' <summary>
''' Connects to a cash service through a native client library, sends it payment data and closes the
''' link. Callers connect with Conectar, send with Enviar and close with Desconectar. The class
''' holds no connection state of its own. Each call reports success as an empty string and failure
''' as the name of the error.
''' </summary>
Public Class HAL_Db2cash

    ''' <summary>
    ''' Values mirror the native return codes; any other code is treated as success by the callers
    ''' below.
    ''' </summary>
    Private Enum Db2CashResult
        ' If the function call is OK
        OK = 1

        ' If the connection is lost to the Db2Cash service
        NetworkError = -1

        ' If the connection is lost to the CashGuard
        CashGuardError = 0

    End Enum

    Private Declare Function Connect Lib "Db2CashClient.dll" (ByVal sIP As String) As Db2CashResult
    Private Declare Sub Close Lib "Db2CashClient.dll" ()
    Private Declare Function Send Lib "Db2CashClient.dll" (ByVal message As String) As Db2CashResult

    Public Shared Function Conectar(ByVal sIP As String) As String

        ' A missing or empty address falls back to the local machine.
        If (sIP Is Nothing) OrElse (sIP = "") Then
            sIP = "127.0.0.1"
        End If

        Dim Resultado As Db2CashResult
        Resultado = Connect(sIP)


        ' A network error triggers one close and reconnect; a second failure is returned.
        If Resultado = Db2CashResult.NetworkError Then
            Close()
            Resultado = Connect(sIP)
        End If

        If Resultado = Db2CashResult.NetworkError Then
            Return "Db2CashResult.NetworkError"

        ElseIf Resultado = Db2CashResult.CashGuardError Then
            Return "Db2CashResult.CashGuardError"

        Else
            Return ""
        End If

    End Function

    Public Shared Sub Desconectar()

        Close()

    End Sub

    Public Shared Function Enviar(ByVal TicketID As Integer, ByVal sCajero As String, _
        ByVal sTeminal As String, ByVal CantidadPagar As Decimal) As String

        Dim Cultura As Globalization.CultureInfo
        ' en-US forces a dot separator, so 12.5 becomes "12.50".
        Cultura = Globalization.CultureInfo.CreateSpecificCulture("en-US")

        Dim sCantidadPagar As String
        sCantidadPagar = CantidadPagar.ToString("0.00", Cultura)

        Dim sTicketID As String
        sTicketID = TicketID.ToString


        'End of the string must be E

        sCajero = sCajero.Replace(":"c, " "c)
        ' Colons separate message fields, so colons in these values become spaces.
        sTeminal = sTeminal.Replace(":"c, " "c)

        Dim message As String
        ' Ticket 7, cashier "C1", terminal "T1" and 12.5 give "DATA:7:C1:T1:12.50:E".
        message = String.Format("DATA:{0}:{1}:{2}:{3}:E", _
        sTicketID, sCajero, sTeminal, sCantidadPagar)

        Dim Resultado As Db2CashResult
        Resultado = Send(message)

        If Resultado = Db2CashResult.NetworkError Then
            Return "Db2CashResult.NetworkError"

        ElseIf Resultado = Db2CashResult.CashGuardError Then
            Return "Db2CashResult.CashGuardError"

        Else
            Return ""
        End If

    End Function

End Class
