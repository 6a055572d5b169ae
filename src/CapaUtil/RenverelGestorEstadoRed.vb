Imports System.Runtime.InteropServices
Imports System.Runtime.InteropServices.ComTypes
Imports NETWORKLIST

' Siguiendo los ejemplos de:
' https://msdn.microsoft.com/en-us/library/windows/desktop/aa965813(v=vs.85).aspx
' https://www.gemalto.com/techno/mobile/ngf/documents/app_notes/ngf_detecting_gsm_network.pdf
''' <summary>
''' Singleton that subscribes to Network List Manager connectivity events. It raises RedCambioEstado
''' only when the state flips between connected and not connected.
''' </summary>
Friend Class RenverelGestorEstadoRed
    Implements NETWORKLIST.INetworkListManagerEvents

    ' NOTA: FUNCIONA EN WINDOWS XP, WINDOWS SERVER 2008 O SUPERIOR

    Private mCookie As Integer = 0
    Private mIcp As IConnectionPoint
    Private mNlm As INetworkListManager
    Private mHayConexion As Boolean = True
    Public Event RedCambioEstado(ByVal EsReactivacion As Boolean)

#Region "Singleton"
    Private Shared shGestorRed As RenverelGestorEstadoRed
    Private Shared objBloqueo As New Object
    ''' <summary>
    ''' The first call creates the instance and subscribes it. If iniciar throws, the error is
    ''' swallowed and the instance is still returned. HayConexion then keeps its initial True unless
    ''' iniciar got as far as reading the connectivity, and no events arrive.
    ''' </summary>
    Public Shared Function GetGestorRed() As RenverelGestorEstadoRed
        ' No repetir la inicialización del puerto
        SyncLock (objBloqueo)
            If (shGestorRed Is Nothing) Then
                shGestorRed = New RenverelGestorEstadoRed
                Try
                    shGestorRed.iniciar()
                Catch ex As Exception
                End Try
            End If
        End SyncLock
        Return shGestorRed
    End Function
    Protected Sub New()
        MyBase.New
    End Sub
#End Region

    Private Sub INetworkListManagerEvents_ConnectivityChanged(newConnectivity As NLM_CONNECTIVITY) Implements INetworkListManagerEvents.ConnectivityChanged
        Dim blEstadoPrevio As Boolean = mHayConexion
        ' Any nonzero NLM_CONNECTIVITY flag counts as connected. Zero means disconnected.
        mHayConexion = (newConnectivity <> NLM_CONNECTIVITY.NLM_CONNECTIVITY_DISCONNECTED)
        ' Xor lets through transitions only, so repeated notifications of the same state raise
        ' nothing. The argument is the new state: True means reconnected.
        If (blEstadoPrevio Xor mHayConexion) Then
            '% Se ha cambiado de estado
            RaiseEvent RedCambioEstado(mHayConexion)
            Application.DoEvents()
        End If
    End Sub

    Private Sub iniciar()
        'Instanciar el objeto singleton de Window que controla la red y bindarlo
        mNlm = CType(Activator.CreateInstance(Marshal.GetTypeFromCLSID(New Guid("DCB00C01-570F-4A9B-8D69-199FDBA5723B"))), INetworkListManager)

        ' Obtener el estado inicial
        Dim ntwkConnection As NLM_CONNECTIVITY = mNlm.GetConnectivity()
        mHayConexion = (ntwkConnection <> NLM_CONNECTIVITY.NLM_CONNECTIVITY_DISCONNECTED)

        For Each myConnection As Integer In DirectCast(System.Enum.GetValues(GetType(NLM_CONNECTIVITY)), Integer())
        Next

        Console.WriteLine("Subscribing the INetworkListManagerEvents")

        ' The Component Object Model (COM) provides the IConnectionPointContainer
        ' interface for managing connection points. This interface enumerates all
        ' the INetworkListManagerEvents connections between a component and its
        ' client. The client calls the FindConnectionPoint method of this interface
        ' when querying for a certain connection point used to receive event
        ' notifications from a component.
        Dim icpc As IConnectionPointContainer = mNlm
        Dim networklist As Guid = GetType(INetworkListManagerEvents).GUID

        ' mIcp is left as Nothing unless this succeeds. Parar depends on that.
        icpc.FindConnectionPoint(networklist, mIcp)

        ' The cookie identifies this subscription and must be passed to Unadvise.
        mIcp.Advise(Me, mCookie)
    End Sub
    Public Sub Parar()
        If (mIcp IsNot Nothing) Then
            mIcp.Unadvise(mCookie)
        End If
    End Sub
    Public ReadOnly Property HayConexion As Boolean
        Get
            Return mHayConexion
        End Get
    End Property
End Class
