Partial Public Class TempActivarForm : Inherits TouchKeyboardForm

#Region "​ Declaraciones, Inicialización"
    ''' <summary>
    ''' Starts at 0 until assigned.
    ''' </summary>
    Private len As Integer
    ''' <summary>
    ''' Starts as Nothing, not an empty string, until assigned.
    ''' </summary>
    Private cadena As String

#End Region
End Class
