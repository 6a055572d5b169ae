Imports BrabeRo.WebLink_Comandos_InOut

''' <summary>
''' Read-only wrapper exposing AlergenoDataType items as an enumerable.
''' </summary>
Public Class AllergenList
    Public ReadOnly Property Allergens As IEnumerable(Of AlergenoDataType)
End Class
