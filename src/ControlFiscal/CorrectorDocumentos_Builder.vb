' Chooses the document corrector for a fiscal zone. Araba and Gipuzkoa get a
' CorrectorDocumentos_Zuzendu aimed at that zone's correction endpoint, Bizkaia gets the
' re-signing CorrectorDocumentos_Bizkaia, and every other zone gets a CorrectorDocumentos_Nulo
' that refuses all corrections.
Imports ControlFiscal.EnumeracionesFiscales

''' <summary>
''' Classe encargada de identificar y crear el corrector necesario de documentos en base al código de zona
''' </summary>
''' <remarks></remarks>
Public Class CorrectorDocumentos_Builder

    Public Sub New()

    End Sub

    Public Shared Function Build(ByVal Zona As ZonaAplicacion, ByVal ModoLROE As ModoLROE) As ICorrectorDocumentos

        ' The mode picks between the test and production endpoints; it has no effect for Bizkaia
        ' or for the null corrector.
        Dim ModoPruebas As Boolean = EnumeracionesFiscales.ModoPruebas(ModoLROE)

        Select Case Zona
            Case ZonaAplicacion.Araba
                If ModoPruebas Then
                    Return New CorrectorDocumentos_Zuzendu("https://pruebas-ticketbai.araba.eus/TicketBAI/v1/facturas/subsanarmodificar")
                Else
                    Return New CorrectorDocumentos_Zuzendu("https://ticketbai.araba.eus/TicketBAI/v1/facturas/subsanarmodificar")
                End If

            Case ZonaAplicacion.Bizkaia
                Return New CorrectorDocumentos_Bizkaia()

            Case ZonaAplicacion.Gipuzkoa
                If ModoPruebas Then
                    Return New CorrectorDocumentos_Zuzendu("https://tbai-z.prep.gipuzkoa.eus/sarrerak/zuzendu-alta")
                Else
                    Return New CorrectorDocumentos_Zuzendu("https://tbai-z.egoitza.gipuzkoa.eus/sarrerak/zuzendu-alta")
                End If
            Case Else
                Return New CorrectorDocumentos_Nulo()
        End Select
    End Function

End Class
