''' <summary>
''' Lazily creates one shared instance, returned by Current under a lock, and declares the steps a
''' process passes through.
''' </summary>
Public Class SharedState

#Region " Singleton "

    Private Shared InstanciaUnica As Object = New Object
    Private Shared IU As SharedState

    Public Shared ReadOnly Property Current As SharedState
        Get
            ' Checking for Nothing inside the lock keeps two threads from each creating an
            ' instance.
            SyncLock InstanciaUnica
                If IU Is Nothing Then
                    IU = New SharedState
                End If
                Return IU
            End SyncLock
        End Get
    End Property

    ''' <summary>
    ''' Private, so instances come only through Current.
    ''' </summary>
    Private Sub New()
    End Sub

#End Region

    Public Enum ProcessStep As Short

        Idle = 0
        Started = 1
        Running = 2
        Finished = 3

    End Enum

End Class
