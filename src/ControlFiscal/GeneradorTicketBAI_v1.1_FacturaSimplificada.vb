' Builds a TicketBAI 1.1 invoice object from a FacturaDTO, the chaining data of the previous
' invoice and global software and hardware information. GeneraObjetoFiscal starts from a skeleton
' in which most nested objects and lists are already created, then fills in order the header, the
' parties, the invoice header and lines, the VAT breakdown, the chaining fingerprint and the
' software data. It returns a tuple of the object and a message, and an empty message means
' success. On any error it returns at once with the partly filled object, or with Nothing when the
' DTO already carries an error, so callers must check the message first. The breakdown helpers
' write into a shared SujetaType whose NoExenta and Exenta lists they create only when needed.
Imports ControlFiscal.XMLDigitalSignatureHelper
Imports System.Management
Imports FirmaXadesNet.Signature.Parameters

''' <summary>
''' GeneraObjetoFiscal is the only Public member; every other routine here is a helper it calls,
''' directly or through another helper.
''' </summary>
Public Class GeneradorTicketBAI_v1_1
    Implements IGeneradorObjetoFiscalNativo(Of ticketBai_v1_1.TicketBai)
    ''' <summary>
    ''' The tuple's second item is the error text, which is empty only when every step succeeded.
    ''' The first item may be Nothing or partly filled, so it is meaningful only alongside an empty
    ''' message.
    ''' </summary>
    Public Function GeneraObjetoFiscal(FacturaDTO As FacturaDTO, Encadenado As InfoEncadenado, InfoGlobal As InfoGlobalControlFiscal) As (ticketBai_v1_1.TicketBai, String) Implements IGeneradorObjetoFiscalNativo(Of ticketBai_v1_1.TicketBai).GeneraObjetoFiscal

        ' An error already recorded on the DTO stops generation before any object is built, so the
        ' caller gets Nothing together with that same text.
        If FacturaDTO.ErrorFactura <> "" Then Return (Nothing, FacturaDTO.ErrorFactura)

        ' Starting from the pre-built skeleton lets the assignments below write into nested
        ' objects without creating each parent first.
        Dim TicketBAI As ticketBai_v1_1.TicketBai = ObtenerObjetoTicketBAI_Blanco()

        'Variables
        Dim Plataforma As PlataformaFiscal = InfoGlobal.PlataformaFiscal
        ' Mensaje is reused for both identifier checks, the recipient's and the software
        ' developer's.
        Dim Mensaje As String

        'Rellenamos el documento
        '----------------------------------------------------
        'Cabecera
        '----------------------------------------------------
        TicketBAI.Cabecera.IDVersionTBAI = "V 1.1"
        '----------------------------------------------------
        'Sujetos
        '----------------------------------------------------
        TicketBAI.Sujetos.Emisor.NIF = FacturaDTO.Emisor_IDFiscal.ValorID
        TicketBAI.Sujetos.Emisor.ApellidosNombreRazonSocial = FacturaDTO.Emisor_Descripcion
        ' A recipient is added when one is required or when the DTO has recipient data; otherwise
        ' the Destinatarios list stays empty.
        If FacturaDTO.Destinatario_Requerido OrElse FacturaDTO.HayDatosDestinatario Then
            Dim Destinatario As New ticketBai_v1_1.IDDestinatario

            ' Item is passed ByRef, so Visual Basic copies the value the helper assigns back into
            ' the property after the call. That value is either a plain NIF string or an IDOtro.
            Mensaje = AsignaIdentificadorFiscal(Destinatario.Item, FacturaDTO.Destinatario_Identificador)
            ' On an identifier error the recipient is never added, and the partly filled object is
            ' returned with the message.
            If Mensaje <> "" Then Return (TicketBAI, Mensaje)

            Destinatario.ApellidosNombreRazonSocial = FacturaDTO.Destinatario_Descripcion
            Destinatario.CodigoPostal = FacturaDTO.Destinatario_CodigoPostal

            TicketBAI.Sujetos.Destinatarios.Add(Destinatario)
        End If

        '----------------------------------------------------
        'Factura
        '----------------------------------------------------
        'CabeceraFactura
        TicketBAI.Factura.CabeceraFactura.SerieFactura = FacturaDTO.CabeceraFactura_Serie
        TicketBAI.Factura.CabeceraFactura.NumFactura = FacturaDTO.CabeceraFactura_Numero
        TicketBAI.Factura.CabeceraFactura.FechaExpedicionFactura = FacturaDTO.CadenaNormalizadaFecha

        TicketBAI.Factura.CabeceraFactura.HoraExpedicionFactura = FacturaDTO.CadenaNormalizadaHora

        ' The simplified flag is set only for simplified invoices and is otherwise left
        ' unassigned.
        If FacturaDTO.EsFacturaSimplificada() Then TicketBAI.Factura.CabeceraFactura.FacturaSimplificada = ticketBai_v1_1.SiNoType.S

        ' A rectifying invoice uses code R5 when it is also simplified and R1 otherwise. In both
        ' cases it references exactly one rectified invoice.
        If FacturaDTO.EsFacturaRectificativa Then
            Dim Rectificativa As New ticketBai_v1_1.FacturaRectificativaType
            Rectificativa.ImporteRectificacionSustitutiva = New ticketBai_v1_1.ImporteRectificacionSustitutivaType

            If FacturaDTO.EsFacturaSimplificada() Then
                Rectificativa.Codigo = ticketBai_v1_1.ClaveTipoFacturaType.R5
            Else
                Rectificativa.Codigo = ticketBai_v1_1.ClaveTipoFacturaType.R1
            End If

            ' Tipo is always S here, and it goes together with the ImporteRectificacionSustitutiva
            ' amounts filled just below. The base, VAT and RE amounts of the rectified invoice are
            ' all formatted by the platform.
            Rectificativa.Tipo = ticketBai_v1_1.ClaveTipoRectificativaType.S
            Rectificativa.ImporteRectificacionSustitutiva.BaseRectificada = Plataforma.ImporteToString(FacturaDTO.FacturaRectificada_Base)
            Rectificativa.ImporteRectificacionSustitutiva.CuotaRectificada = Plataforma.ImporteToString(FacturaDTO.FacturaRectificada_CuotaIVA)
            Rectificativa.ImporteRectificacionSustitutiva.CuotaRecargoRectificada = Plataforma.ImporteToString(FacturaDTO.FacturaRectificada_CuotaRE)

            TicketBAI.Factura.CabeceraFactura.FacturaRectificativa = Rectificativa

            Dim FacturasRectificadasSustituidas As New ticketBai_v1_1.IDFacturaRectificadaSustituidaType
            FacturasRectificadasSustituidas.SerieFactura = FacturaDTO.FacturaRectificada_Serie
            FacturasRectificadasSustituidas.NumFactura = FacturaDTO.FacturaRectificada_Numero
            FacturasRectificadasSustituidas.FechaExpedicionFactura = Plataforma.FechaToString(FacturaDTO.FacturaRectificada_Fecha)

            ' The skeleton does not create this list, so it is created here only for rectifying
            ' invoices.
            TicketBAI.Factura.CabeceraFactura.FacturasRectificadasSustituidas = New List(Of ticketBai_v1_1.IDFacturaRectificadaSustituidaType)
            TicketBAI.Factura.CabeceraFactura.FacturasRectificadasSustituidas.Add(FacturasRectificadasSustituidas)
        End If

        'Datos de la factura
        TicketBAI.Factura.DatosFactura.DescripcionFactura = FacturaDTO.CabeceraFactura_Descripcion
        TicketBAI.Factura.DatosFactura.ImporteTotalFactura = FacturaDTO.CadenaNormalizadaImporteTotal

        'Régimen de IVA
        Dim Regimen = ObtenerRegimenIVA(FacturaDTO.RegimenIVA_Get(1))
        If Regimen Is Nothing Then Return (TicketBAI, "Régimen de IVA no reconocido")
        TicketBAI.Factura.DatosFactura.Claves.Add(Regimen)

        'Líneas
        For Each LineaDTO As FacturaDTO_Linea In FacturaDTO.Lineas
            '6.1.3.4. Detalle de la factura
            Dim Detalle As New ticketBai_v1_1.IDDetalleFacturaType
            Detalle.DescripcionDetalle = LineaDTO.Descripcion
            Detalle.Cantidad = Plataforma.CantidadToString(LineaDTO.Cantidad)
            Detalle.ImporteUnitario = Plataforma.ImporteUnitarioToString(LineaDTO.ImporteUnitarioSinIVA)
            Detalle.Descuento = Plataforma.DescuentoToString(LineaDTO.ImporteDescuentoSinIVA)
            Detalle.ImporteTotal = Plataforma.ImporteTotalToString(LineaDTO.ImporteTotalConIvaRe)

            TicketBAI.Factura.DatosFactura.DetallesFactura.Add(Detalle)
        Next

        'Tipo de desglose
        If (Not FacturaDTO.Destinatario_Requerido) OrElse FacturaDTO.Destinatario_Identificador.TipoID = ParticipanteFiscal.EnumTipoID.T01_NIF Then

            Dim TicketBAI_DesgloseFactura As New ticketBai_v1_1.DesgloseFacturaType
            'Sujeta y no exenta
            TicketBAI_DesgloseFactura.Sujeta = New ticketBai_v1_1.SujetaType

            ' Both helpers fill the same Sujeta: first the non-exempt details, then the exempt
            ' causes. The Total filter takes products and services together.
            AddDesgloseFacturaNormalNoExento(TicketBAI_DesgloseFactura.Sujeta, FacturaDTO, Plataforma, EnumeracionesFiscales.FiltroProductoServicio.Total)

            'Desglose de operaciones exentas
            AddDesgloseFacturaExento(TicketBAI_DesgloseFactura.Sujeta, FacturaDTO, Plataforma, EnumeracionesFiscales.FiltroProductoServicio.Total)

            'Incorporamos al TicketBAI
            TicketBAI.Factura.TipoDesglose.Item = TicketBAI_DesgloseFactura
        Else

            ' In the split breakdown, products feed Entrega and services feed PrestacionServicios.
            ' Each side gets its own Sujeta, so every line lands in exactly one of them through
            ' the filter.
            Dim TicketBAI_DesgloseOperaciones As New ticketBai_v1_1.DesgloseTipoOperacionType

            'Entrega - para los Productos
            TicketBAI_DesgloseOperaciones.Entrega = New ticketBai_v1_1.Entrega
            TicketBAI_DesgloseOperaciones.Entrega.Sujeta = New ticketBai_v1_1.SujetaType
            ' A Sujeta stays in place even when the filter matches no lines; its NoExenta and
            ' Exenta lists are then never created.
            AddDesgloseFacturaNormalNoExento(TicketBAI_DesgloseOperaciones.Entrega.Sujeta, FacturaDTO, Plataforma, EnumeracionesFiscales.FiltroProductoServicio.Producto)
            AddDesgloseFacturaExento(TicketBAI_DesgloseOperaciones.Entrega.Sujeta, FacturaDTO, Plataforma, EnumeracionesFiscales.FiltroProductoServicio.Producto)

            'Prestación de servicios - para los Servicios
            TicketBAI_DesgloseOperaciones.PrestacionServicios = New ticketBai_v1_1.PrestacionServicios
            TicketBAI_DesgloseOperaciones.PrestacionServicios.Sujeta = New ticketBai_v1_1.SujetaType
            AddDesgloseFacturaNormalNoExento(TicketBAI_DesgloseOperaciones.PrestacionServicios.Sujeta, FacturaDTO, Plataforma, EnumeracionesFiscales.FiltroProductoServicio.Servicio)
            AddDesgloseFacturaExento(TicketBAI_DesgloseOperaciones.PrestacionServicios.Sujeta, FacturaDTO, Plataforma, EnumeracionesFiscales.FiltroProductoServicio.Servicio)

            'Incorporamos al TicketBAI
            TicketBAI.Factura.TipoDesglose.Item = TicketBAI_DesgloseOperaciones
        End If

        '----------------------------------------------------
        'Huella
        '----------------------------------------------------
        'Encadenamiento
        TicketBAI.HuellaTBAI.EncadenamientoFacturaAnterior.SerieFacturaAnterior = Encadenado.AnteriorSerie
        TicketBAI.HuellaTBAI.EncadenamientoFacturaAnterior.NumFacturaAnterior = Encadenado.AnteriorNumero
        TicketBAI.HuellaTBAI.EncadenamientoFacturaAnterior.FechaExpedicionFacturaAnterior = Encadenado.AnteriorFecha
        TicketBAI.HuellaTBAI.EncadenamientoFacturaAnterior.SignatureValueFirmaFacturaAnterior = Encadenado.AnteriorFirma

        '----------------------------------------------------
        'Software de facturación utilizado
        '----------------------------------------------------
        Mensaje = AsignaIdentificadorFiscal(TicketBAI.HuellaTBAI.Software.EntidadDesarrolladora.Item, InfoGlobal.InfoSoftware.Fabricante_IDFiscal)
        If Mensaje <> "" Then Return (TicketBAI, Mensaje)

        TicketBAI.HuellaTBAI.Software.Nombre = InfoGlobal.InfoSoftware.Software_Nombre
        TicketBAI.HuellaTBAI.Software.Version = InfoGlobal.InfoSoftware.Software_Version
        TicketBAI.HuellaTBAI.Software.LicenciaTBAI = InfoGlobal.InfoSoftware.Licencia

        ' The device serial is written only when it is present; otherwise NumSerieDispositivo
        ' stays unassigned.
        If Not String.IsNullOrEmpty(InfoGlobal.InfoHardware.NumeroSerieDispositivo) Then TicketBAI.HuellaTBAI.NumSerieDispositivo = InfoGlobal.InfoHardware.NumeroSerieDispositivo

        '----------------------
        'Ya estaba composición
        '----------------------
        Return (TicketBAI, "")

    End Function

    ''' <summary>
    ''' Maps each VAT regime to the key item with the same two-digit number; for example,
    ''' T07_CriterioCaja becomes Item07 and T51 becomes Item51. Any regime not listed falls through
    ''' to Nothing.
    ''' </summary>
    Private Function ObtenerRegimenIVA(ByVal Tipo As EnumeracionesFiscales.TipoRegimenIVA) As ticketBai_v1_1.IDClaveType

        Select Case Tipo
            Case EnumeracionesFiscales.TipoRegimenIVA.T01_RegimenGeneral
                Return New ticketBai_v1_1.IDClaveType With {.ClaveRegimenIvaOpTrascendencia = ticketBai_v1_1.IdOperacionesTrascendenciaTributariaType.Item01}
            Case EnumeracionesFiscales.TipoRegimenIVA.T02_Exportacion
                Return New ticketBai_v1_1.IDClaveType With {.ClaveRegimenIvaOpTrascendencia = ticketBai_v1_1.IdOperacionesTrascendenciaTributariaType.Item02}
            Case EnumeracionesFiscales.TipoRegimenIVA.T03_BienesUsadosArteColeccion
                Return New ticketBai_v1_1.IDClaveType With {.ClaveRegimenIvaOpTrascendencia = ticketBai_v1_1.IdOperacionesTrascendenciaTributariaType.Item03}
            Case EnumeracionesFiscales.TipoRegimenIVA.T04_OroInversion
                Return New ticketBai_v1_1.IDClaveType With {.ClaveRegimenIvaOpTrascendencia = ticketBai_v1_1.IdOperacionesTrascendenciaTributariaType.Item04}
            Case EnumeracionesFiscales.TipoRegimenIVA.T05_AgenciasViaje
                Return New ticketBai_v1_1.IDClaveType With {.ClaveRegimenIvaOpTrascendencia = ticketBai_v1_1.IdOperacionesTrascendenciaTributariaType.Item05}
            Case EnumeracionesFiscales.TipoRegimenIVA.T06_EntidadesEnIVA_Avanzado
                Return New ticketBai_v1_1.IDClaveType With {.ClaveRegimenIvaOpTrascendencia = ticketBai_v1_1.IdOperacionesTrascendenciaTributariaType.Item06}
            Case EnumeracionesFiscales.TipoRegimenIVA.T07_CriterioCaja
                Return New ticketBai_v1_1.IDClaveType With {.ClaveRegimenIvaOpTrascendencia = ticketBai_v1_1.IdOperacionesTrascendenciaTributariaType.Item07}
            Case EnumeracionesFiscales.TipoRegimenIVA.T08_IPSI_IGIC
                Return New ticketBai_v1_1.IDClaveType With {.ClaveRegimenIvaOpTrascendencia = ticketBai_v1_1.IdOperacionesTrascendenciaTributariaType.Item08}
            Case EnumeracionesFiscales.TipoRegimenIVA.T09_AgenciasViaje2
                Return New ticketBai_v1_1.IDClaveType With {.ClaveRegimenIvaOpTrascendencia = ticketBai_v1_1.IdOperacionesTrascendenciaTributariaType.Item09}
            Case EnumeracionesFiscales.TipoRegimenIVA.T10_Honorarios
                Return New ticketBai_v1_1.IDClaveType With {.ClaveRegimenIvaOpTrascendencia = ticketBai_v1_1.IdOperacionesTrascendenciaTributariaType.[Item10]}
            Case EnumeracionesFiscales.TipoRegimenIVA.T11_ArrendamientoLocalNegocioConRetencion
                Return New ticketBai_v1_1.IDClaveType With {.ClaveRegimenIvaOpTrascendencia = ticketBai_v1_1.IdOperacionesTrascendenciaTributariaType.[Item11]}
            Case EnumeracionesFiscales.TipoRegimenIVA.T12_ArrendamientoLocalNegocioSinRetencion
                Return New ticketBai_v1_1.IDClaveType With {.ClaveRegimenIvaOpTrascendencia = ticketBai_v1_1.IdOperacionesTrascendenciaTributariaType.[Item12]}
            Case EnumeracionesFiscales.TipoRegimenIVA.T13_ArrendamientoLocalNegocioConSinRetencion
                Return New ticketBai_v1_1.IDClaveType With {.ClaveRegimenIvaOpTrascendencia = ticketBai_v1_1.IdOperacionesTrascendenciaTributariaType.[Item13]}
            Case EnumeracionesFiscales.TipoRegimenIVA.T14_PendienteDevengo1
                Return New ticketBai_v1_1.IDClaveType With {.ClaveRegimenIvaOpTrascendencia = ticketBai_v1_1.IdOperacionesTrascendenciaTributariaType.[Item14]}
            Case EnumeracionesFiscales.TipoRegimenIVA.T15_PendienteDevengo2
                Return New ticketBai_v1_1.IDClaveType With {.ClaveRegimenIvaOpTrascendencia = ticketBai_v1_1.IdOperacionesTrascendenciaTributariaType.[Item15]}
            Case EnumeracionesFiscales.TipoRegimenIVA.T51_OperacionesEnRecargoDeEquivalencia
                Return New ticketBai_v1_1.IDClaveType With {.ClaveRegimenIvaOpTrascendencia = ticketBai_v1_1.IdOperacionesTrascendenciaTributariaType.[Item51]}
            Case EnumeracionesFiscales.TipoRegimenIVA.T52_OperacionesEnRegimenSimplificado
                Return New ticketBai_v1_1.IDClaveType With {.ClaveRegimenIvaOpTrascendencia = ticketBai_v1_1.IdOperacionesTrascendenciaTributariaType.[Item52]}
        End Select

        'NO DEBERÍA DE SUCEDER ESTO....
        Return Nothing
    End Function

    ''' <summary>
    ''' Creates the nested objects and lists that GeneraObjetoFiscal writes into.
    ''' FacturasRectificadasSustituidas, the recipients, the breakdown and its NoExenta and Exenta
    ''' lists are created later, only when needed.
    ''' </summary>
    Private Function ObtenerObjetoTicketBAI_Blanco() As ticketBai_v1_1.TicketBai

        'Estabilizamos la generación del objeto
        Dim TicketBAI As New ticketBai_v1_1.TicketBai
        TicketBAI.Cabecera = New ticketBai_v1_1.Cabecera
        'Sujetos
        TicketBAI.Sujetos = New ticketBai_v1_1.Sujetos
        TicketBAI.Sujetos.Emisor = New ticketBai_v1_1.Emisor
        TicketBAI.Sujetos.Destinatarios = New List(Of ticketBai_v1_1.IDDestinatario)

        'Factura
        TicketBAI.Factura = New ticketBai_v1_1.Factura
        TicketBAI.Factura.CabeceraFactura = New ticketBai_v1_1.CabeceraFacturaType
        TicketBAI.Factura.DatosFactura = New ticketBai_v1_1.DatosFacturaType
        TicketBAI.Factura.DatosFactura.DetallesFactura = New List(Of ticketBai_v1_1.IDDetalleFacturaType)
        TicketBAI.Factura.DatosFactura.Claves = New List(Of ticketBai_v1_1.IDClaveType)
        TicketBAI.Factura.TipoDesglose = New ticketBai_v1_1.TipoDesgloseType

        'HuellaTBAI
        TicketBAI.HuellaTBAI = New ticketBai_v1_1.HuellaTBAI
        TicketBAI.HuellaTBAI.EncadenamientoFacturaAnterior = New ticketBai_v1_1.EncadenamientoFacturaAnteriorType
        TicketBAI.HuellaTBAI.Software = New ticketBai_v1_1.SoftwareFacturacionType
        TicketBAI.HuellaTBAI.Software.EntidadDesarrolladora = New ticketBai_v1_1.EntidadDesarrolladoraType

        Return TicketBAI

    End Function

    ''' <summary>
    ''' Returns an empty string on success and writes the identifier into ID_TicketBai. The
    ''' parameter is ByRef As Object so the same routine can store either a NIF string or an IDOtro.
    ''' When an error is found the target is left unchanged and a message is returned instead. It is
    ''' Protected, so derived classes can also call it.
    ''' </summary>
    Protected Function AsignaIdentificadorFiscal(ByRef ID_TicketBai As Object, ByVal ID_BDP As ParticipanteFiscal) As String

        'No hay Error
        If ID_BDP.ValorID_Error = "" Then

            'Asignamos el tipo de identificador que tenemos
            If ID_BDP.TipoID = ParticipanteFiscal.EnumTipoID.T01_NIF Then
                ' A NIF is stored as the bare value, without an IDOtro wrapper.
                ID_TicketBai = ID_BDP.ValorID
            Else
                ' Every other identifier type is wrapped in an IDOtro carrying the value and the
                ' IDType with the matching number, so T03_Pasaporte becomes Item03.
                Dim Id As New ticketBai_v1_1.IDOtro
                Id.ID = ID_BDP.ValorID
                Select Case ID_BDP.TipoID
                    Case ParticipanteFiscal.EnumTipoID.T02_NIF_IVA
                        Id.IDType = ticketBai_v1_1.IDTypeType.[Item02]
                    Case ParticipanteFiscal.EnumTipoID.T03_Pasaporte
                        Id.IDType = ticketBai_v1_1.IDTypeType.[Item03]
                    Case ParticipanteFiscal.EnumTipoID.T04_IDEnPaisResidencia
                        Id.IDType = ticketBai_v1_1.IDTypeType.[Item04]
                    Case ParticipanteFiscal.EnumTipoID.T05_CertificadoResidencia
                        Id.IDType = ticketBai_v1_1.IDTypeType.[Item05]
                    Case ParticipanteFiscal.EnumTipoID.T06_OtroDocumentoProbatorio
                        Id.IDType = ticketBai_v1_1.IDTypeType.[Item06]
                    Case ParticipanteFiscal.EnumTipoID.T07_NoCensado
                        ' Non-registered parties and unknown types return before the assignment
                        ' below, so the caller's target keeps its previous value.
                        Return "Destinatario no censado"
                    Case Else
                        Return "Identificador Destinatario: tipo no controlado"
                End Select

                ID_TicketBai = Id
            End If
        Else
            ' An error already on the participant is passed on with a prefix; for example,
            ' ValorID_Error "X" gives "Identificador Destinatario: X".
            Return $"Identificador Destinatario: {ID_BDP.ValorID_Error}"
        End If
        Return ""
    End Function
    ''' <summary>
    ''' Adds one DetalleNoExenta per non-exempt operation type (S1 or S2) that has VAT detail for
    ''' the filter. It exits early only when the
    ''' whole invoice has no non-exempt breakdown. The list is created lazily, so a second call on
    ''' the same SujetaType appends to it.
    ''' </summary>
    Private Sub AddDesgloseFacturaNormalNoExento(ByVal DesgloseFacturaSujeta As ticketBai_v1_1.SujetaType, ByVal Fact As FacturaDTO, ByVal Plataforma As PlataformaFiscal, ByVal Filtro As EnumeracionesFiscales.FiltroProductoServicio)

        ' The recargo/simplified-regime flag is read once per invoice and applied to every VAT
        ' detail built below.
        Dim OperacionRecargoEq_RegimenSimplificado As Boolean = Fact.RegimenIVA_EnRecargoEquivalenciaORegimenSimplificado

        If Fact.DesglosesNoExentas.Count = 0 Then Exit Sub

        For Each DesgloseDTO As KeyValuePair(Of EnumeracionesFiscales.TipoOperacionIVA, InfoDesgloseIVA_NoExenta) In Fact.DesglosesNoExentas
            ' GetDetalleNoExenta always returns a detail with a list. The list is empty when no
            ' rate item has amounts for the filter, for instance the Servicio filter on an invoice
            ' that only has products. Such details are skipped, and NoExenta may then stay
            ' Nothing.
            Dim DetalleNoExentaType As ticketBai_v1_1.DetalleNoExentaType = GetDetalleNoExenta(DesgloseDTO.Key, DesgloseDTO.Value, Plataforma, OperacionRecargoEq_RegimenSimplificado, Filtro)
            If DetalleNoExentaType.DesgloseIVA.Count = 0 Then Continue For
            If DesgloseFacturaSujeta.NoExenta Is Nothing Then DesgloseFacturaSujeta.NoExenta = New List(Of ticketBai_v1_1.DetalleNoExentaType)
            DesgloseFacturaSujeta.NoExenta.Add(DetalleNoExentaType)
        Next
    End Sub

    ''' <summary>
    ''' Builds one non-exempt detail for a single operation type. T00 maps to S1 and T50 maps to S2;
    ''' any other key leaves TipoNoExenta unassigned. It then adds one VAT entry per rate item that
    ''' has amounts under the product/service filter.
    ''' </summary>
    Private Function GetDetalleNoExenta(ByVal TipoNoExencion As EnumeracionesFiscales.TipoOperacionIVA, ByVal InfoNoExenta As InfoDesgloseIVA_NoExenta, ByVal Plataforma As PlataformaFiscal, ByVal OperacionRecargoEq_RegimenSimplificado As Boolean, ByVal FiltroPS As EnumeracionesFiscales.FiltroProductoServicio) As ticketBai_v1_1.DetalleNoExentaType
        Dim R As New ticketBai_v1_1.DetalleNoExentaType

        'DetalleNoExentaType.TipoNoExenta
        Select Case TipoNoExencion
            Case EnumeracionesFiscales.TipoOperacionIVA.T00_NoExentaSinInversionSujetoPasivo
                R.TipoNoExenta = ticketBai_v1_1.TipoOperacionSujetaNoExentaType.S1
            Case EnumeracionesFiscales.TipoOperacionIVA.T50_NoExentaConInversionSujetoPasivo
                R.TipoNoExenta = ticketBai_v1_1.TipoOperacionSujetaNoExentaType.S2
        End Select

        'DetalleNoExentaType.DesgloseIVA
        R.DesgloseIVA = New List(Of ticketBai_v1_1.DetalleIVAType)

        ' The entries follow the enumeration order of the DesgloseIVA values, one for each VAT
        ' rate item.
        For Each InfoItem As InfoDesgloseIVA_NoExentaItem In InfoNoExenta.DesgloseIVA.Values
            'No controlamos listas a excepción del tipo de comercio
            Dim InfoVector = InfoItem.SeleccionaVector(FiltroPS, EnumeracionesFiscales.FiltroRegimenIVA.TodosRegimenes)
            If InfoVector Is Nothing Then Continue For

            ' The rate comes from the item, while the base and VAT quota come from the filtered
            ' vector, so they cover only the lines that match the filter.
            Dim Detalle As New ticketBai_v1_1.DetalleIVAType With {
                .TipoImpositivo = Plataforma.ImporteToString(InfoItem.PorcentajeIVA),
                .BaseImponible = Plataforma.ImporteToString(InfoVector.BaseImponible),
                .CuotaImpuesto = Plataforma.ImporteToString(InfoVector.CuotaIVA)
            }

            ' RE fields are written only when the item's RE quota, filtered by product/service and
            ' limited to RegimenPropio, is non-zero. The RE rate comes from the item and the quota
            ' from the filtered vector.
            If InfoItem.FiltraCuotaRE(FiltroPS, EnumeracionesFiscales.FiltroRegimenIVA.RegimenPropio) <> 0 Then
                Detalle.TipoRecargoEquivalencia = Plataforma.ImporteToString(InfoItem.PorcentajeRE)
                Detalle.CuotaRecargoEquivalencia = Plataforma.ImporteToString(InfoVector.CuotaRE)
            End If

            If OperacionRecargoEq_RegimenSimplificado Then Detalle.OperacionEnRecargoDeEquivalenciaORegimenSimplificado = ticketBai_v1_1.SiNoType.S

            R.DesgloseIVA.Add(Detalle)
        Next

        Return R
    End Function

    ''' <summary>
    ''' Returns without creating the Exenta list when the invoice has no exempt breakdown at all.
    ''' Otherwise it totals the filtered exempt base per cause and adds one entry for each non-zero
    ''' total.
    ''' </summary>
    Private Sub AddDesgloseFacturaExento(ByVal DesgloseFacturaSujeta As ticketBai_v1_1.SujetaType, ByVal Fact As FacturaDTO, ByVal Plataforma As PlataformaFiscal, ByVal Filtro As EnumeracionesFiscales.FiltroProductoServicio)
        'Solo procede si hay desgloses exentos
        If Fact.DesglosesExentas.Count = 0 Then Exit Sub

        ' The list is created before any total is known, so a filter that matches no exempt lines
        ' leaves an empty Exenta list rather than Nothing.
        If DesgloseFacturaSujeta.Exenta Is Nothing Then DesgloseFacturaSujeta.Exenta = New List(Of ticketBai_v1_1.DetalleExentaType)
        '---------------------------------
        'Agrupar por Causa de Exención
        '---------------------------------
        Dim BI_Exenta01 = Fact.FiltraBaseImponibleExenta(EnumeracionesFiscales.TipoOperacionIVA.T01_ExentaPorArt20, Filtro)
        Dim BI_Exenta02 = Fact.FiltraBaseImponibleExenta(EnumeracionesFiscales.TipoOperacionIVA.T02_ExentaPorArt21, Filtro)
        Dim BI_Exenta03 = Fact.FiltraBaseImponibleExenta(EnumeracionesFiscales.TipoOperacionIVA.T03_ExentaPorArt22, Filtro)
        Dim BI_Exenta04 = Fact.FiltraBaseImponibleExenta(EnumeracionesFiscales.TipoOperacionIVA.T04_ExentaPorArt23, Filtro) +
            Fact.FiltraBaseImponibleExenta(EnumeracionesFiscales.TipoOperacionIVA.T05_ExentaPorArt24, Filtro)
        Dim BI_Exenta05 = Fact.FiltraBaseImponibleExenta(EnumeracionesFiscales.TipoOperacionIVA.T06_ExentaPorArt25, Filtro)
        Dim BI_Exenta06 = Fact.FiltraBaseImponibleExenta(EnumeracionesFiscales.TipoOperacionIVA.T30_ExentaPorOtros, Filtro)
        '-------------------------------
        '       Crear el Desglose
        ' basado en EnumeracionesFiscales.TipoOperacionIVA
        '       a formato TicketBAI
        '-------------------------------
        AddExentaItem(ticketBai_v1_1.CausaExencionType.E1, BI_Exenta01, DesgloseFacturaSujeta, Plataforma)
        AddExentaItem(ticketBai_v1_1.CausaExencionType.E2, BI_Exenta02, DesgloseFacturaSujeta, Plataforma)
        AddExentaItem(ticketBai_v1_1.CausaExencionType.E3, BI_Exenta03, DesgloseFacturaSujeta, Plataforma)
        AddExentaItem(ticketBai_v1_1.CausaExencionType.E4, BI_Exenta04, DesgloseFacturaSujeta, Plataforma)
        AddExentaItem(ticketBai_v1_1.CausaExencionType.E5, BI_Exenta05, DesgloseFacturaSujeta, Plataforma)
        AddExentaItem(ticketBai_v1_1.CausaExencionType.E6, BI_Exenta06, DesgloseFacturaSujeta, Plataforma)
    End Sub

    ''' <summary>
    ''' Only a base of exactly zero is skipped, so negative bases are still added. The caller must
    ''' have created the Exenta list already, which AddDesgloseFacturaExento does before calling
    ''' this.
    ''' </summary>
    Private Sub AddExentaItem(ByVal Tipo As ticketBai_v1_1.CausaExencionType, ByVal BaseImponible As Decimal, ByVal DesgloseFacturaSujeta As ticketBai_v1_1.SujetaType, ByVal Plataforma As PlataformaFiscal)
        If BaseImponible = 0 Then Exit Sub

        DesgloseFacturaSujeta.Exenta.Add(New ticketBai_v1_1.DetalleExentaType With {
                .CausaExencion = Tipo,
                .BaseImponible = Plataforma.ImporteToString(BaseImponible)})
    End Sub

End Class
