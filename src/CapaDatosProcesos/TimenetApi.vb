''' <summary>
''' Route names of an outside public API: version, configured check types and checkpoints, workers,
''' and checks by worker or the current check; pages hold 20 items.
''' </summary>
Friend Class TimenetApi

    Friend Const ApiName As String = "timenet"
    Friend Const BaseUrl As String = "https://timenet.gpisoftware.com/api/public/"

    'Endpoints.
    Friend Const VersionPath As String = "version"
    Friend Const CheckTypesPath As String = "config/checktypes"
    Friend Const CheckpointsPath As String = "config/checkpoints"
    Friend Const WorkersPath As String = "workers"
    Friend Const CheckByWorkerPath As String = "check/byworker"
    Friend Const CurrentCheckPath As String = "check/current"

    Friend Const PageSize As Integer = 20

End Class
