''' <summary>
''' One PosDeviceBase shared by the whole process, Nothing until some code assigns it.
''' </summary>
Public Class PrinterHolder
    Public Shared _printer As PosDeviceBase
End Class
