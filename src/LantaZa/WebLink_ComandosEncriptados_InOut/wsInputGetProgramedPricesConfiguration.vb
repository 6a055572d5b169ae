Namespace WebLink_ComandosEncriptados_InOut
    ''' <summary>
    '''  Command: GetProgramedPricesConfiguration. Returns the configuration of the programmed prices of the parameter Code
    ''' </summary>
    <Serializable>
    Public Class wsInputGetProgramedPricesConfiguration
        Public Property ProfileCode As Integer
    End Class

    ''' <summary>
    '''  Command: GetProgramedPricesConfiguration. Returns the configuration of the programmed prices of the parameter Code
    ''' </summary>
    <Serializable>
    Public Class wsOutputGetProgramedPricesConfiguration
        Public Property ProgramedPriceDate As Date
        ''' <summary>
        ''' Not initialized, so it is Nothing until set. Each article's prices reuse the generic
        ''' VM_DatosFila rows.
        ''' </summary>
        Public Property ArticlesPrices As List(Of VM_DatosFila)
        Public Property ErrorMessage As String
    End Class
End Namespace
