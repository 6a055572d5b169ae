Imports Nancy.Authentication.Stateless
Imports Nancy
Imports System.Security.Claims

Public Class EstadoEntregaPlugin
  Implements IServerPlugin
  ''' <summary>
  ''' The only field is the validator, fixed at construction.
  ''' </summary>
  Private ReadOnly _validator As CapaUtil.IJWTValidator
End Class
