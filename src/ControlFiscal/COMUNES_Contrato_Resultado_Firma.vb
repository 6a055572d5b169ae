Option Strict On
Option Explicit On

''' <summary>
''' Procesar has no return value. The outcome is read afterwards from ResultadoFirma and
''' CadenaError.
''' </summary>
Public Interface IProcesadorDocumentos
    Sub Procesar(FactInfo As FacturaInfo, Encadenado As InfoEncadenado, InfoGlobal As InfoGlobalControlFiscal)

    ReadOnly Property CorrectorDocumentos() As ICorrectorDocumentos
    ReadOnly Property ResultadoFirma() As ResultadoFirma
    ReadOnly Property CadenaError As String

End Interface

Public Interface ILROE_Alta
    ''' <summary>
    ''' Realiza la comunicación telemática de una factura dada. La factura podría ser rectificativa o no.
    ''' </summary>
    Function ComunicarAltaFactura(InfoGlobal As InfoGlobalControlFiscal, ResultadoFirma As IResultadoFirma) As LROE_RespuestaWeb
End Interface

Public Interface ICorrectorDocumentos

    ''' <summary>
    ''' Determina si el documento se puede corregir
    ''' </summary>
    ''' <returns> True o un mensaje de error </returns>
    Function PuedoCorregirDocumento(RFirma As IResultadoFirmaEntity) As String

    ''' <summary>
    ''' Aplica los cambios de cabecera realizados en documento XML al que se va a dar de baja anulando el documento. e
    ''' </summary>
    Function ImportarXML_Corregido(RFirma As IResultadoFirmaEntity, PathXML As String, InfoGlobal As InfoGlobalControlFiscal) As String
    ''' <summary>
    ''' Overload for a document already loaded in memory. The other overload takes a file path.
    ''' </summary>
    Function ImportarXML_Corregido(RFirma As IResultadoFirmaEntity, XmlCorregido As Xml.XmlDocument, InfoGlobal As InfoGlobalControlFiscal) As String
    Function ComunicarAltaCorreccion(InfoGlobal As InfoGlobalControlFiscal, ResultadoFirma As IResultadoFirma) As LROE_RespuestaWeb
End Interface


''' <summary>
''' Analiza el documento fiscal nativo y crea un objeto control fiscal para que se pueda firmar.
''' </summary>
Public Interface IGeneradorObjetoFiscalNativo(Of T)
    ''' <summary>
    ''' Failures come back in CadenaError next to the object rather than through the signature.
    ''' Check it before using ObjetoFiscalNativo.
    ''' </summary>
    Function GeneraObjetoFiscal(Fact As FacturaDTO, Encadenado As InfoEncadenado, InfoGlobal As InfoGlobalControlFiscal) As (ObjetoFiscalNativo As T, CadenaError As String)
End Interface

''' <summary>
''' Define las funciones para convertir un documento fiscal nativo y aplicar las modificaciones necesarias a los requerimientos licitatorios.
''' </summary>
Public Interface IDocumentoFiscalNativo
    Sub AsignaResultadoFirma(sQR As String, sIdentificativo As String, sIdentificativoSub1 As String, sIdentificativoSub2 As String)

    ''' <summary>
    ''' The optional defaults are compiled into each caller, so changing them requires callers to be
    ''' rebuilt.
    ''' </summary>
    Function ObtenerFacturaInfo(InfoGlobal As InfoGlobalControlFiscal, InfoFraRectificada As Object, Optional EsChequeo As Boolean = False, Optional RecargarInfoCliente As Boolean = False) As FacturaInfo
    Function TerminalDeFactura() As Integer
    Function SerieDeFactura() As String

    Property VendedorNIF As String

    Sub GrabarCorreccion()
End Interface
