' Nancy module base; each subclass must state whether it requires authentication.
Imports Nancy

Public MustInherit Class SecureModuleBase
  Inherits NancyModule
  Protected MustOverride Function RequiereAutenticacion() As Boolean
End Class
