' A control that the configuration screen's designer names but the files do not hold, written
' from the designer's use of it: a date picker with a back colour for its disabled state and an
' image and a text colour.

Public Class MyDateTimePicker
    Inherits System.Windows.Forms.DateTimePicker

    Private _BackColorHabilitado As System.Drawing.Color = System.Drawing.SystemColors.Window

    ''' <summary>Back colour shown while the picker is disabled.</summary>
    Public Property BackDisabledColor As System.Drawing.Color = System.Drawing.SystemColors.Control

    Public Property Image As System.Drawing.Image

    ''' <summary>Colour of the date text.</summary>
    Public Property TextColor As System.Drawing.Color
        Get
            Return Me.ForeColor
        End Get
        Set(value As System.Drawing.Color)
            Me.ForeColor = value
        End Set
    End Property

    Protected Overrides Sub OnEnabledChanged(e As EventArgs)
        If Me.Enabled Then
            Me.BackColor = _BackColorHabilitado
        Else
            _BackColorHabilitado = Me.BackColor
            Me.BackColor = BackDisabledColor
        End If
        MyBase.OnEnabledChanged(e)
    End Sub
End Class
