''' <summary>
''' Bundles each service's five labels into one row object and keeps the rows in a list.
''' </summary>
Public Class ExtendedServicesInfoForm

    Private Class ServiceRow
        Public IdLabel As Label
        Public DescriptionLabel As Label
        Public StatusLabel As Label
        Public LimitLabel As Label
        Public IdDescriptionLabel As Label
    End Class

    ''' <summary>
    ''' Declared without New, so this stays Nothing until something assigns a list.
    ''' </summary>
    Private serviceRows As List(Of ExtendedServicesInfoForm.ServiceRow)

End Class
