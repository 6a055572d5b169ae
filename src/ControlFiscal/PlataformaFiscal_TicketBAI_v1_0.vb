' Configures the TicketBAI 1.0 platform for one zone. The base class gets test-manual LROE mode
' and a start date of 1 January 2100, and the document processor pairs the 1.0 generator with a
' corrector built for the same zone and mode. The zone picks the description and QR header; any
' other zone leaves both unset. ProcesadorDocumentoTicketBai compares invoice dates with this
' start date, so invoices dated before 2100 come out as Ignorable.
Imports System.Security.Cryptography.X509Certificates

Friend Class PlataformaFiscal_TicketBAI_v1_0
    Inherits PlataformaFiscal_TicketBAI

    Sub New(Zona As EnumeracionesFiscales.ZonaAplicacion)
        MyBase.New(Zona, EnumeracionesFiscales.ModoLROE.Pruebas_Manual, New Date(2100, 1, 1))

        Dim CorrectorDocumentos = CorrectorDocumentos_Builder.Build(Zona, EnumeracionesFiscales.ModoLROE.Pruebas_Manual)
        _ProcesadorDocumentos = New ProcesadorDocumentoTicketBai(Of ControlFiscal.ticketBai_v1_0.TicketBai)(New GeneradorTicketBAI_v1_0, CorrectorDocumentos)

        Select Case Zona
            Case EnumeracionesFiscales.ZonaAplicacion.Araba
                Me.PlataformaDescripcion = "Ticket BAI v1.0 - Araba"
                Me.CabeceraURL_QR = "https://ticketbai.araba.eus/TBAI/QRTBAI"
            Case EnumeracionesFiscales.ZonaAplicacion.Bizkaia
                Me.PlataformaDescripcion = "Ticket BAI v1.0 - Bizkaia"
                Me.CabeceraURL_QR = "https://batuz.eus/QRTBAI/"
            Case EnumeracionesFiscales.ZonaAplicacion.Gipuzkoa
                Me.PlataformaDescripcion = "Ticket BAI v1.0 - Gipuzkoa"
                Me.CabeceraURL_QR = "https://tbai.egoitza.gipuzkoa.eus/qr/"
        End Select
    End Sub

    Dim _ProcesadorDocumentos As ControlFiscal.ProcesadorDocumentoTicketBai(Of ControlFiscal.ticketBai_v1_0.TicketBai)
    Public Overrides ReadOnly Property ProcesadorDocumentos As IProcesadorDocumentos
        Get
            Return _ProcesadorDocumentos
        End Get
    End Property

    Public Overrides Function SignaturePolicyHash() As String
        Return "3LuO0ZhTfZWEDgrMYqknfgtYBbi++7pfrmcuoChOexU="
    End Function

    Public Overrides Function SignaturePolicyIdentifier() As String
        Return "https://ticketbai.eus/politicafirma"
    End Function

End Class
