' Keeps a SplashEspere reference and an isBusy flag as class state.
Imports CapaDatos.ControlUsoGirNet
Imports CapaDatosProcesos
Imports CapaUtil
Imports Newtonsoft.Json

Public Class ShipmentsConsoleForm
    Private waitSplash As SplashEspere
    Private isBusy As Boolean

End Class
