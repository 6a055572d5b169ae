Public Module EslApi
    Public Const BaseUrl As String = "https://eslapi.soaresl.com/eslapi/rest"
    Public Const GoodsDirectMethod As String = "eslapi.goods.direct"
    Public Const GoodsDeleteMethod As String = "eslapi.goods.delete"

    Public Const MaxBatchSize As Integer = 1000  'Número máximo de elementos a procesar para un mismo tipo de actualización (cada API-Rest tipo se llama un bucle hasta procesar todo lo pendiente).
    Public Const TimeoutSeconds As Integer = 30
    Public Const RetryCount As Integer = 3
    Public Const DefaultPriority As Integer = 1

    ''' <summary>
    ''' Starts with a backslash, which makes it rooted: Path.Combine with it would discard the
    ''' left-hand path.
    ''' </summary>
    Public Const FolderName As String = "\ESL"
    Public Const FilePrefix As String = "esl-"

End Module
