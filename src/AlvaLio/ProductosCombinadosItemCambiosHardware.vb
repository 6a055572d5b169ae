' Records one requested change to a billed hardware line: the billing id, a reason, a serial
' number and the id of the line being changed. The class is marked Serializable so it can travel
' inside ProductosCombinadosCambioHardwareItem.ListaCambiosHardware.
Imports System

<Serializable()>
Public Class ProductosCombinadosItemCambiosHardware

    Private _IdFacturacion As Long
    Public Property IdFacturacion() As Long
        Get
            Return _IdFacturacion
        End Get
        Set(ByVal value As Long)
            _IdFacturacion = value
        End Set
    End Property


    Private _MotivoCambio As String
    Public Property MotivoCambio() As String
        Get
            Return _MotivoCambio
        End Get
        Set(ByVal value As String)
            _MotivoCambio = value
        End Set
    End Property

    Private _NumeroDeSerie As String
    Public Property NumeroDeSerie() As String
        Get
            Return _NumeroDeSerie
        End Get
        Set(ByVal value As String)
            _NumeroDeSerie = value
        End Set
    End Property

    ''' <summary>
    ''' This is an Integer while IdFacturacion is a Long. It matches the Integer type of
    ''' ProductosCombinadosItemHardware.IdentificadorProducto.
    ''' </summary>
    Private _IdentificadorLineaQueModifica As Integer
    Public Property IdentificadorLineaQueModifica() As Integer
        Get
            Return _IdentificadorLineaQueModifica
        End Get
        Set(ByVal value As Integer)
            _IdentificadorLineaQueModifica = value
        End Set
    End Property

End Class
