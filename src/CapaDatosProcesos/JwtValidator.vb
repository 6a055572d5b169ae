' Implements CapaUtil.IJWTValidator around a JwtSecurityTokenHandler field.
Imports System.IdentityModel.Tokens.Jwt

Partial Public Class JwtValidator
    Implements CapaUtil.IJWTValidator

    Private _tokenHandler As JwtSecurityTokenHandler
End Class
