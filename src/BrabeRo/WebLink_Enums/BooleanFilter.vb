' Three-way filter: 0 ignores the flag, 1 matches true and 2 matches false.
Namespace WebLink_Enums
<Serializable()>
Public Enum BooleanFilter As Integer
  NotUse = 0
  [True] = 1
  [False] = 2
End Enum
End Namespace
