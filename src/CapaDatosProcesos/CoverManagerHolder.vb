''' <summary>
''' Holds one CoverManager dataset instance.
''' </summary>
Public Class CoverManagerHolder
    Private _dataSet As CapaDatos.DsCoverManager
End Class
