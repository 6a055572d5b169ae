Imports CapaRecursos
''' <summary>
''' Template name masks for the shop, one entry per kind of printed document.
''' </summary>
Public Class ClsSelectorDisenyosTPVv31
    Inherits SelectorDisenyosBase

    ''' <summary>
    ''' The shorter constructors fill in the missing masks. The three-argument form uses the first
    ''' mask as both the design mask and the grouping. The two-argument form uses one mask for all
    ''' three. For example, ImpresionTicketDev has design TIBMAT, CDS TIBDRV and grouping TIBMAT,
    ''' while its _Abono entry uses TIBDRV for all three.
    ''' </summary>
    Protected Overrides Function CrearDisenyosPorDefecto() As Dictionary(Of zModImpresionDeclaracions.enumMascaraNombreDisenyo, MascDisenyos)
        ' Many entries share TIBDRV as their CDS mask, so changing it changes them all. Printed
        ' documents accept a 10-character suffix, and the HTML entries accept 0, meaning no suffix
        ' can be added. A repeated key makes the collection initializer throw when the dictionary
        ' is built. A document kind with no entry here does not appear in DameDisenyos.
        Return New Dictionary(Of zModImpresionDeclaracions.enumMascaraNombreDisenyo, MascDisenyos)() From {
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.ImpresionTicketDev, New MascDisenyos("TIBMAT", "TIBDRV", "TIBMAT", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.ImpresionTicketDev_Abono, New MascDisenyos("TIBDRV", "TIBDRV", "TIBDRV", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.ImpresionBultoDev, New MascDisenyos("TIMMAT", "TIBDRV", "TIBMAT", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.ImpresionBultoDev_Abono, New MascDisenyos("TIMDRV", "TIBDRV", "TIBDRV", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.FacturaDev, New MascDisenyos("FRMMAT", "TIBDRV", "TIBMAT", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.FacturaDev_Abono, New MascDisenyos("FRMDRV", "TIBDRV", "TIBDRV", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.ImpresionFacEmitidasDev, New MascDisenyos("FREMAT", "FREDRV", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.ImpresionFacEmitidasDev_Abono, New MascDisenyos("FREDRV", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.ImpresionFacRectDev, New MascDisenyos("FRAMAT", "FRADRV", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.ImpresionFacRectDev_Abono, New MascDisenyos("FRADRV", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.ComandasDev, New MascDisenyos("COCMAT", "COCDRV", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.ComandasDev_Abono, New MascDisenyos("COCDRV", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.Albaran, New MascDisenyos("ALBMAT", "TIBDRV", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.Albaran_Abono, New MascDisenyos("ALBDRV", "TIBDRV", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.ResumenTarjetaDev, New MascDisenyos("TSDMAT", "TSDDRV", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.ResumenTarjetaDev_Abono, New MascDisenyos("TSDDRV", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.ImpresionPEDDev, New MascDisenyos("PEDDRV", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.ImpresionALVDev, New MascDisenyos("ALVDRV", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.ImpresionAbonoDev, New MascDisenyos("PREDRV", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.ImpresionFRVDev, New MascDisenyos("FRVDRV", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.ImpresionRECDev, New MascDisenyos("RECDRV", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.ImpresionRESDev, New MascDisenyos("RESDRV", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.ValeDev, New MascDisenyos("VALMAT", "VALDRV", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.ValeDev_Abono, New MascDisenyos("VALDRV", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.Peticion_comida, New MascDisenyos("PECDRV", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.Aviso_comida, New MascDisenyos("ALCDRV", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.FacturaEntr, New MascDisenyos("ENTDRV", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.FacturaEntr_Abono, New MascDisenyos("CONDRV", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.ResumenPorGrpDev, New MascDisenyos("GRPMAT", "GRPDRV", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.ResumenPorGrpDev_Abono, New MascDisenyos("GRPDRV", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.BonosDev, New MascDisenyos("BONMAT", "BONDRV", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.BonosDev_Abono, New MascDisenyos("BONDRV", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.ChrFinTurnoDev, New MascDisenyos("CHRMAT", "CHRDRV", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.ChrFinTurnoDev_Abono, New MascDisenyos("CHRDRV", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.TJPDev, New MascDisenyos("TJPDRV", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.ENCDev, New MascDisenyos("ENCMAT", "ENCDRV", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.ENCDev_Abono, New MascDisenyos("ENCDRV", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.REMDev, New MascDisenyos("REMMAT", "REMDRV", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.REMDev_Abono, New MascDisenyos("REMDRV", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.AViSDev, New MascDisenyos("AVSMAT", "AVSDRV", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.AViSDev_Abono, New MascDisenyos("AVSDRV", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.ATRDev, New MascDisenyos("ATRMAT", "ATRDRV", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.ATRDev_Abono, New MascDisenyos("ATRDRV", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.AltaClientes, New MascDisenyos("ALTACLHTML", 0)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.RecordatorioCita, New MascDisenyos("RECOCITAPELHTML", 0)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.EnvioDocumentoConfirmacionReserva_HTML, New MascDisenyos("ENVDOCHTML", 0)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.FUSDev, New MascDisenyos("FSUSDRV", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.Aviso_reserva_HTML, New MascDisenyos("AVRESERVHTML", 0)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.ImpresionPRTDev, New MascDisenyos("PRTDRV", 10)}
        }
    End Function
End Class
