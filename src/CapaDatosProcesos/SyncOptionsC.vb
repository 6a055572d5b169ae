''' <summary>
''' Holds permission options in a 100-character buffer, set to all '0' at construction, with IndexOf
''' and ItemAt translating between enum members and buffer positions for the IndexedBuffer base. The
''' enum starts at 1, so IndexOf subtracts 1 and ItemAt adds it back: Acceso_a_PLUS_Camareros is
''' slot 0 and PermisosCamareros (15) is slot 14.
''' </summary>
Public Class SyncOptionsC
    Inherits IndexedBuffer(Of SyncOptionsC.SyncOptionsCKind)

    Private Const MaxItems As Integer = 100

    ''' <summary>
    ''' This enum starts at 1, so an unassigned value of 0 matches no member.
    ''' </summary>
    Public Enum SyncOptionsCKind As Integer
        Acceso_a_PLUS_Camareros = 1
        Visión_limitada_del_personal = 2
        Uso_del_Cajón_podemos_lanzarlo_y_abrirlo_con_llave = 3
        Acceso_controlado_a_los_informes_anular_lineas = 4
        Acceso_controlado_a_las_utilidades = 5
        Acceso_a_Recepcion_y_Almacen = 6
        Acceso_al_modulo_Cliente_VIP = 7
        Acceso_controlado_a_las_Reservas_Mesas = 8
        Acceso_al_Mantenimiento_de_Clientes = 9
        ' Permissions CapaDatosProcesos's WaiterPermissions reads.
        VerTotalesResumenSaldos = 10
        VerHistoricoCierresAutomaticos = 11
        ReimpresionInformeCierreLocal = 12
        PermitirConfigurarPerfilesInforme = 13
        GestionarCierresAutomaticos = 14
        PermisosCamareros = 15
    End Enum

    Public Sub New()
        Buffer = New String("0"c, MaxItems).ToCharArray
    End Sub

    Protected Overrides Function IndexOf(ByVal bit As SyncOptionsCKind) As Integer
        ' An unassigned value of 0 maps to -1, outside the buffer.
        Return CInt(bit) - 1
    End Function

    Protected Overrides Function ItemAt(ByVal bit As Integer) As SyncOptionsCKind
        Return CType(bit + 1, SyncOptionsCKind)
    End Function
End Class
