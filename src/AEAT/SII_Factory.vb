' Builds the SOAP client for the issued-invoices submission service. GetServiceEndpoint chooses
' the address, and ClienteSoapFacturasEmitidas pairs it with an HTTPS binding that authenticates
' with a client certificate.
Imports System.ServiceModel

Public Class SII_Factory

    Public Shared Function GetServiceEndpoint(ModoPruebas As Boolean, TipoCertificado As SII_Convertir.TipoCertificadoDigital) As EndpointAddress
        ' A non-empty configured URL overrides both arguments, so test mode and certificate type
        ' are ignored.
        If My.Settings.SII_UrlServicio <> "" Then Return New EndpointAddress(My.Settings.SII_UrlServicio)
        ' Test mode and certificate type together pick one of four fixed endpoints, for example
        ' test mode with a Sello certificate gives the test Sello host.
        If ModoPruebas Then
            Select Case TipoCertificado
                Case SII_Convertir.TipoCertificadoDigital.Normal
                    Return New EndpointAddress("https://prewww1.aeat.es/wlpl/SSII-FACT/ws/fe/SiiFactFEV1SOAP")
                Case SII_Convertir.TipoCertificadoDigital.Sello
                    Return New EndpointAddress("https://prewww10.aeat.es/wlpl/SSII-FACT/ws/fe/SiiFactFEV1SOAP")
            End Select
        Else
            Select Case TipoCertificado
                Case SII_Convertir.TipoCertificadoDigital.Normal
                    Return New EndpointAddress("https://www1.agenciatributaria.gob.es/wlpl/SSII-FACT/ws/fe/SiiFactFEV1SOAP")
                Case SII_Convertir.TipoCertificadoDigital.Sello
                    Return New EndpointAddress("https://www10.agenciatributaria.gob.es/wlpl/SSII-FACT/ws/fe/SiiFactFEV1SOAP")
            End Select
        End If

        Return New EndpointAddress("xxx")
    End Function
    Public Shared Function ClienteSoapFacturasEmitidas(ModoPruebas As Boolean, TipoCertificado As SII_Convertir.TipoCertificadoDigital) As SuministroFactEmitidas.siiSOAPClient

        Dim EnlaceDatos As BasicHttpBinding
        Dim Direccion As EndpointAddress

        Direccion = GetServiceEndpoint(ModoPruebas, TipoCertificado)
        EnlaceDatos = New BasicHttpBinding
        ' Transport mode sends over HTTPS, and the Certificate credential type means callers must
        ' supply a client certificate on the returned client before calling it.
        EnlaceDatos.Security.Mode = BasicHttpSecurityMode.Transport
        EnlaceDatos.Security.Transport.ClientCredentialType = HttpClientCredentialType.Certificate
        ' Raised from the 65536-byte default so large responses are not rejected.
        EnlaceDatos.MaxReceivedMessageSize = Int32.MaxValue

        Return New SuministroFactEmitidas.siiSOAPClient(EnlaceDatos, Direccion)

    End Function
End Class
