Imports CapaRecursos
''' <summary>
''' Template name masks for shop documents, with every suffix limited to 3 characters.
''' </summary>
Public Class ClsSelectorDisenyosV30
    Inherits SelectorDisenyosBase

    ''' <summary>
    ''' In the three-argument entries the CDS mask is the document's own DRV mask, for example
    ''' FacturaDev with FRMMAT and FRMDRV. The design mask also serves as the grouping. The _Abono
    ''' entries use their DRV mask for all three.
    ''' </summary>
    Protected Overrides Function CrearDisenyosPorDefecto() As Dictionary(Of zModImpresionDeclaracions.enumMascaraNombreDisenyo, MascDisenyos)
        ' Unlike ClsSelectorDisenyosTPVv31, the HTML entries here accept a 3-character suffix, and
        ' the MON_TICK_EMITIDO entries are included. FUSDev and ImpresionPRTDev have no entry, so
        ' they are absent from DameDisenyos for this selector.
        Return New Dictionary(Of zModImpresionDeclaracions.enumMascaraNombreDisenyo, MascDisenyos) From {
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.ImpresionTicketDev, New MascDisenyos("TIBMAT", "TIBDRV", 3)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.ImpresionTicketDev_Abono, New MascDisenyos("TIBDRV", 3)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.ImpresionBultoDev, New MascDisenyos("TIMMAT", "TIMDRV", 3)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.ImpresionBultoDev_Abono, New MascDisenyos("TIMDRV", 3)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.FacturaDev, New MascDisenyos("FRMMAT", "FRMDRV", 3)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.FacturaDev_Abono, New MascDisenyos("FRMDRV", 3)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.ImpresionFacEmitidasDev, New MascDisenyos("FREMAT", "FREDRV", 3)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.ImpresionFacEmitidasDev_Abono, New MascDisenyos("FREDRV", 3)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.ImpresionFacRectDev, New MascDisenyos("FRAMAT", "FRADRV", 3)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.ImpresionFacRectDev_Abono, New MascDisenyos("FRADRV", 3)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.ComandasDev, New MascDisenyos("COCMAT", "COCDRV", 3)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.ComandasDev_Abono, New MascDisenyos("COCDRV", 3)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.Albaran, New MascDisenyos("ALBMAT", "ALBDRV", 3)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.Albaran_Abono, New MascDisenyos("ALBDRV", 3)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.ResumenTarjetaDev, New MascDisenyos("TSDMAT", "TSDDRV", 3)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.ResumenTarjetaDev_Abono, New MascDisenyos("TSDDRV", 3)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.ImpresionPEDDev, New MascDisenyos("PEDDRV", 3)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.ImpresionALVDev, New MascDisenyos("ALVDRV", 3)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.ImpresionAbonoDev, New MascDisenyos("PREDRV", 3)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.ImpresionFRVDev, New MascDisenyos("FRVDRV", 3)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.ImpresionRECDev, New MascDisenyos("RECDRV", 3)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.ImpresionRESDev, New MascDisenyos("RESDRV", 3)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.ValeDev, New MascDisenyos("VALMAT", "VALDRV", 3)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.ValeDev_Abono, New MascDisenyos("VALDRV", 3)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.Peticion_comida, New MascDisenyos("PECDRV", 3)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.Aviso_comida, New MascDisenyos("ALCDRV", 3)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.FacturaEntr, New MascDisenyos("ENTDRV", 3)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.FacturaEntr_Abono, New MascDisenyos("CONDRV", 3)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.ResumenPorGrpDev, New MascDisenyos("GRPMAT", "GRPDRV", 3)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.ResumenPorGrpDev_Abono, New MascDisenyos("GRPDRV", 3)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.BonosDev, New MascDisenyos("BONMAT", "BONDRV", 3)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.BonosDev_Abono, New MascDisenyos("BONDRV", 3)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.ChrFinTurnoDev, New MascDisenyos("CHRMAT", "CHRDRV", 3)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.ChrFinTurnoDev_Abono, New MascDisenyos("CHRDRV", 3)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.TJPDev, New MascDisenyos("TJPDRV", 3)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.ENCDev, New MascDisenyos("ENCMAT", "ENCDRV", 3)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.ENCDev_Abono, New MascDisenyos("ENCDRV", 3)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.MON_TICK_EMITIDO, New MascDisenyos("MONMAT", "MONDRV", 3)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.MON_TICK_EMITIDO_ABO, New MascDisenyos("MONDRV", 3)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.REMDev, New MascDisenyos("REMMAT", "REMDRV", 3)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.REMDev_Abono, New MascDisenyos("REMDRV", 3)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.AViSDev, New MascDisenyos("AVSMAT", "AVSDRV", 3)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.AViSDev_Abono, New MascDisenyos("AVSDRV", 3)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.ATRDev, New MascDisenyos("ATRMAT", "ATRDRV", 3)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.ATRDev_Abono, New MascDisenyos("ATRDRV", 3)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.AltaClientes, New MascDisenyos("ALTACLHTML", 3)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.RecordatorioCita, New MascDisenyos("RECOCITAPELHTML", 3)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.EnvioDocumentoConfirmacionReserva_HTML, New MascDisenyos("ENVDOCHTML", 3)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.Aviso_reserva_HTML, New MascDisenyos("AVRESERVHTML", 3)}
        }
    End Function
End Class
