' Exposes a read-only sequence of supplement profiles of type SupplementsProfile.
Imports BrabeRo.WebLink_Comandos_InOut

Public Class SupplementList
    Public ReadOnly Property Supplements As IEnumerable(Of SupplementsProfile)
End Class
