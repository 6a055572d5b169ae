Public Class ConfigItem

    ''' <summary>
    ''' Key and value stay Nothing until assigned, so callers must handle that.
    ''' </summary>
    Private _key As String
    Private _value As String
    Private _selectedIndex As Integer           'Se usa para el seleccionador de fecha.
End Class
