''' <summary>
''' Keeps one ComandaForm2 reference shared by the whole class.
''' </summary>
Public Class StateHolder

    ''' <summary>
    ''' Shared, so every StateHolder instance sees the same form.
    ''' </summary>
    Private Shared comandaForm As ComandaForm2

End Class
