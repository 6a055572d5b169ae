' Declares COM interop signatures for the Windows Network List Manager: a dispatch interface whose
' GetConnectivity returns current connectivity flags, and the event sink that receives
' connectivity changes.
Imports CapaUtil
Imports System.Runtime.InteropServices

Namespace Global.NETWORKLIST
    ''' <summary>
    ''' These are bit flags, so &amp;H40 Or &amp;H400 = &amp;H440 means IPv4 and IPv6 internet; test
    ''' with And, not equality.
    ''' </summary>
    Public Enum NLM_CONNECTIVITY
        NLM_CONNECTIVITY_DISCONNECTED = &H0
        NLM_CONNECTIVITY_IPV4_NOTRAFFIC = &H1
        NLM_CONNECTIVITY_IPV6_NOTRAFFIC = &H2
        NLM_CONNECTIVITY_IPV4_SUBNET = &H10
        NLM_CONNECTIVITY_IPV4_LOCALNETWORK = &H20
        NLM_CONNECTIVITY_IPV4_INTERNET = &H40
        NLM_CONNECTIVITY_IPV6_SUBNET = &H100
        NLM_CONNECTIVITY_IPV6_LOCALNETWORK = &H200
        NLM_CONNECTIVITY_IPV6_INTERNET = &H400
    End Enum

    <ComImport>
    <Guid("DCB00000-570F-4A9B-8D69-199FDBA5723B")>
    <InterfaceType(ComInterfaceType.InterfaceIsIDispatch)>
    Public Interface INetworkListManager

        <DispId(7)>
        Function GetConnectivity() As NLM_CONNECTIVITY

    End Interface

    <ComImport>
    <Guid("DCB00001-570F-4A9B-8D69-199FDBA5723B")>
    <InterfaceType(ComInterfaceType.InterfaceIsIUnknown)>
    Public Interface INetworkListManagerEvents
        Sub ConnectivityChanged(<[In]> newConnectivity As NLM_CONNECTIVITY)
    End Interface
End Namespace
