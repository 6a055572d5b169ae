' Price tiers 1 to 5, each with an explicit value; 0 matches no member.
Namespace WebLink_Enums
<Serializable()>
Public Enum ArticlePriceType As Integer
    Price1 = 1
    Price2 = 2
    Price3 = 3
    Price4 = 4
    Price5 = 5

End Enum
End Namespace
