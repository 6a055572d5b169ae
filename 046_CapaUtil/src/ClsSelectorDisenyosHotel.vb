Imports CapaRecursos
''' <summary>
''' Template name masks for hotel documents.
''' </summary>
Public Class ClsSelectorDisenyosHotel
    Inherits SelectorDisenyosBase

    Protected Overrides Function CrearDisenyosPorDefecto() As Dictionary(Of zModImpresionDeclaracions.enumMascaraNombreDisenyo, MascDisenyos)
        ' Every entry uses the single-mask form, so design, CDS and grouping share one name, for
        ' example H_Factura. The HTML entries take no suffix (0), and the others take up to 10
        ' characters. The confirmation entry matches the one in ClsSelectorDisenyosTPVv31.
        Return New Dictionary(Of zModImpresionDeclaracions.enumMascaraNombreDisenyo, MascDisenyos)() From {
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.EnvioDocumentoConfirmacionReserva_HTML, New MascDisenyos("ENVDOCHTML", 0)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.Hotel_Factura_Habitacion, New MascDisenyos("H_Factura", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.Hotel_Bienvenida, New MascDisenyos("Bienvenida", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.Hotel_Transfer_Entrada, New MascDisenyos("TransferEnt", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.Hotel_Transfer_Salida, New MascDisenyos("TransferSal", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.Hotel_Ficha_Policia, New MascDisenyos("FichaPol", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.Hotel_Informe_Reservas, New MascDisenyos("ReservaInf", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.Hotel_Bienvenida_Ext, New MascDisenyos("BienvenidaExt", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.Hotel_Comprobante_Entrada_a_cuenta, New MascDisenyos("HotelComprobanteEntrCuenta", 10)},
            {zModImpresionDeclaracions.enumMascaraNombreDisenyo.HOTEL_INFORESERVCONFIRM_HTML, New MascDisenyos("HOTEL_INFORESCONFIRM_HTML", 0)}
        }
    End Function
End Class
