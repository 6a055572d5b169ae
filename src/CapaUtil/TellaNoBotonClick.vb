''' <summary>
''' Plain button that never takes focus or tab stop and fires no validation.
''' </summary>
Public Class TellaNoBotonClick
    Inherits Button
    Public Sub New()
        MyBase.New()
        Me.SetStyle(ControlStyles.Selectable, False)
        Me.CausesValidation = False
        Me.TabStop = False
    End Sub

    ''' <summary>
    ''' What a click on this button means to the form that shows it.
    ''' </summary>
    Public Property Modo As ModoControl

    ''' <summary>
    ''' Raised after Click with the button's Modo.
    ''' </summary>
    Public Event Clicked(ByVal sender As Object, ByVal e As CMBotonClickedEventArgs)

    Protected Overrides Sub OnClick(ByVal e As EventArgs)
        MyBase.OnClick(e)
        RaiseEvent Clicked(Me, New CMBotonClickedEventArgs(Modo))
    End Sub
End Class

Public Enum ModoControl
    Ninguno
    Aceptar
    Cancelar
End Enum

Public Class CMBotonClickedEventArgs
    Inherits EventArgs

    Public ReadOnly Property Mode As ModoControl

    Public Sub New(ByVal Mode As ModoControl)
        Me.Mode = Mode
    End Sub
End Class
