Imports CapaUtil

Partial Public Class PrintModifiedLabelsForm
  Inherits FormBaseVisual

  ''' <summary>
  ''' Field shares its type's name; Visual Basic tells them apart by context.
  ''' </summary>
  Private zClsFoco As zClsFoco

End Class
