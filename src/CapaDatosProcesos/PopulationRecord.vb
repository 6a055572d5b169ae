''' <summary>
''' Towns by postcode (Poblaciones): the maintenance the imports use to add a town and the customer
''' maintenance reads a postcode's town and province from.
''' </summary>
Public Class PopulationRecord
    Inherits CapaUtil.zMantenimiento

    Public Cabecera As CapaDatos.DsPoblaciones.PoblacionesRow

    Public Sub New()
        MyBase.New(0)
        EnlaceCabecera(New CapaDatos.DsPoblaciones.PoblacionesDataTable)
    End Sub

    Protected Overrides Sub EnlaceTipadoCabecera(ByRef dr As DataRow)
        Cabecera = dr
    End Sub

End Class
