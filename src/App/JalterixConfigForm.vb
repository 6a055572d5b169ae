''' <summary>
''' Controls bind to Config_Jalterix in the designer part; Codigo sits off-screen.
''' </summary>
Public Class JalterixConfigForm

End Class
