''' <summary>
''' Declares the form class with one private property holding a Control reference.
''' </summary>
Public Class ConfigSyleNexForm

#Region "Declaraciones"

    Private Property IP_Entrada As Control

#End Region

End Class
