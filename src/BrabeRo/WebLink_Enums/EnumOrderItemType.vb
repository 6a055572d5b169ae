' Order line kinds numbered from 0, so an unset value reads as Standard.
Namespace WebLink_Enums
<Serializable()>
Public Enum EnumOrderItemType As Integer
  Standard
  Menu
  FastFood
  Pack
  SizeAndColor
End Enum

End Namespace
