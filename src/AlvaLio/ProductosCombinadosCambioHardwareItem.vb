' Groups hardware-change entries under one contract number for serialization.
Imports System

<Serializable()>
Public Class ProductosCombinadosCambioHardwareItem


    Private _NumContrato As Long
    Public Property NumContrato() As Long
        Get
            Return _NumContrato
        End Get
        Set(ByVal value As Long)
            _NumContrato = value
        End Set
    End Property

    ''' <summary>
    ''' The list starts empty, so callers can Add without creating it. The setter can still replace
    ''' it with Nothing.
    ''' </summary>
    Private _ListaCambiosHardware As List(Of ProductosCombinadosItemCambiosHardware) = New List(Of ProductosCombinadosItemCambiosHardware)
    Public Property ListaCambiosHardware() As List(Of ProductosCombinadosItemCambiosHardware)
        Get
            Return _ListaCambiosHardware
        End Get
        Set(ByVal value As List(Of ProductosCombinadosItemCambiosHardware))
            _ListaCambiosHardware = value
        End Set
    End Property

End Class
