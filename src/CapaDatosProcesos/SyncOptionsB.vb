''' <summary>
''' An IndexedBuffer naming nineteen option slots, 0 to 18, in a 100-character buffer that starts as
''' all '0'; each slot number equals its enumeration value.
''' </summary>
Public Class SyncOptionsB
    Inherits IndexedBuffer(Of SyncOptionsB.SyncOptionsBKind)

    Private Const MaxItems As Integer = 100

    ''' <summary>
    ''' Members run contiguously from zero. An unassigned value is Tickets_Barra.
    ''' </summary>
    Public Enum SyncOptionsBKind As Integer
        Tickets_Barra = 0
        Tickets_Mesas = 1
        Facturas_Albaranes = 2
        Resumen_Total = 3
        Traspaso_Hotel = 4
        Mesas = 5
        Facturas_Pendientes = 6
        Invitaciones = 7
        Propinas = 8
        Invitaciones_Mesas = 9
        Menus = 10
        FastFood = 11
        ' Slots CapaDatosProcesos's TableConverter also clears.
        Varios = 12
        FacturasVenta = 13
        Agenda = 14
        FacturasCompra = 15
        VentasWEB = 16
        Packs = 17
        ConfiguracionTPV = 18
    End Enum

    Public Sub New()
        ' Positions 19 to 99 have no named member but can still be reached by casting a number,
        ' while 100 or more falls outside the array.
        Buffer = New String("0"c, MaxItems).ToCharArray
    End Sub

    Protected Overrides Function IndexOf(ByVal bit As SyncOptionsBKind) As Integer
        Return CInt(bit)
    End Function

    Protected Overrides Function ItemAt(ByVal bit As Integer) As SyncOptionsBKind
        ' The cast is unchecked, so an index of 40 yields a SyncOptionsBKind of 40 that matches no
        ' name.
        Return CType(bit, SyncOptionsBKind)
    End Function
End Class
