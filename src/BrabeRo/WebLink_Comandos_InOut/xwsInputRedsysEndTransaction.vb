' Incoming fields that end a Redsys transaction: the signature version, the merchant parameters
' and the signature, all kept as strings.
Namespace WebLink_Comandos_InOut
<Serializable()>
Public Class xwsInputRedsysEndTransaction

  Public Property Ds_SignatureVersion As String
  Public Property Ds_MerchantParameters As String
  Public Property Ds_Signature As String

End Class
End Namespace
