''' <summary>
''' Form built on TouchKeyboardForm that adds two Boolean state flags, both False by default.
''' </summary>
Public Class LxToMtoForm
    Inherits TouchKeyboardForm

#Region "Declaraciones"

    Private Registrando As Boolean
    Private RegistrarOriginales As Boolean

#End Region

End Class
