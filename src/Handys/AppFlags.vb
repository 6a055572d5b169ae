''' <summary>
''' Module-level holder for one private on/off flag, reachable only inside this module.
''' </summary>
Friend Module AppFlags

#Region "Miembros"
  Private _enabled As Boolean
#End Region

End Module
