Imports CapaDatos
Imports CapaUtil

Public Class VendingContainers
    Private WithEvents departmentsContainer As ContenedorDepartamentosVendingVer34
    Private WithEvents plusContainer As ContenedorPlusVendingVer34
#Region "Propiedades, Variables Privadas, Objetos"

    ''' <summary>
    ''' These settings are ReadOnly, so they can only be set when a VendingContainers is
    ''' constructed.
    ''' </summary>
    Private ReadOnly profileLoader As VendingProfileLoader
    Private ReadOnly profileName As String
    Private ReadOnly isPacksMode As Boolean
    Private ReadOnly vendingConfig As DsConfig_Vending.Config_VendingRow


#End Region

End Class
