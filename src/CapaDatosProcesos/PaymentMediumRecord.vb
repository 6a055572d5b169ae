''' <summary>
''' Maintenance of one collection medium (table MedioDeCobros), read by code.
''' </summary>
Public Class PaymentMediumRecord
    Inherits CapaUtil.zMantenimiento

    Public Cabecera As CapaDatos_Gestion.DsMedioDeCobros.MedioDeCobrosRow

    Public Sub New()
        MyBase.New(0)
        Dim Tabla As New CapaDatos_Gestion.DsMedioDeCobros.MedioDeCobrosDataTable
        Tabla.PrimaryKey = {Tabla.CodigoColumn}
        EnlaceCabecera(Tabla)
    End Sub

    Protected Overrides Sub EnlaceTipadoCabecera(ByRef dr As DataRow)
        Cabecera = dr
    End Sub

End Class
