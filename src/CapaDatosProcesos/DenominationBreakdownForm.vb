''' <summary>
''' Holds one private Boolean flag and no other members.
''' </summary>
Public Class DenominationBreakdownForm

    Private stateFlag As Boolean

End Class
