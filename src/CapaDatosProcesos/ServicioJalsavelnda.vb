Public Class ServicioJalsavelnda

#Region " Miembros "
  ''' <summary>
  ''' Shared: one JalsavelndaServer reference for the whole process.
  ''' </summary>
  Private Shared _servidor As JalsavelndaServer
#End Region

End Class
