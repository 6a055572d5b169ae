' Declares the controls of a form derived from CapaUtil.FormBaseVisualConPie: thirteen click
' buttons, two orange buttons, two focusless buttons, a search button, a label, a grid and a
' binding source. Every field is Friend WithEvents, so any code in the same assembly can reach
' these controls.
Partial Public Class ConsumptionPieForm
    Inherits CapaUtil.FormBaseVisualConPie

    ''' <summary>
    ''' Because each field is WithEvents, assigning a new control detaches any Handles handlers from
    ''' the old control and attaches them to the new one.
    ''' </summary>
    Friend WithEvents FirstActionButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents SecondActionButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents ThirdActionButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents FourthActionButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents OrangeButton As CapaRecursos.BotonNaranja
    Friend WithEvents StatusLabel2 As System.Windows.Forms.Label
    Friend WithEvents FocuslessButtonOne As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents FocuslessButtonTwo As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SearchButton2 As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents FifthActionButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents SixthActionButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents SeventhActionButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents EighthActionButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents ResultsGrid As CapaUtil.TellaNoGrid
    Friend WithEvents ResultsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents NinthActionButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents TenthActionButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents SecondOrangeButton As CapaRecursos.BotonNaranja
    Friend WithEvents EleventhActionButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents TwelfthActionButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents ThirteenthActionButton As CapaUtil.TellaNoBotonClick

    ''' <summary>
    ''' The enum is private to the form, and Default is zero, so an EditState variable that is never
    ''' assigned holds Default.
    ''' </summary>
    Private Enum EditState
        [Default] = 0
        Alternate = 1
    End Enum

End Class
