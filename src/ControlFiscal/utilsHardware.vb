' Collects the MAC addresses of interfaces that are up and not loopback, normalised to uppercase
' with no separators. Hardware identifiers are compared after the same normalisation, so "aa-bb"
' and "AA:BB" count as equal. A static debug identifier and an optional debug MAC can inject extra
' values.
Imports System.Net.NetworkInformation
Public Class UtilsHardware

    ''' <summary>
    ''' When non-empty, ListaNumSerieDebug returns it as a one-item list; otherwise that function
    ''' returns Nothing, not an empty list.
    ''' </summary>
    Public Shared ID_Dispositivo_DEBUG As String = Nothing

    Public Shared Function ListaNumSerieDebug() As List(Of String)

        If String.IsNullOrEmpty(ID_Dispositivo_DEBUG) = False Then
            Return New List(Of String) From {ID_Dispositivo_DEBUG}
        End If

        Return Nothing
    End Function

    Public Shared Function IdentificadoresTarjetasRed(Optional ByVal sMacDEBUG As String = Nothing) As HashSet(Of String)

        Dim Resultado As New HashSet(Of String)

        Dim TodasLasInterfaces() As NetworkInterface

        TodasLasInterfaces = NetworkInterface.GetAllNetworkInterfaces()

        For Each sNetw As NetworkInterface In TodasLasInterfaces

            If sNetw.OperationalStatus <> OperationalStatus.Up Then Continue For

            If sNetw.NetworkInterfaceType = NetworkInterfaceType.Loopback Then Continue For

            Dim sMac As String = NormalizaDireccionMac(sNetw.GetPhysicalAddress().ToString())

            ' Two interfaces sharing an address yield a single entry.
            If Resultado.Contains(sMac) = False Then
                Resultado.Add(sMac)
            End If

        Next sNetw

        ' The debug MAC is normalised and added after the real ones, so it matches like an
        ' installed interface.
        If String.IsNullOrEmpty(sMacDEBUG) = False Then
            Dim sIDDebug As String = NormalizaDireccionMac(sMacDEBUG)
            If Resultado.Contains(sIDDebug) = False Then
                Resultado.Add(sIDDebug)
            End If
        End If

        Return Resultado
    End Function
    Public Shared Function NormalizaDireccionMac(ByVal sIn As String) As String

        If String.IsNullOrEmpty(sIn) Then Return ""

        ' Example: "aa:bb-cc dd" becomes "AABBCCDD". Only spaces, colons and dashes are removed.
        Return sIn.Replace(" ", "").Replace(":", "").Replace("-", "").ToUpper

    End Function

    '===== Lo generalizamos

    Public Shared Function IdentificadoresHardwareIguales(ByVal sID1 As String, ByVal sID2 As String) As Boolean

        If NormalizaDireccionMac(sID1) = NormalizaDireccionMac(sID2) Then
            Return True
        End If

        Return False
    End Function

    ''' <summary>
    ''' Each set member is normalised as well, so the set may hold raw formats. An empty set gives
    ''' False.
    ''' </summary>
    Public Shared Function IdentificadorHardwareEnConjunto(ByVal sID1 As String, ByVal sLID2 As HashSet(Of String)) As Boolean

        Dim sID1N As String = NormalizaDireccionMac(sID1)

        For Each sID2 As String In sLID2
            If sID1N = NormalizaDireccionMac(sID2) Then
                Return True
            End If
        Next

        Return False
    End Function


End Class
