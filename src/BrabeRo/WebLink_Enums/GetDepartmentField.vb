' Selects a department field: the code is 1 and the description is 2.
Namespace WebLink_Enums
<Serializable()>
Public Enum GetDepartmentField As Integer

  DeptCode = 1
  DeptDescription = 2

End Enum
End Namespace
