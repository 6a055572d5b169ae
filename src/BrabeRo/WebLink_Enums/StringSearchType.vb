' Text match mode numbered from 0: none, starts with, contains or ends with.
Namespace WebLink_Enums
<Serializable()>
Public Enum StringSearchType As Integer

  None
  Starts
  Contains
  Ends

End Enum
End Namespace
