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
End Class
