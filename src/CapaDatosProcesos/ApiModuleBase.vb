' MustInherit base over edv that gives subclasses a protected VersionApi constant.
Imports Nancy.Security
Imports Nancy

Public MustInherit Class ApiModuleBase
  Inherits edv
  Protected Const VersionApi As String = "1.0"

End Class
