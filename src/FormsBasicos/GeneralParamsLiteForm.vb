''' <summary>
''' Declares a class holding one private Boolean flag, initially False.
''' </summary>
Public Class GeneralParamsLiteForm

    Private _counting As Boolean

End Class
