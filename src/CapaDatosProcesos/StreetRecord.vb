''' <summary>
''' Maintenance of one street of the home-delivery street map (table Calles: its zone, the even and
''' odd number ranges, postcode, town and the street's offer), read by code.
''' </summary>
Public Class StreetRecord
    Inherits CapaUtil.zMantenimiento

    Public Cabecera As CapaDatos.DsCalles.CallesRow

    Public Sub New()
        MyBase.New(0)
        EnlaceCabecera(New CapaDatos.DsCalles.CallesDataTable)
    End Sub

    Protected Overrides Sub EnlaceTipadoCabecera(ByRef dr As DataRow)
        Cabecera = dr
    End Sub

End Class
