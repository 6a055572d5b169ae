Namespace WebLink_Comandos_InOut
<Serializable()>
Public Enum EnumOrderEndType

  ''' <summary>
  ''' AutomaticEnd is 0, so an unset field means automatic end.
  ''' </summary>
  AutomaticEnd = 0
  CheckedByWaiter = 1
  ' End types that DominioCustomerAndFood and DominioCustomerAndFoodTPV name.
  Take_away = 2
  Externo = 3

End Enum
End Namespace
