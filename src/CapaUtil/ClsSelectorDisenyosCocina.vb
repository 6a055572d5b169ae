' Supplies the kitchen design masks. MONMAT shows its own design but uses MONDRV as its CDS mask,
' MONDRV uses itself for every role, and both allow a five-character suffix.
Imports CapaRecursos
Public Class ClsSelectorDisenyosCocina
    Inherits SelectorDisenyosBase

    Protected Overrides Function CrearDisenyosPorDefecto() As Dictionary(Of zModImpresionDeclaracions.enumMascaraNombreDisenyo, MascDisenyos)
        Return New Dictionary(Of zModImpresionDeclaracions.enumMascaraNombreDisenyo, MascDisenyos)() From {
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.MONMAT, New MascDisenyos("MONMAT", "MONDRV", 5)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.MONDRV, New MascDisenyos("MONDRV", 5)}
        }
    End Function
End Class
