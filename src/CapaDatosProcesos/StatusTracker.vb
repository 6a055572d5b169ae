' Declares a tracker with retry limits, pause and run flags, an Idle/Active/Stopped status, and
' one shared instance of itself.
Imports System.Management
Imports CapaUtil.clsUtiles


Public Class StatusTracker
    Private retryLimit As Integer
    Private retryWait As Integer
    Private paused As Boolean
    Private running As Boolean

    Private trackerState As StatusTracker.TrackerStatus

    Private Shared sharedInstance As StatusTracker


    Public Enum TrackerStatus
        Idle = 0
        Active = 1
        Stopped = 2
    End Enum

End Class
