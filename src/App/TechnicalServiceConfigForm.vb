''' <summary>
''' Public class whose declaration here contains no fields, properties or methods.
''' </summary>
Public Class TechnicalServiceConfigForm
End Class
