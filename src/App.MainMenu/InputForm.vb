' Declares one private String field, valorIntroducido, on this partial InputForm class.
Partial Public Class InputForm

    Private valorIntroducido As String

End Class
