''' <summary>
''' Maintenance of one remittance type (table Tipos_Remesas), read by code.
''' </summary>
Public Class InvoiceRecord2
    Inherits CapaUtil.zMantenimiento

    Public CurrentRow As CapaDatos_Gestion.DsTiposRemesas.Tipos_RemesasRow

    Public Sub New()
        MyBase.New(0)
        EnlaceCabecera(New CapaDatos_Gestion.DsTiposRemesas.Tipos_RemesasDataTable)
    End Sub

    Protected Overrides Sub EnlaceTipadoCabecera(ByRef dr As DataRow)
        CurrentRow = dr
    End Sub

End Class
