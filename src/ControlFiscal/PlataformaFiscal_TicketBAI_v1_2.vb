' Sets up the v1.2 fiscal platform for one of three provinces. The constructor builds a document
' processor from a v1.2 generator and a corrector chosen by zone and LROE mode. It then fills in
' the description, the QR link prefix and the LROE submission sender, using ModoPruebas to choose
' between test and production endpoints. Gipuzkoa also raises quantity precision and, from a fixed
' date, discount and total precision. The two signature policy methods read the Zona stored by the
' base constructor and return a hash and an identifier for the same zone.
Imports ControlFiscal.EnumeracionesFiscales

Friend Class PlataformaFiscal_TicketBAI_v1_2
    Inherits PlataformaFiscal_TicketBAI

    ''' <summary>
    ''' Typed on the v1.2 TicketBai root class, so every document this platform processes is built
    ''' from the classes in the ticketBai_v1_2 namespace.
    ''' </summary>
    Dim _ProcesadorDocumentos As ProcesadorDocumentoTicketBai(Of ticketBai_v1_2.TicketBai)


    Sub New(Zona As ZonaAplicacion, ModoLROE As ModoLROE, LROE_FechaInicio As Date)
        MyBase.New(Zona, ModoLROE, LROE_FechaInicio)

        ' Built before the processor because the processor takes it as a constructor argument; it
        ' varies with both zone and LROE mode.
        Dim Corrector As ICorrectorDocumentos = CorrectorDocumentos_Builder.Build(Zona, ModoLROE)
        _ProcesadorDocumentos = New ProcesadorDocumentoTicketBai(Of ticketBai_v1_2.TicketBai)(New GeneradorTicketBAI_v1_2(), Corrector)

        ' A zone other than these three sets nothing here, so description, QR prefix and LROE_Alta
        ' keep whatever the base class left in them.
        Select Case Zona
            Case ZonaAplicacion.Araba
                PlataformaDescripcion = "Ticket BAI v1.2 - Araba"

                'Comprobar entornos de validación
                If ModoPruebas(ModoLROE) Then
                    CabeceraURL_QR = "https://pruebas-ticketbai.araba.eus/tbai/qrtbai/"
                    LROE_Alta = New LROE_AltaAraba("https://pruebas-ticketbai.araba.eus/TicketBAI/v1/facturas/")
                Else
                    CabeceraURL_QR = "https://ticketbai.araba.eus/tbai/qrtbai/"
                    LROE_Alta = New LROE_AltaAraba("https://ticketbai.araba.eus/TicketBAI/v1/facturas/")
                End If

            Case ZonaAplicacion.Bizkaia
                PlataformaDescripcion = "Ticket BAI v1.2 - Bizkaia"
                ' Bizkaia uses one QR prefix in both modes; only its submission endpoint switches
                ' with ModoPruebas.
                CabeceraURL_QR = "https://batuz.eus/QRTBAI/"

                'Comprobar entornos de validación
                If ModoPruebas(ModoLROE) Then
                    LROE_Alta = New LROE_AltaBizkaia("https://pruesarrerak.bizkaia.eus/N3B4000M/aurkezpena")
                Else
                    LROE_Alta = New LROE_AltaBizkaia("https://sarrerak.bizkaia.eus/N3B4000M/aurkezpena")
                End If


            Case ZonaAplicacion.Gipuzkoa
                PlataformaDescripcion = "Ticket BAI v1.2 - Gipuzkoa"


                'Comprobar entornos de validación
                If ModoPruebas(ModoLROE) Then
                    CabeceraURL_QR = "https://tbai.prep.gipuzkoa.eus/qr/"
                    LROE_Alta = New LROE_AltaGipuzkoa("https://tbai-prep.egoitza.gipuzkoa.eus/WAS/HACI/HTBRecepcionFacturasWEB/rest/recepcionFacturas/alta")
                Else
                    CabeceraURL_QR = "https://tbai.egoitza.gipuzkoa.eus/qr/"
                    LROE_Alta = New LROE_AltaGipuzkoa("https://tbai-z.egoitza.gipuzkoa.eus/sarrerak/alta")
                End If

                NumDecimalesCantidad = 8
                'Por el momento no están tan decididos los de importes, o precios unitarios o descuentos
                If Today >= #10/15/2023# Then 'Regla 96ª
                    NumDecimalesDescuento = 8
                    NumDecimalesImporteTotal = 8
                End If



        End Select
    End Sub


    Public Overrides ReadOnly Property ProcesadorDocumentos As IProcesadorDocumentos
        Get
            Return _ProcesadorDocumentos
        End Get
    End Property


    ''' <summary>
    ''' Each zone's hash goes with the identifier SignaturePolicyIdentifier returns for the same
    ''' zone, so a change to one zone's entry here needs the matching change there; unknown zones
    ''' get an empty string from both.
    ''' </summary>
    Public Overrides Function SignaturePolicyHash() As String

        Select Case Zona
            Case ZonaAplicacion.Araba
                Return "4Vk3uExj7tGn9DyUCPDsV9HRmK6KZfYdRiW3StOjcQA="
            Case ZonaAplicacion.Bizkaia
                Return "Quzn98x3PMbSHwbUzaj5f5KOpiH0u8bvmwbbbNkO9Es="
            Case ZonaAplicacion.Gipuzkoa
                Return "6NrKAm60o7u62FUQwzZew24ra2ve9PRQYwC21AM6In0="
            Case Else
                Return ""
        End Select
    End Function


    Public Overrides Function SignaturePolicyIdentifier() As String

        Select Case Zona
            Case ZonaAplicacion.Araba
                Return "https://ticketbai.araba.eus/tbai/sinadura/"
            Case ZonaAplicacion.Bizkaia
                Return "https://www.batuz.eus/fitxategiak/batuz/ticketbai/sinadura_elektronikoaren_zehaztapenak_especificaciones_de_la_firma_electronica_v1_0.pdf"
            Case ZonaAplicacion.Gipuzkoa
                Return "https://www.gipuzkoa.eus/ticketbai/sinadura"
            Case Else
                Return ""
        End Select
    End Function

End Class
