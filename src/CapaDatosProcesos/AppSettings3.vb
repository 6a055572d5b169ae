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

    ''' <summary>
    ''' The till the reservations service works with (the last session started).
    ''' </summary>
    Public Shared Sub AsignarTpv(ByVal Tpv As OrderEntry)
        _order = Tpv
    End Sub

End Class
