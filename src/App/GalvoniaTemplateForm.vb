' Gives this partial form class one private field that holds a size.
Partial Class GalvoniaTemplateForm

    ''' <summary>
    ''' Starts as a Size with zero width and height until assigned.
    ''' </summary>
    Private TamanyoOriginal As System.Drawing.Size

End Class
