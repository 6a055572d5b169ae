Imports Nancy.Authentication.Stateless
Imports Nancy
Imports System.Security.Claims

Public Class EstadoEntregaPlugin
  Implements IServerPlugin
  ''' <summary>
  ''' The only field is the validator, fixed at construction.
  ''' </summary>
  Private ReadOnly _validator As CapaUtil.IJWTValidator

  Public Sub New()
    _validator = ArticleService.Instance().CommandProcessor
  End Sub

  ''' <summary>
  ''' The delivery screen's token, checked by the services' JWT validator; Nothing when it is not
  ''' valid or there is no validator.
  ''' </summary>
  Public Function ValidarToken(ByVal token As String) As ClaimsPrincipal Implements IServerPlugin.ValidarToken
    If _validator Is Nothing Then Return Nothing
    Return TryCast(_validator.Validate(token, Nothing), ClaimsPrincipal)
  End Function
End Class
