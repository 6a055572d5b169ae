Imports CapaDatos.DsParametrosTpv
Imports CapaUtil.ModTiposTpv
Imports CapaDatos.clsLoadConfig
Imports CapaUtil.CapaPad
Imports CapaUtil.DsClases

''' <summary>
''' Holds per-key registries of TPV functions and seats, plus the waiter currently in use.
''' </summary>
Public Class WaiterTableMap

#Region " ENUMERACIONES "

    ''' <summary>
    ''' Zero-based seat positions: First = 0 up to Eighth = 7, eight in all.
    ''' </summary>
    Public Enum Seat As Integer

        First = 0
        Second = 1
        Third = 2
        Fourth = 3
        Fifth = 4
        Sixth = 5
        Seventh = 6
        Eighth = 7

    End Enum

#End Region

#Region " Campos Privados "

    Private mRegistroFuncTpv As Dictionary(Of Decimal, List(Of CapaUtil.ModTiposTpv.FuncionesTpv))

    Private mRegistroActivo As Boolean

    ''' <summary>
    ''' Two registries with the same key and value shape; the backlog one is kept separately from
    ''' the active one.
    ''' </summary>
    Private mRegistroModoPedidoCamarero As Dictionary(Of Decimal, List(Of Seat))
    Private mRegistroModoPedidoCamareroBackLog As Dictionary(Of Decimal, List(Of Seat))

    Private mUsuarioEnUso As CapaDatos.DsCamareros.CamarerosRow
    Private mTemporizador As Boolean
#End Region

#Region " Propiedades "

    ''' <summary>
    ''' Write-only: the assigned waiter cannot be read back through this property.
    ''' </summary>
    Public WriteOnly Property WaiterAssignment As CapaDatos.DsCamareros.CamarerosRow
        Set(ByVal value As CapaDatos.DsCamareros.CamarerosRow)
            mUsuarioEnUso = value
        End Set
    End Property

#End Region

End Class
