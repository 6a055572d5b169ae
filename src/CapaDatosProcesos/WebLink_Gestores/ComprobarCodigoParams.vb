' Serializable parameter classes: the input carries one string code, and the output carries two
' flags, CodigoExiste and ObligamosQueExista.
Namespace WebLink_Gestores

  <Serializable()>
  Public Class ComprobarCodigoParamsIn

    Public Property CodigoIxverendor As String

  End Class

  <Serializable()>
  Public Class ComprobarCodigoParamsOut

    Public Property CodigoExiste As Boolean

    Public Property ObligamosQueExista As Boolean

  End Class

End Namespace
