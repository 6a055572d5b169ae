' Wraps one typed CapaDatos.DsTerminales.TerminalesRow, which is read and replaced through the
' TerminalRow property.
#Region " Imports "


#End Region


Public Class TerminalRowHolder

#Region " Datos "

  Private _terminalRow As CapaDatos.DsTerminales.TerminalesRow

#End Region

#Region " Propiedades "

  Public Property TerminalRow As CapaDatos.DsTerminales.TerminalesRow
    Get
      Return _terminalRow
    End Get
    Set(value As CapaDatos.DsTerminales.TerminalesRow)
      Me._terminalRow = value
    End Set
  End Property

#End Region


End Class
