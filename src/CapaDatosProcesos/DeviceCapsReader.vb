' Declares gdi32's GetDeviceCaps, which reads an Integer capability of a device context by index,
' and an enumeration of two index values.
Imports System.Runtime.InteropServices

Public Class DeviceCapsReader

    <DllImport("gdi32.dll", EntryPoint:="GetDeviceCaps")>
    Private Shared Function GetDeviceCaps(ByVal hdc As IntPtr, ByVal index As Integer) As Integer
    End Function

    Public Enum DeviceCapsIndex As Integer
        DeviceCapsIndexFour = 4
        DeviceCapsIndexSix = 6
    End Enum

End Class
