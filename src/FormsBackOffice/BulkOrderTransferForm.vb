''' <summary>
''' Keeps one private CapaUtil.zClsFoco reference per instance, in obFoco.
''' </summary>
Public Class BulkOrderTransferForm

    Private obFoco As CapaUtil.zClsFoco

End Class
