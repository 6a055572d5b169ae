' Supplies the hotel design masks through the base class's lazily built dictionary. Every entry
' uses the single-name constructor, so each string serves as design mask, CDS mask and grouping at
' once.
Imports CapaRecursos
Public Class ClsSelectorDisenyosHotel
    Inherits SelectorDisenyosBase

    Protected Overrides Function CrearDisenyosPorDefecto() As Dictionary(Of zModImpresionDeclaracions.enumMascaraNombreDisenyo, MascDisenyos)
        ' The two HTML-document keys allow no suffix (0). The rest allow ten characters, including
        ' HOTEL_INFORMERESERVA_HTML. ENVIODOCUMENTOHTML maps to the string ENVDOCHTML, so a key
        ' name and its mask string need not match.
        Return New Dictionary(Of zModImpresionDeclaracions.enumMascaraNombreDisenyo, MascDisenyos)() From {
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.ENVIODOCUMENTOHTML, New MascDisenyos("ENVDOCHTML", 0)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.HOTEL_FACTURA, New MascDisenyos("H_Factura", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.Hotel_Bienvenida, New MascDisenyos("Bienvenida", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.HOTEL_TRANSFER_ENT, New MascDisenyos("TransferEnt", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.HOTEL_TRANSFER_SAL, New MascDisenyos("TransferSal", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.HOTEL_FICHAPOL, New MascDisenyos("FichaPol", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.HOTEL_INFORMERESERVA_HTML, New MascDisenyos("ReservaInf", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.HOTEL_BIENVENIDA_EXTENDIDO, New MascDisenyos("BienvenidaExt", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.HOTEL_COMPROBANTE_ENTREGA_CUENTA, New MascDisenyos("HotelComprobanteEntrCuenta", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.HOTEL_HTML_INFORESERVA_CONFIRMADA, New MascDisenyos("HOTEL_INFORESCONFIRM_HTML", 0)}
        }
    End Function
End Class
