Imports CapaDatos.DsCoverManager

Public Class AppSettings3

    Private Shared _configKey As String
    Private Shared _coverManagerConfig As Config_CoverManagerRow
    Private Shared _syncJob As BackgroundSyncJob
    Private Shared _order As OrderEntry

    ''' <summary>
    ''' Shared fields: one value for the whole AppDomain, seen by every caller and thread.
    ''' </summary>
    Public Shared IsOfflineMode As Boolean
    Public Shared IsTrainingMode As Boolean

End Class
