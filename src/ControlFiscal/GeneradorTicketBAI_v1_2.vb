' Converts a FacturaDTO into a TicketBAI 1.2 object and returns it paired with an error string,
' where an empty string means success. GeneraObjetoFiscal starts from the skeleton built by
' ObtenerObjetoTicketBAI_Blanco and fills it in order: subjects, invoice header, rectified or
' substituted references, detail lines, the tax breakdown, withholding, regime keys, the chaining
' footprint and the software data. The tax breakdown is either one whole-invoice breakdown or
' separate goods and services parts, each built by the AddDesglose* helpers and
' GetDetalleNoExenta. The regime keys are added and then pruned in a fixed order. That order
' depends on flags gathered from the lines, from the breakdowns and from the shared settings in
' InfoGlobalControlFiscal and ConfiguracionExterna.
Imports System.Runtime.CompilerServices
Imports ControlFiscal.EnumeracionesFiscales
Imports ControlFiscal.ParticipanteFiscal
Imports ControlFiscal.ticketBai_v1_2

''' <summary>
''' Keeps no fields, so each call works only on its arguments and on the shared settings it reads.
''' </summary>
Public Class GeneradorTicketBAI_v1_2
    Implements IGeneradorObjetoFiscalNativo(Of ticketBai_v1_2.TicketBai)

    ''' <summary>
    ''' Builds the object section by section. Local flags collected during the line and breakdown
    ''' steps decide which regime keys survive at the end. Identifier errors return the partly built
    ''' object together with the message. Only an invoice that already carries an error returns
    ''' Nothing.
    ''' </summary>
    Public Function GeneraObjetoFiscal(FacturaDTO As FacturaDTO, Encadenado As InfoEncadenado, InfoGlobal As InfoGlobalControlFiscal) As (ticketBai_v1_2.TicketBai, String) Implements IGeneradorObjetoFiscalNativo(Of ticketBai_v1_2.TicketBai).GeneraObjetoFiscal
        ' An invoice that arrives with an error yields no object at all, while later failures hand
        ' back what has been built so far.
        If FacturaDTO.ErrorFactura <> "" Then
            Return (Nothing, FacturaDTO.ErrorFactura)
        End If

        ' The skeleton already has every nested section created, so the assignments below can
        ' write straight into nested properties without creating them first.
        Dim TB As ticketBai_v1_2.TicketBai = ObtenerObjetoTicketBAI_Blanco()
        Dim Plataforma As PlataformaFiscal = InfoGlobal.PlataformaFiscal
        TB.Cabecera.IDVersionTBAI = ticketBai_v1_2.IDVersionTicketBaiType.Item12

        'Campo Sujetos.Emisor
        TB.Sujetos.Emisor.NIF = FacturaDTO.Emisor_IDFiscal.ValorID
        TB.Sujetos.Emisor.ApellidosNombreRazonSocial = FacturaDTO.Emisor_Descripcion

        'Campo Sujetos.Destinatarios
        If FacturaDTO.Destinatario_Requerido OrElse FacturaDTO.HayDatosDestinatario Then
            Dim DestinatarioTB As New ticketBai_v1_2.IDDestinatario
            ' The identifier goes into Item as either a plain NIF string or an IDOtro. On failure
            ' the partly filled object is returned with the message, and no recipient is added.
            Dim ErrorID As String = AsignaIdentificadorFiscal(DestinatarioTB.Item, FacturaDTO.Destinatario_Identificador)
            If ErrorID <> "" Then
                Return (TB, ErrorID)
            End If
            DestinatarioTB.ApellidosNombreRazonSocial = FacturaDTO.Destinatario_Descripcion

            ' The address is written by default. The only exception is a Gipuzkoa rectification of
            ' a simplified invoice, which keeps the recipient's name and identifier but drops the
            ' postal code and address.
            Dim AnadeDomicilio As Boolean = True
            'Si Gipuzkoa y factura rectificativa de simplificadas, no se informa de la dirección del destinatario
            If InfoGlobal.PlataformaFiscal.Zona = ZonaAplicacion.Gipuzkoa Then
                If FacturaDTO.TipoDocumento = TipoDocumentoEmitir.RectificativaFacturaSimplificada Then
                    AnadeDomicilio = False
                End If
            End If
            If AnadeDomicilio Then
                DestinatarioTB.CodigoPostal = FacturaDTO.Destinatario_CodigoPostal
                DestinatarioTB.Direccion = FacturaDTO.Destinatario_Direccion
            End If

            TB.Sujetos.Destinatarios.Add(DestinatarioTB)
        Else
            TB.Sujetos.Destinatarios = Nothing
        End If
        ' Both flags are fixed to N: the object carries at most one recipient and is never marked
        ' as issued by third parties.
        TB.Sujetos.VariosDestinatarios = SiNoType.N
        TB.Sujetos.EmitidaPorTercerosODestinatario = EmitidaPorTercerosType.N

        'Campo Factura>CabeceraFactura
        TB.Factura.CabeceraFactura.SerieFactura = FacturaDTO.CabeceraFactura_Serie
        TB.Factura.CabeceraFactura.NumFactura = FacturaDTO.CabeceraFactura_Numero
        TB.Factura.CabeceraFactura.FechaExpedicionFactura = FacturaDTO.CadenaNormalizadaFecha
        TB.Factura.CabeceraFactura.HoraExpedicionFactura = FacturaDTO.CadenaNormalizadaHora
        ' The operation date is compared as normalized strings and is written only when it differs
        ' from the issue date. When the two strings are equal, FechaOperacion stays unset.
        If FacturaDTO.CadenaNormalizadaFechaOperacion <> FacturaDTO.CadenaNormalizadaFecha Then
            TB.Factura.DatosFactura.FechaOperacion = FacturaDTO.CadenaNormalizadaFechaOperacion
        End If
        If FacturaDTO.EsFacturaSimplificada Then
            TB.Factura.CabeceraFactura.FacturaSimplificada = SiNoType.S
        Else
            TB.Factura.CabeceraFactura.FacturaSimplificada = SiNoType.N
        End If

        ' The default is N. It is turned to S further down when the DTO lists substituted
        ' invoices.
        TB.Factura.CabeceraFactura.FacturaEmitidaSustitucionSimplificada = SiNoType.N
        ' A rectification gets code R5 for a simplified invoice and R1 otherwise. The
        ' rectification type is fixed to I.
        If FacturaDTO.EsFacturaRectificativa Then
            Dim FacturaRecionTBAI As New ticketBai_v1_2.FacturaRectificativaType()
            If FacturaDTO.EsFacturaSimplificada Then
                FacturaRecionTBAI.Codigo = ClaveTipoFacturaType.R5
            Else
                FacturaRecionTBAI.Codigo = ClaveTipoFacturaType.R1
            End If
            FacturaRecionTBAI.Tipo = ClaveTipoRectificativaType.I   'el único tipo soportado actualmente, al ser el más habitual
            TB.Factura.CabeceraFactura.FacturaRectificativa = FacturaRecionTBAI

            'Los datos de la factura rectificada los aportará la interface, pudiendo aportar uno o más datos préviamente
            Dim FacturaRectificada As New ticketBai_v1_2.IDFacturaRectificadaSustituidaType
            FacturaRectificada.SerieFactura = FacturaDTO.FacturaRectificada_Serie
            FacturaRectificada.NumFactura = FacturaDTO.FacturaRectificada_Numero
            FacturaRectificada.FechaExpedicionFactura = Plataforma.FechaToString(FacturaDTO.FacturaRectificada_Fecha)
            TB.Factura.CabeceraFactura.FacturasRectificadasSustituidas = New List(Of ticketBai_v1_2.IDFacturaRectificadaSustituidaType)
            TB.Factura.CabeceraFactura.FacturasRectificadasSustituidas.Add(FacturaRectificada)
        End If

        'Facturas sustituidas
        If FacturaDTO.FacturasSustituidas IsNot Nothing AndAlso FacturaDTO.FacturasSustituidas.Count > 0 Then
            TB.Factura.CabeceraFactura.FacturaEmitidaSustitucionSimplificada = SiNoType.S
            TB.Factura.CabeceraFactura.FacturasRectificadasSustituidas = New List(Of ticketBai_v1_2.IDFacturaRectificadaSustituidaType)
            For Each FactSustituido As InfoFraSustituida In FacturaDTO.FacturasSustituidas
                Dim FacturaSustituida As New ticketBai_v1_2.IDFacturaRectificadaSustituidaType
                FacturaSustituida.SerieFactura = FactSustituido.Serie
                FacturaSustituida.NumFactura = FactSustituido.Numero
                FacturaSustituida.FechaExpedicionFactura = Plataforma.FechaToString(FactSustituido.FechaHora)
                TB.Factura.CabeceraFactura.FacturasRectificadasSustituidas.Add(FacturaSustituida)
            Next
        End If

        'Campo Factura.DatosFactura
        TB.Factura.DatosFactura.DescripcionFactura = FacturaDTO.CabeceraFactura_Descripcion
        TB.Factura.DatosFactura.ImporteTotalFactura = FacturaDTO.CadenaNormalizadaImporteTotal

        ' Tells whether the invoice's regime accepts forced general regime lines. It drives how
        ' each line is classified in the loop below.
        Dim HayDatosRegimenGeneralForzado As Boolean = FacturaDTO.RegimenIVA_AdmiteRegimenGeneralForzado

        ' The loop sorts lines into two groups. When forced general regime is not admitted, every
        ' line counts as another regime. When it is admitted, lines flagged
        ' TieneRegimenGeneralForzado set HayDatosDeRegimenGeneralForzado and the rest set
        ' HayDatosRegimenOtros. For example, an admitting invoice with one forced line and one
        ' normal line sets both flags.
        Dim HayDatosRegimenOtros As Boolean = False
        Dim HayDatosDeRegimenGeneralForzado As Boolean = False
        ' Each DTO line becomes a detail entry, with quantity, unit price, discount and total
        ' formatted by the platform.
        For Each Linea_DTO As FacturaDTO_Linea In FacturaDTO.Lineas
            Dim LineaTB As New ticketBai_v1_2.IDDetalleFacturaType
            LineaTB.DescripcionDetalle = Linea_DTO.Descripcion
            LineaTB.Cantidad = Plataforma.CantidadToString(Linea_DTO.Cantidad)
            LineaTB.ImporteUnitario = Plataforma.ImporteUnitarioToString(Linea_DTO.ImporteUnitarioSinIVA)
            LineaTB.Descuento = Plataforma.DescuentoToString(Linea_DTO.ImporteDescuentoSinIVA)
            LineaTB.ImporteTotal = Plataforma.ImporteTotalToString(Linea_DTO.ImporteTotalConIvaRe)
            TB.Factura.DatosFactura.DetallesFactura.Add(LineaTB)

            If HayDatosRegimenGeneralForzado = False Then
                HayDatosRegimenOtros = True
            ElseIf Linea_DTO.TieneRegimenGeneralForzado = False Then
                    HayDatosRegimenOtros = True
            Else
                HayDatosDeRegimenGeneralForzado = True
                End If
        Next

        'Campo Factura.TiposDesglose
        Dim HayRecargoEquivalencia_Total_RegimenNoGeneral As Boolean = False
        Dim HayRecargoEquivalencia_Productos_RegimenNoGeneral As Boolean = False
        Dim HayRecargoEquivalencia_Servicios_RegimenNoGeneral As Boolean = False
        ' RequiereDesgloseProductos_Servicios chooses between one whole-invoice breakdown (filter
        ' Total) and separate goods and services breakdowns.
        If RequiereDesgloseProductos_Servicios(FacturaDTO, Plataforma) = False Then
            'Opción por defecto: solo DesgloseFactura Entrega
            Dim DesgloseFacturaSujeta As New SujetaType
            Dim HayDatosSujeta As Boolean = False
            Dim DesgloseFacturaNoSujeta As New List(Of DetalleNoSujeta)
            Dim HayDatosNoSujeta As Boolean = False
            ' The non-exempt and exempt helpers write into the same SujetaType and share one data
            ' flag. The not-subject helper fills its own list.
            AddDesgloseFacturaNormalNoExento(HayDatosSujeta, DesgloseFacturaSujeta, FacturaDTO, Plataforma, FiltroProductoServicio.Total)
            AddDesgloseFacturaExento(HayDatosSujeta, DesgloseFacturaSujeta, FacturaDTO, Plataforma, FiltroProductoServicio.Total)
            AddDesgloseFacturaNoSujeta(HayDatosNoSujeta, DesgloseFacturaNoSujeta, FacturaDTO, Plataforma, FiltroProductoServicio.Total)
            Dim DesgloseFacturaTB As New DesgloseFacturaType
            ' Each part is attached only when it received data. An empty part stays Nothing and is
            ' left out of the document.
            If HayDatosSujeta Then DesgloseFacturaTB.Sujeta = DesgloseFacturaSujeta
            If HayDatosNoSujeta Then DesgloseFacturaTB.NoSujeta = DesgloseFacturaNoSujeta
            TB.Factura.TipoDesglose.Item = DesgloseFacturaTB
            ' This is computed from the finished subject part, so it reflects both the own-regime
            ' entries and the forced general entries built by AddDesgloseFacturaNormalNoExento.
            HayRecargoEquivalencia_Total_RegimenNoGeneral = HayMovimientosEnRecargoEquivalenciaORegimenSimplificado(DesgloseFacturaSujeta)
        Else

            'Opción opcional: Bizkaia, Gipuzkoa o NO España - Entrega o Prestación de Servicios
            Dim DesglosePS_Prod_Sujeta As New SujetaType
            Dim HayDatosPS_Prod_Sujeta As Boolean = False
            Dim DesglosePS_Prod_NoSujeta As New List(Of DetalleNoSujeta)
            Dim HayDatosPS_Prod_NoSujeta As Boolean = False
            AddDesgloseFacturaNormalNoExento(HayDatosPS_Prod_Sujeta, DesglosePS_Prod_Sujeta, FacturaDTO, Plataforma, FiltroProductoServicio.Producto)
            AddDesgloseFacturaExento(HayDatosPS_Prod_Sujeta, DesglosePS_Prod_Sujeta, FacturaDTO, Plataforma, FiltroProductoServicio.Producto)
            AddDesgloseFacturaNoSujeta(HayDatosPS_Prod_NoSujeta, DesglosePS_Prod_NoSujeta, FacturaDTO, Plataforma, FiltroProductoServicio.Producto)
            HayRecargoEquivalencia_Productos_RegimenNoGeneral = HayMovimientosEnRecargoEquivalenciaORegimenSimplificado(DesglosePS_Prod_Sujeta)

            Dim DesglosePS_Servi_Sujeta As New SujetaType
            Dim HayDatosPS_Servi_Sujeta As Boolean = False
            Dim DesglosePS_Servi_NoSujeta As New List(Of DetalleNoSujeta)
            Dim HayDatosPS_Servi_NoSujeta As Boolean = False
            AddDesgloseFacturaNormalNoExento(HayDatosPS_Servi_Sujeta, DesglosePS_Servi_Sujeta, FacturaDTO, Plataforma, FiltroProductoServicio.Servicio)
            AddDesgloseFacturaExento(HayDatosPS_Servi_Sujeta, DesglosePS_Servi_Sujeta, FacturaDTO, Plataforma, FiltroProductoServicio.Servicio)
            AddDesgloseFacturaNoSujeta(HayDatosPS_Servi_NoSujeta, DesglosePS_Servi_NoSujeta, FacturaDTO, Plataforma, FiltroProductoServicio.Servicio)
            HayRecargoEquivalencia_Servicios_RegimenNoGeneral = HayMovimientosEnRecargoEquivalenciaORegimenSimplificado(DesglosePS_Servi_Sujeta)

            ' Entrega and PrestacionServicios are created only when their side has data, so an
            ' invoice with only services carries no Entrega element.
            Dim ParteDesgloseFacturaTipoOperacionTB As New DesgloseTipoOperacionType
            If HayDatosPS_Prod_Sujeta OrElse HayDatosPS_Prod_NoSujeta Then
                ParteDesgloseFacturaTipoOperacionTB.Entrega = New Entrega
                If HayDatosPS_Prod_Sujeta Then ParteDesgloseFacturaTipoOperacionTB.Entrega.Sujeta = DesglosePS_Prod_Sujeta
                If HayDatosPS_Prod_NoSujeta Then ParteDesgloseFacturaTipoOperacionTB.Entrega.NoSujeta = DesglosePS_Prod_NoSujeta
            End If
            If HayDatosPS_Servi_Sujeta OrElse HayDatosPS_Servi_NoSujeta Then
                ParteDesgloseFacturaTipoOperacionTB.PrestacionServicios = New PrestacionServicios
                If HayDatosPS_Servi_Sujeta Then ParteDesgloseFacturaTipoOperacionTB.PrestacionServicios.Sujeta = DesglosePS_Servi_Sujeta
                If HayDatosPS_Servi_NoSujeta Then ParteDesgloseFacturaTipoOperacionTB.PrestacionServicios.NoSujeta = DesglosePS_Servi_NoSujeta
            End If
            ' When neither side has data, TipoDesglose.Item is left as Nothing.
            If HayDatosPS_Prod_Sujeta OrElse HayDatosPS_Prod_NoSujeta OrElse
               HayDatosPS_Servi_Sujeta OrElse HayDatosPS_Servi_NoSujeta OrElse HayDatosPS_Servi_NoSujeta Then
                TB.Factura.TipoDesglose.Item = ParteDesgloseFacturaTipoOperacionTB
            End If
        End If

        'RetencionSoportada
        If InfoGlobalControlFiscal.RetencionFiscal Then
            Dim ImporteBase As Decimal = FacturaDTO.CalculaTotalBaseImponible
            Dim ImporteRetencion As Decimal = (ImporteBase * InfoGlobalControlFiscal.RetencionFiscalPorcentaje) / 100
            TB.Factura.DatosFactura.RetencionSoportada = Plataforma.ImporteToString(ImporteRetencion)
        End If

        'Campo Factura.Claves
        Dim HayRegimenIva01 As Boolean = False
        Dim HayRegimenIva0151 As Boolean = False
        ' Configured regimes are turned into keys only when some line belongs to a regime other
        ' than forced general. Regimes with no case in ObtenerRegimenIVA are skipped.
        If HayDatosRegimenOtros Then
            For Each Clave As TipoRegimenIVA In FacturaDTO.RegimenesIVA_Configurados
                If Clave = TipoRegimenIVA.T01_RegimenGeneral Then HayRegimenIva01 = True
                If Clave = TipoRegimenIVA.T51_OperacionesEnRecargoDeEquivalencia Then HayRegimenIva0151 = True
                If Clave = TipoRegimenIVA.T52_OperacionesEnRegimenSimplificado Then HayRegimenIva0151 = True
                Dim ClaveTB As ticketBai_v1_2.IDClaveType = ObtenerRegimenIVA(Clave)
                If ClaveTB IsNot Nothing Then
                    TB.Factura.DatosFactura.Claves.Add(ClaveTB)
                End If
            Next
        End If
        ' Forced general regime lines need key 01, which is added here unless the configured
        ' regimes already provided it.
        If HayDatosDeRegimenGeneralForzado Then
            If HayRegimenIva01 = False Then
                TB.Factura.DatosFactura.Claves.Add(ObtenerRegimenIVA(TipoRegimenIVA.T01_RegimenGeneral))
                HayRegimenIva01 = True
            End If
        End If
        ' With no lines at all, both line flags stay False and key 01 is added here. An invoice
        ' with an empty Lineas collection therefore still carries a regime key.
        If HayDatosRegimenOtros = False AndAlso HayDatosDeRegimenGeneralForzado = False Then
            If HayRegimenIva01 = False Then
                TB.Factura.DatosFactura.Claves.Add(ObtenerRegimenIVA(TipoRegimenIVA.T01_RegimenGeneral))
                HayRegimenIva01 = True
            End If
        End If
        'Los códigos 51 y 52 solo se mantienen si algún desglose posee operaciones en recargo de equivalencia o régimen simplificado
        If HayRegimenIva0151 Then
            If HayRecargoEquivalencia_Total_RegimenNoGeneral OrElse
                HayRecargoEquivalencia_Productos_RegimenNoGeneral OrElse
                HayRecargoEquivalencia_Servicios_RegimenNoGeneral Then
                'Se mantienen los códigos 51 y 52
            Else
                For Each clave1 In TB.Factura.DatosFactura.Claves.ToArray()
                    If clave1.ClaveRegimenIvaOpTrascendencia = ticketBai_v1_2.IdOperacionesTrascendenciaTributariaType.Item51 Then
                        TB.Factura.DatosFactura.Claves.Remove(clave1)
                    End If
                    If clave1.ClaveRegimenIvaOpTrascendencia = ticketBai_v1_2.IdOperacionesTrascendenciaTributariaType.Item52 Then
                        TB.Factura.DatosFactura.Claves.Remove(clave1)
                    End If
                Next
                HayRegimenIva0151 = False
            End If
        End If

        'Sustituye el código de Régimen General (01) forzado, por otro (de 1 a 53)
        If String.IsNullOrEmpty(ConfiguracionExterna.ConvertirRegimenGeneralForzadoEnOtro) = False Then
            ConvertirRegimenGeneralForzadoEnOtro(TB, ConfiguracionExterna.ConvertirRegimenGeneralForzadoEnOtro)
        End If

        'Control de no haber ningún Régimen IVA
        If TB.Factura.DatosFactura.Claves.Count = 0 Then
            TB.Factura.DatosFactura.Claves.Add(ObtenerRegimenIVA(TipoRegimenIVA.T01_RegimenGeneral))
            HayRegimenIva01 = True
        End If

        'Excepción: en Bizkaia si existe en el desglose Recargo equivalencia o Régimen simplificado, solo valen los códigos 51 y 52
        If Plataforma.Zona = ZonaAplicacion.Bizkaia Then
            If HayRegimenIva0151 Then
                For Each clave1 In TB.Factura.DatosFactura.Claves.ToArray()
                    If clave1.ClaveRegimenIvaOpTrascendencia = ticketBai_v1_2.IdOperacionesTrascendenciaTributariaType.Item51 Then
                        'OK
                    ElseIf clave1.ClaveRegimenIvaOpTrascendencia = ticketBai_v1_2.IdOperacionesTrascendenciaTributariaType.Item52 Then
                        'OK
                    Else
                        TB.Factura.DatosFactura.Claves.Remove(clave1)
                    End If
                Next
            End If
        End If

        'Campo Huella
        If Encadenado.EsInicioDeEncadenado = True Then
            TB.HuellaTBAI.EncadenamientoFacturaAnterior = Nothing
        Else
            TB.HuellaTBAI.EncadenamientoFacturaAnterior.SerieFacturaAnterior = Encadenado.AnteriorSerie
            TB.HuellaTBAI.EncadenamientoFacturaAnterior.NumFacturaAnterior = Encadenado.AnteriorNumero
            TB.HuellaTBAI.EncadenamientoFacturaAnterior.FechaExpedicionFacturaAnterior = Encadenado.AnteriorFecha
            TB.HuellaTBAI.EncadenamientoFacturaAnterior.SignatureValueFirmaFacturaAnterior = Encadenado.AnteriorFirma
        End If

        ' The developer identifier goes through the same routine as the recipient. Its error texts
        ' therefore mention the recipient even here, and a failure returns the object built so
        ' far.
        Dim ErrorFab As String = AsignaIdentificadorFiscal(TB.HuellaTBAI.Software.EntidadDesarrolladora.Item, InfoGlobal.InfoSoftware.Fabricante_IDFiscal)
        If ErrorFab <> "" Then
            Return (TB, ErrorFab)
        End If
        TB.HuellaTBAI.Software.Nombre = InfoGlobal.InfoSoftware.Software_Nombre
        TB.HuellaTBAI.Software.Version = InfoGlobal.InfoSoftware.Software_Version
        TB.HuellaTBAI.Software.LicenciaTBAI = InfoGlobal.InfoSoftware.Licencia
        ' The device serial number is written only when present. Otherwise the element stays
        ' unset.
        If String.IsNullOrEmpty(InfoGlobal.InfoHardware.NumeroSerieDispositivo) = False Then
            TB.HuellaTBAI.NumSerieDispositivo = InfoGlobal.InfoHardware.NumeroSerieDispositivo
        End If

        ' When the shared test flag is on, the emitter NIF gets the suffix _ERROR, so the document
        ' is produced with an altered NIF.
        If InfoGlobalControlFiscal.GenerarErrorXML_TesteoZuzendu = True Then
            TB.Sujetos.Emisor.NIF = TB.Sujetos.Emisor.NIF & "_ERROR"
        End If

        ' An empty error string is how callers recognise success.
        Return (TB, "")
    End Function

    ''' <summary>
    ''' Sustituye el código de Régimen General (01) Forzado (dentro de DesgloseIVA), por el código de otro Régimen IVA (de 1 a 53)
    ''' </summary>
    Private Sub ConvertirRegimenGeneralForzadoEnOtro(TB As TicketBai, nuevoRegimenForzado As String)
        Dim CodigoNumerico As Integer = 0
        ' For example, "abc" fails to parse and ends the method, while "52" continues.
        If Integer.TryParse(nuevoRegimenForzado, CodigoNumerico) = False Then Exit Sub

        If CodigoNumerico = CInt(TipoRegimenIVA.T01_RegimenGeneral) Then Exit Sub

        Dim EsRecargoEquivalencia_RegimenSimplificado As Boolean = False
        If CodigoNumerico = CInt(TipoRegimenIVA.T51_OperacionesEnRecargoDeEquivalencia) OrElse
           CodigoNumerico = CInt(TipoRegimenIVA.T52_OperacionesEnRegimenSimplificado) Then
            EsRecargoEquivalencia_RegimenSimplificado = True
        End If

        Dim TipoRegimen As TipoRegimenIVA
        Try
            ' A number that converts but has no case in ObtenerRegimenIVA, such as 16, is stopped
            ' by the Nothing check that follows, not by this Catch.
            TipoRegimen = CType(CodigoNumerico, TipoRegimenIVA)
        Catch ex As Exception
            Exit Sub
        End Try
        Dim NuevoClaveTB As ticketBai_v1_2.IDClaveType = ObtenerRegimenIVA(TipoRegimen)
        If NuevoClaveTB Is Nothing Then Exit Sub

        ' Only the code property of each matching key changes. The key objects stay in the list,
        ' so the count and order of keys are unchanged.
        For Each clave1 In TB.Factura.DatosFactura.Claves.ToArray()
            If clave1.ClaveRegimenIvaOpTrascendencia = ticketBai_v1_2.IdOperacionesTrascendenciaTributariaType.Item01 Then
                clave1.ClaveRegimenIvaOpTrascendencia = NuevoClaveTB.ClaveRegimenIvaOpTrascendencia
            End If
        Next

        'Si es Recargo Equivalencia o Régimen Simplificado hay otros casos a considerar
        If EsRecargoEquivalencia_RegimenSimplificado Then
            Try
                ' When the breakdown was built per operation type, Item holds a
                ' DesgloseTipoOperacionType, and both its Entrega and PrestacionServicios
                ' parts are updated. Otherwise the single whole-invoice breakdown is updated
                ' here. If Item is Nothing, the cast gives Nothing and the next line exits.
                Dim DesgloseOperacion As DesgloseTipoOperacionType = TryCast(TB.Factura.TipoDesglose.Item, DesgloseTipoOperacionType)
                If DesgloseOperacion IsNot Nothing Then
                    If DesgloseOperacion.Entrega IsNot Nothing Then MarcaRecargoEquivalenciaORegimenSimplificado(DesgloseOperacion.Entrega.Sujeta)
                    If DesgloseOperacion.PrestacionServicios IsNot Nothing Then MarcaRecargoEquivalenciaORegimenSimplificado(DesgloseOperacion.PrestacionServicios.Sujeta)
                    Exit Sub
                End If
                ' This is the whole-invoice breakdown case. Any exception raised from here on ends
                ' in the empty Catch below, and every change made before it is kept.
                Dim DesgloseFactura As DesgloseFacturaType = CType(TB.Factura.TipoDesglose.Item, DesgloseFacturaType)
                If DesgloseFactura Is Nothing Then Exit Sub
                If DesgloseFactura.Sujeta Is Nothing Then Exit Sub
                If DesgloseFactura.Sujeta.NoExenta Is Nothing Then Exit Sub
                For Each operN As ticketBai_v1_2.DetalleNoExentaType In DesgloseFactura.Sujeta.NoExenta
                    For Each desglose As ticketBai_v1_2.DetalleIVAType In operN.DesgloseIVA
                        If desglose.OperacionEnRecargoDeEquivalenciaORegimenSimplificado = SiNoType.N Then
                            desglose.OperacionEnRecargoDeEquivalenciaORegimenSimplificado = SiNoType.S
                        End If
                    Next
                Next
            Catch ex As Exception
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Sets every non-exempt IVA detail in the given subject part to S. Missing parts and entries
    ''' without a DesgloseIVA list are skipped, so passing Nothing does nothing.
    ''' </summary>
    Private Sub MarcaRecargoEquivalenciaORegimenSimplificado(Sujeta As ticketBai_v1_2.SujetaType)
        If Sujeta Is Nothing OrElse Sujeta.NoExenta Is Nothing Then Exit Sub
        For Each operN As ticketBai_v1_2.DetalleNoExentaType In Sujeta.NoExenta
            If operN Is Nothing OrElse operN.DesgloseIVA Is Nothing Then Continue For
            For Each desglose As ticketBai_v1_2.DetalleIVAType In operN.DesgloseIVA
                If desglose.OperacionEnRecargoDeEquivalenciaORegimenSimplificado = SiNoType.N Then
                    desglose.OperacionEnRecargoDeEquivalenciaORegimenSimplificado = SiNoType.S
                End If
            Next
        Next
    End Sub

    ''' <summary>
    ''' Returns True at the first IVA detail marked S. It returns False for Nothing, for a part
    ''' without non-exempt entries, or when every detail is N.
    ''' </summary>
    Private Function HayMovimientosEnRecargoEquivalenciaORegimenSimplificado(DesgloseFacturaSujeta As ticketBai_v1_2.SujetaType) As Boolean
        If DesgloseFacturaSujeta Is Nothing Then Return False
        If DesgloseFacturaSujeta.NoExenta Is Nothing Then Return False
        For Each operN As ticketBai_v1_2.DetalleNoExentaType In DesgloseFacturaSujeta.NoExenta
            If operN Is Nothing Then Continue For
            If operN.DesgloseIVA Is Nothing Then Continue For
            For Each desglose As ticketBai_v1_2.DetalleIVAType In operN.DesgloseIVA
                If desglose.OperacionEnRecargoDeEquivalenciaORegimenSimplificado = SiNoType.S Then
                    Return True
                End If
            Next
        Next
        Return False
    End Function

    ''' <summary>
    ''' The checks run in order, and the first that applies decides the result. A recipient without
    ''' an identifier gives False. An incomplete invoice in Bizkaia gives False. Any identifier type
    ''' other than NIF gives True. A NIF starting with N gives True. Any other NIF gives False. For
    ''' example, a NIF "N1234567X" needs the goods and services split, while "12345678Z" does not.
    ''' </summary>
    Private Function RequiereDesgloseProductos_Servicios(FacturaDTO As FacturaDTO, Plataforma As PlataformaFiscal) As Boolean
        If FacturaDTO.Destinatario_Identificador.TipoID = EnumTipoID.T00_NoAsignado Then Return False
        If Plataforma.Zona = ZonaAplicacion.Bizkaia Then
            'En Bizkaia, para facturas que no son completas no se necesita desglose de Productos y Servicios
            If FacturaDTO.EsFacturaCompleta = False Then Return False
        End If

        If FacturaDTO.Destinatario_Identificador.TipoID <> EnumTipoID.T01_NIF Then Return True

        ' ToUpper makes a lowercase "n" count the same as "N".
        If FacturaDTO.Destinatario_Identificador.ValorID.ToUpper.StartsWith("N") Then
            'El ValordID tendría la pinta de un NIF extranjero, y no hay forma de diferenciarlo de un NIF español. En estos casos no se permiten repetir los datos
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Each supported regime maps to the key with the same number. Every other value returns
    ''' Nothing, which callers skip or treat as a stop. A new object is created on each call, so no
    ''' key instance is shared between lists. This matters because
    ''' ConvertirRegimenGeneralForzadoEnOtro edits keys in place.
    ''' </summary>
    Private Function ObtenerRegimenIVA(Tipo As EnumeracionesFiscales.TipoRegimenIVA) As ticketBai_v1_2.IDClaveType
        Select Case Tipo
            Case TipoRegimenIVA.T01_RegimenGeneral
                Return New ticketBai_v1_2.IDClaveType() With {.ClaveRegimenIvaOpTrascendencia = ticketBai_v1_2.IdOperacionesTrascendenciaTributariaType.Item01}
            Case TipoRegimenIVA.T02_Exportacion
                Return New ticketBai_v1_2.IDClaveType() With {.ClaveRegimenIvaOpTrascendencia = ticketBai_v1_2.IdOperacionesTrascendenciaTributariaType.Item02}
            Case TipoRegimenIVA.T03_BienesUsadosArteColeccion
                Return New ticketBai_v1_2.IDClaveType() With {.ClaveRegimenIvaOpTrascendencia = ticketBai_v1_2.IdOperacionesTrascendenciaTributariaType.Item03}
            Case TipoRegimenIVA.T04_OroInversion
                Return New ticketBai_v1_2.IDClaveType() With {.ClaveRegimenIvaOpTrascendencia = ticketBai_v1_2.IdOperacionesTrascendenciaTributariaType.Item04}
            Case TipoRegimenIVA.T05_AgenciasViaje
                Return New ticketBai_v1_2.IDClaveType() With {.ClaveRegimenIvaOpTrascendencia = ticketBai_v1_2.IdOperacionesTrascendenciaTributariaType.Item05}
            Case TipoRegimenIVA.T06_EntidadesEnIVA_Avanzado
                Return New ticketBai_v1_2.IDClaveType() With {.ClaveRegimenIvaOpTrascendencia = ticketBai_v1_2.IdOperacionesTrascendenciaTributariaType.Item06}
            Case TipoRegimenIVA.T07_CriterioCaja
                Return New ticketBai_v1_2.IDClaveType() With {.ClaveRegimenIvaOpTrascendencia = ticketBai_v1_2.IdOperacionesTrascendenciaTributariaType.Item07}
            Case TipoRegimenIVA.T08_IPSI_IGIC
                Return New ticketBai_v1_2.IDClaveType() With {.ClaveRegimenIvaOpTrascendencia = ticketBai_v1_2.IdOperacionesTrascendenciaTributariaType.Item08}
            Case TipoRegimenIVA.T09_AgenciasViaje2
                Return New ticketBai_v1_2.IDClaveType() With {.ClaveRegimenIvaOpTrascendencia = ticketBai_v1_2.IdOperacionesTrascendenciaTributariaType.Item09}
            Case TipoRegimenIVA.T10_Honorarios
                Return New ticketBai_v1_2.IDClaveType() With {.ClaveRegimenIvaOpTrascendencia = ticketBai_v1_2.IdOperacionesTrascendenciaTributariaType.Item10}
            Case TipoRegimenIVA.T11_ArrendamientoLocalNegocioConRetencion
                Return New ticketBai_v1_2.IDClaveType() With {.ClaveRegimenIvaOpTrascendencia = ticketBai_v1_2.IdOperacionesTrascendenciaTributariaType.Item11}
            Case TipoRegimenIVA.T12_ArrendamientoLocalNegocioSinRetencion
                Return New ticketBai_v1_2.IDClaveType() With {.ClaveRegimenIvaOpTrascendencia = ticketBai_v1_2.IdOperacionesTrascendenciaTributariaType.Item12}
            Case TipoRegimenIVA.T13_ArrendamientoLocalNegocioConSinRetencion
                Return New ticketBai_v1_2.IDClaveType() With {.ClaveRegimenIvaOpTrascendencia = ticketBai_v1_2.IdOperacionesTrascendenciaTributariaType.Item13}
            Case TipoRegimenIVA.T14_PendienteDevengo1
                Return New ticketBai_v1_2.IDClaveType() With {.ClaveRegimenIvaOpTrascendencia = ticketBai_v1_2.IdOperacionesTrascendenciaTributariaType.Item14}
            Case TipoRegimenIVA.T15_PendienteDevengo2
                Return New ticketBai_v1_2.IDClaveType() With {.ClaveRegimenIvaOpTrascendencia = ticketBai_v1_2.IdOperacionesTrascendenciaTributariaType.Item15}
            Case TipoRegimenIVA.T19_RegimenEspecialAgriculturaGanaderiaPesca
                Return New ticketBai_v1_2.IDClaveType() With {.ClaveRegimenIvaOpTrascendencia = ticketBai_v1_2.IdOperacionesTrascendenciaTributariaType.Item19}
            Case TipoRegimenIVA.T51_OperacionesEnRecargoDeEquivalencia
                Return New ticketBai_v1_2.IDClaveType() With {.ClaveRegimenIvaOpTrascendencia = ticketBai_v1_2.IdOperacionesTrascendenciaTributariaType.Item51}
            Case TipoRegimenIVA.T52_OperacionesEnRegimenSimplificado
                Return New ticketBai_v1_2.IDClaveType() With {.ClaveRegimenIvaOpTrascendencia = ticketBai_v1_2.IdOperacionesTrascendenciaTributariaType.Item52}
            Case TipoRegimenIVA.T53_NoEsEmpresarioProfesional
                Return New ticketBai_v1_2.IDClaveType() With {.ClaveRegimenIvaOpTrascendencia = ticketBai_v1_2.IdOperacionesTrascendenciaTributariaType.Item53}
        End Select


        Return Nothing
    End Function

    ''' <summary>
    ''' Every container that GeneraObjetoFiscal writes into is created here. The recipient list and
    ''' the chaining element exist from the start and are set to Nothing later when they are not
    ''' used.
    ''' </summary>
    Private Function ObtenerObjetoTicketBAI_Blanco() As ticketBai_v1_2.TicketBai
        Dim TB As New ticketBai_v1_2.TicketBai
        TB.Cabecera = New Cabecera
        TB.Sujetos = New Sujetos
        TB.Sujetos.Emisor = New Emisor
        TB.Sujetos.Destinatarios = New List(Of ticketBai_v1_2.IDDestinatario)

        TB.Factura = New ticketBai_v1_2.Factura
        TB.Factura.CabeceraFactura = New CabeceraFacturaType
        TB.Factura.DatosFactura = New DatosFacturaType
        TB.Factura.DatosFactura.DetallesFactura = New List(Of ticketBai_v1_2.IDDetalleFacturaType)
        TB.Factura.DatosFactura.Claves = New List(Of ticketBai_v1_2.IDClaveType)
        TB.Factura.TipoDesglose = New TipoDesgloseType

        TB.HuellaTBAI = New HuellaTBAI
        TB.HuellaTBAI.EncadenamientoFacturaAnterior = New EncadenamientoFacturaAnteriorType
        TB.HuellaTBAI.Software = New SoftwareFacturacionType
        TB.HuellaTBAI.Software.EntidadDesarrolladora = New EntidadDesarrolladoraType

        Return TB
    End Function

    ''' <summary>
    ''' Returns an empty string on success or an error text. Because the parameter is ByRef Object,
    ''' Visual Basic copies a property argument such as Item back into the property after the call.
    ''' On an error return before assignment, the value written back is the one passed in.
    ''' </summary>
    Protected Function AsignaIdentificadorFiscal(ByRef ID_TicketBai As Object, ID_BDP As ParticipanteFiscal) As String
        If ID_BDP.ValorID_Error = "" Then
            ' A NIF is written as a plain string. Every other accepted type is wrapped in an
            ' IDOtro with a type code and a country.
            If ID_BDP.TipoID = EnumTipoID.T01_NIF Then
                ID_TicketBai = ID_BDP.ValorID
            Else
                Dim OtroID As New ticketBai_v1_2.IDOtro
                OtroID.ID = ID_BDP.ValorID

                'Pasar IDType en formato códigos de la VAT
                Select Case ID_BDP.TipoID
                    Case EnumTipoID.T02_NIF_IVA
                        OtroID.IDType = IDTypeType.Item02
                    Case EnumTipoID.T03_Pasaporte
                        OtroID.IDType = IDTypeType.Item03
                    Case EnumTipoID.T04_IDEnPaisResidencia
                        OtroID.IDType = IDTypeType.Item04
                    Case EnumTipoID.T05_CertificadoResidencia
                        OtroID.IDType = IDTypeType.Item05
                    Case EnumTipoID.T06_OtroDocumentoProbatorio
                        OtroID.IDType = IDTypeType.Item06
                    Case EnumTipoID.T07_NoCensado
                        Return "Destinatario no censado"
                    Case Else
                        Return "Identificador Destinatario: tipo no controlado"
                End Select

                Try
                    If String.IsNullOrEmpty(ID_BDP.IsoPaisIso2Letras) = False Then
                        ' Enum.Parse ignores case here, so "fr" counts the same as "FR". A code
                        ' missing from the list falls into the Catch and becomes FR, as when no
                        ' country is given.
                        OtroID.CodigoPais = CType([Enum].Parse(GetType(CountryType2), ID_BDP.IsoPaisIso2Letras, True), CountryType2)
                    Else
                        OtroID.CodigoPais = CountryType2.FR
                    End If
                Catch ex As Exception
                    OtroID.CodigoPais = CountryType2.FR
                End Try

                ' ES is accepted only with a passport. For example, a VAT number with country ES
                ' is rejected, while the same number with FR passes. A NIF never reaches this
                ' point.
                If OtroID.CodigoPais = CountryType2.ES AndAlso ID_BDP.TipoID <> EnumTipoID.T03_Pasaporte Then
                    Return "Código de país incorrecto: solo puede ser ES en un NIF o en un pasaporte"
                End If

                ID_TicketBai = OtroID
            End If
        Else
            ' The identifier's own validation error is returned with a prefix, and nothing is
            ' written.
            Return $"Identificador Destinatario: {ID_BDP.ValorID_Error}"
        End If

        Return ""
    End Function

    ''' <summary>
    ''' Adds one non-exempt entry per operation type, such as S1 or S2. When the invoice's regime is
    ''' equivalence surcharge or simplified, each type may produce two entries: one for the own
    ''' regime marked S and one for the forced general regime marked N. HayDatosAdd is only ever set
    ''' to True here, never reset, so the caller's flag also covers the exempt helper that shares
    ''' it.
    ''' </summary>
    Private Sub AddDesgloseFacturaNormalNoExento(ByRef HayDatosAdd As Boolean, DesgloseFacturaSujeta As ticketBai_v1_2.SujetaType, Fact As FacturaDTO, Plataforma As PlataformaFiscal, FiltroPS As FiltroProductoServicio)
        If Fact.DesglosesNoExentas.Count = 0 Then Exit Sub

        For Each desglose As KeyValuePair(Of TipoOperacionIVA, InfoDesgloseIVA_NoExenta) In Fact.DesglosesNoExentas
            Dim DetalleNoExenta As DetalleNoExentaType = Nothing
            Dim DetalleNoExenta2 As DetalleNoExentaType = Nothing

            ' Both flags come from the invoice rather than from the operation type, so they are
            ' the same on every pass of the loop.
            Dim OperRecargoEq_RegimenSimplificado As Boolean = Fact.RegimenIVA_EnRecargoEquivalenciaORegimenSimplificado
            Dim OperRecargoEq As Boolean = Fact.RegimenIVA_EnRecargoEquivalencia
            If OperRecargoEq_RegimenSimplificado = True Then
                DetalleNoExenta = GetDetalleNoExenta(desglose.Key, desglose.Value, Plataforma, FiltroPS, FiltroRegimenIVA.RegimenPropio, OperRecargoEq_RegimenSimplificado, OperRecargoEq)
                'Excepción para desglosar Régimen General en otro más
                DetalleNoExenta2 = GetDetalleNoExenta(desglose.Key, desglose.Value, Plataforma, FiltroPS, FiltroRegimenIVA.RegimenGeneralForzado, False, False)
            Else
                DetalleNoExenta = GetDetalleNoExenta(desglose.Key, desglose.Value, Plataforma, FiltroPS, FiltroRegimenIVA.TodosRegimenes, OperRecargoEq_RegimenSimplificado, OperRecargoEq)
            End If

            If DetalleNoExenta IsNot Nothing Then
                If DesgloseFacturaSujeta.NoExenta Is Nothing Then DesgloseFacturaSujeta.NoExenta = New List(Of DetalleNoExentaType)
                DesgloseFacturaSujeta.NoExenta.Add(DetalleNoExenta)
                HayDatosAdd = True
            End If
            If DetalleNoExenta2 IsNot Nothing Then
                If DesgloseFacturaSujeta.NoExenta Is Nothing Then DesgloseFacturaSujeta.NoExenta = New List(Of DetalleNoExentaType)
                DesgloseFacturaSujeta.NoExenta.Add(DetalleNoExenta2)
                HayDatosAdd = True
            End If
        Next
    End Sub
    ''' <summary>
    ''' The operation type becomes S1 or S2, and any other key leaves TipoNoExenta at its default.
    ''' For each rate, SeleccionaVector picks the amounts for the goods or services filter and the
    ''' regime filter, and a rate with no vector is skipped. The result is Nothing when no rate
    ''' matched, so the caller adds nothing.
    ''' </summary>
    Private Function GetDetalleNoExenta(TipoNoExencion As TipoOperacionIVA, InfoNoExenta As InfoDesgloseIVA_NoExenta, Plataforma As PlataformaFiscal, FiltroPS As FiltroProductoServicio, FiltroRIVA As FiltroRegimenIVA, OperRecargoEq_RegimenSimplificado As Boolean, OperRecargoEq As Boolean) As DetalleNoExentaType
        Dim NoExenta As New DetalleNoExentaType
        Select Case TipoNoExencion
            Case TipoOperacionIVA.T00_NoExentaSinInversionSujetoPasivo
                NoExenta.TipoNoExenta = TipoOperacionSujetaNoExentaType.S1
            Case TipoOperacionIVA.T50_NoExentaConInversionSujetoPasivo
                NoExenta.TipoNoExenta = TipoOperacionSujetaNoExentaType.S2
        End Select

        NoExenta.DesgloseIVA = New List(Of DetalleIVAType)
        For Each desglose As InfoDesgloseIVA_NoExentaItem In InfoNoExenta.DesgloseIVA.Values
            Dim Vector As InfoDesgloseIVA_Vector = desglose.SeleccionaVector(FiltroPS, FiltroRIVA)
            If Vector Is Nothing Then Continue For

            Dim DetalleIVA As New DetalleIVAType With {
                .TipoImpositivo = Plataforma.ImporteToString(desglose.PorcentajeIVA),
                .BaseImponible = Plataforma.ImporteToString(Vector.BaseImponible),
                .CuotaImpuesto = Plataforma.ImporteToString(Vector.CuotaIVA)
            }
            ' Surcharge fields are written only when the filtered surcharge quota is non-zero and
            ' the invoice itself is not in equivalence surcharge. For example, a 21 rate carrying
            ' a 5.2 surcharge with a non-zero quota gets both surcharge fields, unless
            ' OperRecargoEq is True.
            If desglose.FiltraCuotaRE(FiltroPS, FiltroRIVA) <> 0 AndAlso
                OperRecargoEq = False Then
                DetalleIVA.TipoRecargoEquivalencia = Plataforma.ImporteToString(desglose.PorcentajeRE)
                DetalleIVA.CuotaRecargoEquivalencia = Plataforma.ImporteToString(Vector.CuotaRE)
            End If
            ' Every detail in one call gets the same S or N value, taken from the flag passed in.
            If OperRecargoEq_RegimenSimplificado = True Then
                DetalleIVA.OperacionEnRecargoDeEquivalenciaORegimenSimplificado = SiNoType.S
            Else
                DetalleIVA.OperacionEnRecargoDeEquivalenciaORegimenSimplificado = SiNoType.N
            End If

            NoExenta.DesgloseIVA.Add(DetalleIVA)
        Next

        If NoExenta.DesgloseIVA.Count > 0 Then
            Return NoExenta
        Else
            Return Nothing
        End If
    End Function
    ''' <summary>
    ''' The Exenta list is created as soon as the invoice has any exempt breakdown, even when none
    ''' matches this filter. Exenta can therefore be an empty list while HayDatosAdd stays False.
    ''' Entries follow the order of DameCodigosExenciones, with one per cause that has data.
    ''' </summary>
    Private Sub AddDesgloseFacturaExento(ByRef HayDatosAdd As Boolean, DesgloseFacturaSujeta As ticketBai_v1_2.SujetaType, Fact As FacturaDTO, Plataforma As PlataformaFiscal, Filtro As FiltroProductoServicio)
        If Fact.DesglosesExentas.Count = 0 Then Exit Sub

        If DesgloseFacturaSujeta.Exenta Is Nothing Then DesgloseFacturaSujeta.Exenta = New List(Of DetalleExentaType)
        For Each exepcion In DameCodigosExenciones()
            If Fact.HayDatosDeExencion(exepcion.Item1, Filtro) = False Then Continue For
            HayDatosAdd = True
            Dim BaseImponibleExenta As Decimal = Fact.FiltraBaseImponibleExenta(exepcion.Item1, Filtro)
            DesgloseFacturaSujeta.Exenta.Add(New DetalleExentaType With {.CausaExencion = exepcion.Item2, .BaseImponible = Plataforma.ImporteToString(BaseImponibleExenta)})
        Next
    End Sub

    ''' <summary>
    ''' Checks the four not-subject causes in the fixed order OT, RL, VT, IE. For each cause with
    ''' data under the filter, one entry with the filtered base is appended to the caller's list.
    ''' </summary>
    Private Sub AddDesgloseFacturaNoSujeta(ByRef HayDatosAdd As Boolean, DesgloseFacturaNoSujeta As List(Of DetalleNoSujeta), Fact As FacturaDTO, Plataforma As PlataformaFiscal, Filtro As FiltroProductoServicio)
        If Fact.DesglosesNoSujetas.Count = 0 Then Exit Sub

        If Fact.HayDatosDeNoSujeta(TipoOperacionIVA.T1001_NoSujetaOT, Filtro) Then
            Dim BaseImponible As Decimal = Fact.FiltraBaseImponibleNoSujeta(TipoOperacionIVA.T1001_NoSujetaOT, Filtro)
            DesgloseFacturaNoSujeta.Add(New DetalleNoSujeta With {.Causa = CausaNoSujetaType.OT, .Importe = Plataforma.ImporteToString(BaseImponible)})
            HayDatosAdd = True
        End If
        If Fact.HayDatosDeNoSujeta(TipoOperacionIVA.T1002_NoSujetaRL, Filtro) Then
            Dim BaseImponible As Decimal = Fact.FiltraBaseImponibleNoSujeta(TipoOperacionIVA.T1002_NoSujetaRL, Filtro)
            DesgloseFacturaNoSujeta.Add(New DetalleNoSujeta With {.Causa = CausaNoSujetaType.RL, .Importe = Plataforma.ImporteToString(BaseImponible)})
            HayDatosAdd = True
        End If
        If Fact.HayDatosDeNoSujeta(TipoOperacionIVA.T1003_NoSujetaVT, Filtro) Then
            Dim BaseImponible As Decimal = Fact.FiltraBaseImponibleNoSujeta(TipoOperacionIVA.T1003_NoSujetaVT, Filtro)
            DesgloseFacturaNoSujeta.Add(New DetalleNoSujeta With {.Causa = CausaNoSujetaType.VT, .Importe = Plataforma.ImporteToString(BaseImponible)})
            HayDatosAdd = True
        End If
        If Fact.HayDatosDeNoSujeta(TipoOperacionIVA.T1004_NoSujetaIE, Filtro) Then
            Dim BaseImponible As Decimal = Fact.FiltraBaseImponibleNoSujeta(TipoOperacionIVA.T1004_NoSujetaIE, Filtro)
            DesgloseFacturaNoSujeta.Add(New DetalleNoSujeta With {.Causa = CausaNoSujetaType.IE, .Importe = Plataforma.ImporteToString(BaseImponible)})
            HayDatosAdd = True
        End If
    End Sub

    ''' <summary>
    ''' Pairs each internal exemption type with its exemption cause code, E1 to E6 and then E30.
    ''' This order becomes the order of the Exenta entries.
    ''' </summary>
    Private Iterator Function DameCodigosExenciones() As IEnumerable(Of (TipoOperacionIVA, CausaExencionType))
        Yield (TipoOperacionIVA.T01_ExentaPorArt20, CausaExencionType.E1)
        Yield (TipoOperacionIVA.T02_ExentaPorArt21, CausaExencionType.E2)
        Yield (TipoOperacionIVA.T03_ExentaPorArt22, CausaExencionType.E3)
        Yield (TipoOperacionIVA.T04_ExentaPorArt23, CausaExencionType.E4)
        Yield (TipoOperacionIVA.T05_ExentaPorArt24, CausaExencionType.E5)
        Yield (TipoOperacionIVA.T06_ExentaPorArt25, CausaExencionType.E6)
        Yield (TipoOperacionIVA.T30_ExentaPorOtros, CausaExencionType.E30)
    End Function

End Class
