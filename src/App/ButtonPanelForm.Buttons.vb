' Declares twenty-four event-bound button slot fields and a read-only Boolean array for a partial
' form built on CapaUtil.FormBaseVisualConPie, so other parts of the class can handle the slots'
' events by name.
Partial Public Class ButtonPanelForm
    Inherits CapaUtil.FormBaseVisualConPie

    ''' <summary>
    ''' Because each slot is declared WithEvents, a Handles clause naming it follows whatever
    ''' control is later assigned to the field, and stops firing while the field holds Nothing.
    ''' </summary>
    Friend WithEvents ButtonSlot01 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ButtonSlot02 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ButtonSlot03 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ButtonSlot04 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ButtonSlot05 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ButtonSlot06 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ButtonSlot07 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ButtonSlot08 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ButtonSlot09 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ButtonSlot10 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ButtonSlot11 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ButtonSlot12 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ButtonSlot13 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ButtonSlot14 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ButtonSlot15 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ButtonSlot16 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ButtonSlot17 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ButtonSlot18 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ButtonSlot19 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ButtonSlot20 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ButtonSlot21 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ButtonSlot22 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ButtonSlot23 As CapaUtil.TellaNoBotonClick
    Friend WithEvents ButtonSlot24 As CapaUtil.TellaNoBotonClick

    ''' <summary>
    ''' This read-only auto-property can be assigned only inside a constructor; having no
    ''' initializer, it stays Nothing until then.
    ''' </summary>
    Private ReadOnly Property ButtonStates As Boolean()

End Class
