''' <summary>
''' IServerPlugin holding a JWT validator, secure-server settings and session data.
''' </summary>
Public Class JwtServerPlugin
  Implements IServerPlugin
  Private ReadOnly _validator As CapaUtil.IJWTValidator
  Private _configuracion As CapaUtil.IConfiguracionServidorSeguro
  Private _sesion As SessionData
End Class
