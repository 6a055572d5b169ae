Imports CapaDatos.TablaManip

Partial Public Class ButtonBarForm

    ''' <summary>
    ''' Both fields start at their defaults, False and 0, until assigned.
    ''' </summary>
    Private optionFlag As Boolean
    Private selectedOption As Integer

End Class
