Imports CapaDatos
Imports CapaUtil

''' <summary>
''' A SyleNex (Customer &amp; Food) profile's configuration (Config_SyleNex, read by Perfil) with its
''' languages (Config_SyleNex_Idiomas) as Lin(1) and its salons with their article profile and
''' price type (Config_SyleNex_Precios) as Lin(2).
''' </summary>
Public Class ProfileRecordLoader
    Inherits zMantenimiento

    ''' <summary>
    ''' The profile's configuration row, Nothing until a profile is read.
    ''' </summary>
    Public FilaConfiguracion As DsConfig_SyleNex.Config_SyleNexRow

    ''' <summary>
    ''' ConIdiomas and ConSalones link the language and salon lines; Transaccionable is the base
    ''' class flag of the same name (saves inside one transaction).
    ''' </summary>
    Public Sub New(ByVal ConIdiomas As Boolean, ByVal ConSalones As Boolean, ByVal Transaccionable As Boolean)
        MyBase.New(0)
        Me.Transaccionable = Transaccionable
        Dim Datos As New DsConfig_SyleNex
        Datos.Config_SyleNex.PrimaryKey = {Datos.Config_SyleNex.PerfilColumn}
        EnlaceCabecera(Datos.Config_SyleNex)
        If ConIdiomas Then
            Datos.Config_SyleNex_Idiomas.PrimaryKey = {Datos.Config_SyleNex_Idiomas.PerfilColumn, Datos.Config_SyleNex_Idiomas.LineaColumn}
            EnlaceLineas(1, Datos.Config_SyleNex_Idiomas)
        End If
        If ConSalones Then
            Datos.Config_SyleNex_Precios.PrimaryKey = {Datos.Config_SyleNex_Precios.PerfilColumn, Datos.Config_SyleNex_Precios.LineaColumn}
            EnlaceLineas(2, Datos.Config_SyleNex_Precios)
        End If
    End Sub

    Protected Overrides Sub EnlaceTipadoCabecera(ByRef dr As DataRow)
        FilaConfiguracion = CType(dr, DsConfig_SyleNex.Config_SyleNexRow)
    End Sub

End Class
