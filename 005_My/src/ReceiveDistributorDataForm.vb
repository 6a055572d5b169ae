Partial Class ReceiveDistributorDataForm
    Implements CapaUtil.ILog

    ''' <summary>
    ''' Declared without New, so it stays Nothing until something assigns it.
    ''' </summary>
    Private logEntries As List(Of String)

End Class
