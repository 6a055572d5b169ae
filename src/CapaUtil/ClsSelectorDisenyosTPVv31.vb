' Supplies the TPV design masks, mapping each enumMascaraNombreDisenyo key to a MascDisenyos entry
' that SelectorDisenyosBase hands out through DameDisenyos. Unlike the V30 set, several keys
' borrow another design's CDS mask and grouping instead of pairing only with their own DRV
' counterpart. Print layouts allow a ten-character suffix and the HTML document masks allow none.
Imports CapaRecursos
''' <summary>
''' Only the default set is overridden here. Compared with ClsSelectorDisenyosV30, this set adds
''' FSUSDRV and PRTDRV, leaves out MONMAT and MONDRV, and uses suffix lengths of 10 and 0 instead of
''' 3 throughout.
''' </summary>
Public Class ClsSelectorDisenyosTPVv31
    Inherits SelectorDisenyosBase

    ''' <summary>
    ''' DameDisenyos calls this only while its cached dictionary is Nothing. Each call builds a
    ''' fresh dictionary, so edits here affect selectors that have not yet asked for their designs.
    ''' </summary>
    Protected Overrides Function CrearDisenyosPorDefecto() As Dictionary(Of zModImpresionDeclaracions.enumMascaraNombreDisenyo, MascDisenyos)
        ' The four-argument entries set each role separately. TIMMAT keeps TIMMAT as its design
        ' mask but takes TIBDRV as CDS mask and TIBMAT as grouping, so it is grouped with TIBMAT,
        ' and FRMMAT does the same. TIMDRV and FRMDRV likewise group under TIBDRV. The
        ' three-argument entries reuse the first string as grouping, so ALBMAT gets CDS mask
        ' TIBDRV and grouping ALBMAT. Keys and strings can differ: AVISORESERVALISTAESPERA maps to
        ' AVRESERVHTML. The initializer calls Add, so listing a key twice would throw
        ' ArgumentException when the dictionary is built.
        Return New Dictionary(Of zModImpresionDeclaracions.enumMascaraNombreDisenyo, MascDisenyos)() From {
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.TIBMAT, New MascDisenyos("TIBMAT", "TIBDRV", "TIBMAT", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.TIBDRV, New MascDisenyos("TIBDRV", "TIBDRV", "TIBDRV", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.TIMMAT, New MascDisenyos("TIMMAT", "TIBDRV", "TIBMAT", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.TIMDRV, New MascDisenyos("TIMDRV", "TIBDRV", "TIBDRV", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.FRMMAT, New MascDisenyos("FRMMAT", "TIBDRV", "TIBMAT", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.FRMDRV, New MascDisenyos("FRMDRV", "TIBDRV", "TIBDRV", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.FREMAT, New MascDisenyos("FREMAT", "FREDRV", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.FREDRV, New MascDisenyos("FREDRV", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.FRAMAT, New MascDisenyos("FRAMAT", "FRADRV", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.FRADRV, New MascDisenyos("FRADRV", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.COCMAT, New MascDisenyos("COCMAT", "COCDRV", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.COCDRV, New MascDisenyos("COCDRV", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.ALBMAT, New MascDisenyos("ALBMAT", "TIBDRV", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.ALBDRV, New MascDisenyos("ALBDRV", "TIBDRV", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.TSDMAT, New MascDisenyos("TSDMAT", "TSDDRV", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.TSDDRV, New MascDisenyos("TSDDRV", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.PEDDRV, New MascDisenyos("PEDDRV", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.ALVDRV, New MascDisenyos("ALVDRV", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.PREDRV, New MascDisenyos("PREDRV", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.FRVDRV, New MascDisenyos("FRVDRV", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.RECDRV, New MascDisenyos("RECDRV", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.RESDRV, New MascDisenyos("RESDRV", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.VALMAT, New MascDisenyos("VALMAT", "VALDRV", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.VALDRV, New MascDisenyos("VALDRV", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.PECDRV, New MascDisenyos("PECDRV", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.ALCDRV, New MascDisenyos("ALCDRV", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.ENTDRV, New MascDisenyos("ENTDRV", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.CONDRV, New MascDisenyos("CONDRV", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.GRPMAT, New MascDisenyos("GRPMAT", "GRPDRV", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.GRPDRV, New MascDisenyos("GRPDRV", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.BONMAT, New MascDisenyos("BONMAT", "BONDRV", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.BONDRV, New MascDisenyos("BONDRV", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.CHRMAT, New MascDisenyos("CHRMAT", "CHRDRV", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.CHRDRV, New MascDisenyos("CHRDRV", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.TJPDRV, New MascDisenyos("TJPDRV", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.ENCMAT, New MascDisenyos("ENCMAT", "ENCDRV", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.ENCDRV, New MascDisenyos("ENCDRV", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.REMMAT, New MascDisenyos("REMMAT", "REMDRV", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.REMDRV, New MascDisenyos("REMDRV", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.AVSMAT, New MascDisenyos("AVSMAT", "AVSDRV", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.AVSDRV, New MascDisenyos("AVSDRV", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.ATRMAT, New MascDisenyos("ATRMAT", "ATRDRV", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.ATRDRV, New MascDisenyos("ATRDRV", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.ALTACLHTML, New MascDisenyos("ALTACLHTML", 0)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.RECOCITAPELHTML, New MascDisenyos("RECOCITAPELHTML", 0)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.ENVIODOCUMENTOHTML, New MascDisenyos("ENVDOCHTML", 0)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.FSUSDRV, New MascDisenyos("FSUSDRV", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.AVISORESERVALISTAESPERA, New MascDisenyos("AVRESERVHTML", 0)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.PRTDRV, New MascDisenyos("PRTDRV", 10)}
        }
    End Function
End Class
