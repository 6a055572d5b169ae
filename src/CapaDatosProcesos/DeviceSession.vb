''' <summary>
''' Holds an IPipeFactory and Credentials in private fields, with no members.
''' </summary>
Public Class DeviceSession
    Private _pipeFactory As IPipeFactory
    Private _credentials As Credentials
End Class
