' Reply listing POS series, with an error message alongside the Series list.
Namespace WebLink_Comandos_InOut
<Serializable()>
Public Class xwsOutputGetPOSSeriesList

  Public Property ErrorMessage As String
  Public Property Series As List(Of POSSerie)


End Class
End Namespace
