''' <summary>
''' Holds report options in a 100-character buffer, set to all '0' at construction, with IndexOf and
''' ItemAt translating between enum members and buffer positions for the IndexedBuffer base. Members
''' run from 1 to 19, so SalonAgrupado is slot 0 and Varios is slot 18.
''' </summary>
Public Class SyncOptionsD
    Inherits IndexedBuffer(Of SyncOptionsD.SyncOptionsDKind)

    Private Const MaxItems As Integer = 100

    ''' <summary>
    ''' This enum starts at 1. The default 0 is not a member, and Enum.IsDefined returns False for
    ''' it.
    ''' </summary>
    Public Enum SyncOptionsDKind As Integer
        SalonAgrupado = 1
        SalonDesgloseVentaFamilia = 2
        SalonDetallado = 3
        SalonProporciones = 4
        SalonProporcionesPersonal = 5
        SalonTicketsPersonal = 6
        SalonPersonalDetallado = 7
        AnchoDesgloseVentaFamilia = 8
        AnchoDetallado = 9
        AnchoProporciones = 10
        AnchoTicketsPersonal = 11
        AnchoPersonalDetallado = 12
        ' Automatic reports CapaDatosProcesos's TableConverter also clears.
        Caja_PeriodoAdicional = 13
        CierreTerminal_PeriodoAdicional = 14
        InformeStocks = 15
        InformesCentralGestion = 16
        InformesGestion = 17
        Trazabilidad = 18
        Varios = 19
    End Enum

    Public Sub New()
        Buffer = New String("0"c, MaxItems).ToCharArray
    End Sub

    Protected Overrides Function IndexOf(ByVal bit As SyncOptionsDKind) As Integer
        ' The shift by one maps Varios (19) to slot 18 and the unassigned value 0 to -1.
        Return CInt(bit) - 1
    End Function

    Protected Overrides Function ItemAt(ByVal bit As Integer) As SyncOptionsDKind
        Return CType(bit + 1, SyncOptionsDKind)
    End Function
End Class
