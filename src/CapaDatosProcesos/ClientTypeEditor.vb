''' <summary>
''' Maintenance of one customer type (table Tipos_Clientes), read by code.
''' </summary>
Public Class ClientTypeEditor
    Inherits CapaUtil.zMantenimiento

    Public CurrentRow As CapaDatos_Gestion.DsTiposClientes.Tipos_ClientesRow

    Public Sub New()
        MyBase.New(0)
        EnlaceCabecera(New CapaDatos_Gestion.DsTiposClientes.Tipos_ClientesDataTable)
    End Sub

    Protected Overrides Sub EnlaceTipadoCabecera(ByRef dr As DataRow)
        CurrentRow = dr
    End Sub

End Class
