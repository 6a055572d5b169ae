' Sort direction; None is -1, so an unset value reads as ASC (0).
Namespace WebLink_Enums
<Serializable()>
Public Enum OrderType As Integer

  None = - 1
  ASC
  DESC

End Enum
End Namespace
