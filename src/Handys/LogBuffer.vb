' Log buffer with public text, a StringBuilder for building it, and a modified flag.
Imports System.Text

Public Class LogBuffer
#Region "Miembros"
  Public Text As String
  Private _builder As StringBuilder
  Private _modified As Boolean
#End Region
End Class
