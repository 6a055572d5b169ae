''' <summary>
''' Maintenance of one supplement profile: the header, with its article lines (table 1) and its
''' descriptions per language (table 2) linked when their flags are set.
''' </summary>
Public Class PerfilesSuplementos
    Inherits CapaUtil.zMantenimiento

    Public Cabecera As CapaDatos.DsPerfil_Suplementos.Perfil_Suplementos_CabeceraRow

    Public Sub New(ByVal pLineas As Boolean, ByVal pIdiomas As Boolean)
        MyBase.New(0)
        EnlaceCabecera(New CapaDatos.DsPerfil_Suplementos.Perfil_Suplementos_CabeceraDataTable)
        If pLineas Then EnlaceLineas(1, New CapaDatos.DsPerfil_Suplementos.Perfil_Suplementos_LineasDataTable)
        If pIdiomas Then EnlaceLineas(2, New CapaDatos.DsPerfil_Suplementos.Perfil_Suplementos_IdiomasDataTable)
    End Sub

    Protected Overrides Sub EnlaceTipadoCabecera(ByRef dr As DataRow)
        Cabecera = dr
    End Sub

End Class
