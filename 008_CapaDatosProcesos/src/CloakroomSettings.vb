Imports CapaDatos

Partial Public Class CloakroomSettings
    Implements IDisposable

    Private ReadOnly mdtConfigGuardarropas As DsConfigGuardarropa.ConfigGuardarropaDataTable

    Dim mEmpleadoLogado As Decimal
    Dim mFilaGuardarropaCheckIn As DsConfigGuardarropa.ConfigGuardarropaRow

    Private ReadOnly mObjDatos As System.Data.DataTable
    Private ReadOnly mIndexToCero As Integer

    Private NombreTicket As String
    Private NroOfertasRegaloActivas As Boolean

    Public Event CheckRequested As CheckHandler

    ''' <summary>
    ''' Values start at 1, so a zero state matches none of these.
    ''' </summary>
    Private Enum CloakroomState As Short
        Available = 1
        Occupied = 2
        Reserved = 3
    End Enum

    ''' <summary>
    ''' The handler reports through CreditoLineaActual whether the current line is credit.
    ''' </summary>
    Public Delegate Sub CheckHandler(Obj As CloakroomSettings, ByRef CreditoLineaActual As Boolean)

    Public Sub Dispose() Implements IDisposable.Dispose
        If mdtConfigGuardarropas IsNot Nothing Then mdtConfigGuardarropas.Dispose()
        If mObjDatos IsNot Nothing Then mObjDatos.Dispose()
    End Sub

End Class
