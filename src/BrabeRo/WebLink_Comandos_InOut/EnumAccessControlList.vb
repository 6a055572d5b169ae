' Names access-control areas; its single member Repports is 1, so 0 matches no member.
Namespace WebLink_Comandos_InOut
<Serializable()>
Public Enum EnumAccessControlList

  Repports = 1

End Enum
End Namespace
