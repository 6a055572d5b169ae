''' <summary>
''' Corrector for zones without correction support: every check and import returns the same
''' "corrector no disponible" error text, and ComunicarAltaCorreccion returns Nothing, so callers
''' that wait for an empty string never proceed. CorrectorDocumentos_Builder returns it for any zone
''' other than Araba, Bizkaia and Gipuzkoa.
''' </summary>
Public Class CorrectorDocumentos_Nulo
    Implements ICorrectorDocumentos

    Public Sub New()


    End Sub

    Public Function PuedoCorregirDocumento(RFirma As IResultadoFirmaEntity) As String Implements ICorrectorDocumentos.PuedoCorregirDocumento
        Return ("Error: corrector no disponible")
    End Function

    Public Function ImportarXML_Corregido(RFirma As IResultadoFirmaEntity, PathXML As String, InfoGlobal As InfoGlobalControlFiscal) As String Implements ICorrectorDocumentos.ImportarXML_Corregido
        Return ("Error: corrector no disponible")
    End Function

    Public Function ImportarXML_Corregido(RFirma As IResultadoFirmaEntity, XmlCorregido As System.Xml.XmlDocument, InfoGlobal As InfoGlobalControlFiscal) As String Implements ICorrectorDocumentos.ImportarXML_Corregido
        Return ("Error: corrector no disponible")
    End Function

    Public Function ComunicarAltaCorreccion(InfoGlobal As InfoGlobalControlFiscal, ResultadoFirma As IResultadoFirma) As LROE_RespuestaWeb Implements ICorrectorDocumentos.ComunicarAltaCorreccion
        Return (Nothing)
    End Function
End Class
