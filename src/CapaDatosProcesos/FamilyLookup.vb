''' <summary>
''' Maintenance of one family (table Familias), read by code, and the shared lookups on it.
''' </summary>
Public Class FamilyLookup
    Inherits CapaUtil.zMantenimiento

    Public Cabecera As CapaDatos_Stocks.DsFamilias.FamiliasRow

    Public Sub New()
        MyBase.New(0)
        EnlaceCabecera(New CapaDatos_Stocks.DsFamilias.FamiliasDataTable)
    End Sub

    Protected Overrides Sub EnlaceTipadoCabecera(ByRef dr As DataRow)
        Cabecera = dr
    End Sub

    ''' <summary>
    ''' Description of a code, empty when it does not exist.
    ''' </summary>
    Public Shared Function GetDescription(ByVal pCodigo As Decimal) As String
        Dim fDatos As New FamilyLookup
        If Not fDatos.Leer(pCodigo) OrElse fDatos.Cabecera.IsDescripcionNull() Then Return ""
        Return fDatos.Cabecera.Descripcion
    End Function

End Class
