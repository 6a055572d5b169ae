' Supplies the V30 design masks, the default set that DameDisenyos returns for selectors of this
' type. The entries follow one pattern. Each MAT design uses its matching DRV as CDS mask and
' itself as grouping. Each DRV or HTML design uses its own name for all three roles. Every entry
' admits a three-character suffix.
Imports CapaRecursos
''' <summary>
''' Compared with ClsSelectorDisenyosTPVv31, this set includes MONMAT and MONDRV, has no FSUSDRV or
''' PRTDRV, and gives the HTML masks a suffix of 3 rather than 0.
''' </summary>
Public Class ClsSelectorDisenyosV30
    Inherits SelectorDisenyosBase

    ''' <summary>
    ''' Runs when DameDisenyos finds no cached dictionary. The result is then stored and reused, so
    ''' editing this list changes what selectors receive on their first request, not a dictionary
    ''' one already holds.
    ''' </summary>
    Protected Overrides Function CrearDisenyosPorDefecto() As Dictionary(Of zModImpresionDeclaracions.enumMascaraNombreDisenyo, MascDisenyos)
        ' Worked example: TIMMAT goes through the three-argument constructor, giving design mask
        ' TIMMAT, CDS mask TIMDRV, grouping TIMMAT and suffix 3. TIMDRV goes through the
        ' string-and-size constructor, giving TIMDRV for all three roles. Here ALBMAT pairs with
        ' ALBDRV, whereas the TPVv31 set points it at TIBDRV. The initializer adds entries one by
        ' one, so a duplicated key would throw ArgumentException. ENVIODOCUMENTOHTML is stored as
        ' ENVDOCHTML, so key and string can differ.
        Return New Dictionary(Of zModImpresionDeclaracions.enumMascaraNombreDisenyo, MascDisenyos) From {
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.TIBMAT, New MascDisenyos("TIBMAT", "TIBDRV", 3)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.TIBDRV, New MascDisenyos("TIBDRV", 3)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.TIMMAT, New MascDisenyos("TIMMAT", "TIMDRV", 3)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.TIMDRV, New MascDisenyos("TIMDRV", 3)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.FRMMAT, New MascDisenyos("FRMMAT", "FRMDRV", 3)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.FRMDRV, New MascDisenyos("FRMDRV", 3)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.FREMAT, New MascDisenyos("FREMAT", "FREDRV", 3)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.FREDRV, New MascDisenyos("FREDRV", 3)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.FRAMAT, New MascDisenyos("FRAMAT", "FRADRV", 3)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.FRADRV, New MascDisenyos("FRADRV", 3)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.COCMAT, New MascDisenyos("COCMAT", "COCDRV", 3)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.COCDRV, New MascDisenyos("COCDRV", 3)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.ALBMAT, New MascDisenyos("ALBMAT", "ALBDRV", 3)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.ALBDRV, New MascDisenyos("ALBDRV", 3)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.TSDMAT, New MascDisenyos("TSDMAT", "TSDDRV", 3)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.TSDDRV, New MascDisenyos("TSDDRV", 3)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.PEDDRV, New MascDisenyos("PEDDRV", 3)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.ALVDRV, New MascDisenyos("ALVDRV", 3)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.PREDRV, New MascDisenyos("PREDRV", 3)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.FRVDRV, New MascDisenyos("FRVDRV", 3)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.RECDRV, New MascDisenyos("RECDRV", 3)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.RESDRV, New MascDisenyos("RESDRV", 3)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.VALMAT, New MascDisenyos("VALMAT", "VALDRV", 3)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.VALDRV, New MascDisenyos("VALDRV", 3)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.PECDRV, New MascDisenyos("PECDRV", 3)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.ALCDRV, New MascDisenyos("ALCDRV", 3)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.ENTDRV, New MascDisenyos("ENTDRV", 3)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.CONDRV, New MascDisenyos("CONDRV", 3)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.GRPMAT, New MascDisenyos("GRPMAT", "GRPDRV", 3)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.GRPDRV, New MascDisenyos("GRPDRV", 3)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.BONMAT, New MascDisenyos("BONMAT", "BONDRV", 3)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.BONDRV, New MascDisenyos("BONDRV", 3)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.CHRMAT, New MascDisenyos("CHRMAT", "CHRDRV", 3)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.CHRDRV, New MascDisenyos("CHRDRV", 3)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.TJPDRV, New MascDisenyos("TJPDRV", 3)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.ENCMAT, New MascDisenyos("ENCMAT", "ENCDRV", 3)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.ENCDRV, New MascDisenyos("ENCDRV", 3)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.MONMAT, New MascDisenyos("MONMAT", "MONDRV", 3)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.MONDRV, New MascDisenyos("MONDRV", 3)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.REMMAT, New MascDisenyos("REMMAT", "REMDRV", 3)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.REMDRV, New MascDisenyos("REMDRV", 3)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.AVSMAT, New MascDisenyos("AVSMAT", "AVSDRV", 3)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.AVSDRV, New MascDisenyos("AVSDRV", 3)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.ATRMAT, New MascDisenyos("ATRMAT", "ATRDRV", 3)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.ATRDRV, New MascDisenyos("ATRDRV", 3)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.ALTACLHTML, New MascDisenyos("ALTACLHTML", 3)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.RECOCITAPELHTML, New MascDisenyos("RECOCITAPELHTML", 3)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.ENVIODOCUMENTOHTML, New MascDisenyos("ENVDOCHTML", 3)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.AVISORESERVALISTAESPERA, New MascDisenyos("AVRESERVHTML", 3)}
        }
    End Function
End Class
