' Builds the TicketBAI v1.0 object for one invoice from three inputs: the invoice data, the
' chaining data of the previous invoice, and global software and hardware data. GeneraObjetoFiscal
' first allocates every nested block. It then fills the issuer, recipient, invoice header, line
' descriptions, key, VAT breakdown, chain and software block, in that order. Identifiers go
' through AsignaIdentificadorFiscal, and two helpers fill the breakdown, each writing its own part
' of the same Sujeta element. Failures are reported in the second item of the returned tuple, not
' thrown.
Imports ControlFiscal.ticketBai_v1_0
Imports System.Globalization


Public Class GeneradorTicketBAI_v1_0
    Implements IGeneradorObjetoFiscalNativo(Of ticketBai_v1_0.TicketBai)

    ''' <summary>
    ''' Returns (object, message), where an empty message means success. On an early return the
    ''' object is already partly filled, so callers must test the message before using it.
    ''' </summary>
    Public Function GeneraObjetoFiscal(Fact As FacturaDTO, Encadenado As InfoEncadenado, InfoGlobal As InfoGlobalControlFiscal) As (TicketBai, String) Implements IGeneradorObjetoFiscalNativo(Of TicketBai).GeneraObjetoFiscal

        ' Lo primero es asignar la cabecera
        Dim Resultado As New ticketBai_v1_0.TicketBai
        Resultado.Cabecera = New Cabecera
        ' The version string is fixed here, whatever the input.
        Resultado.Cabecera.IDVersionTBAI = "V 1.0"

        ' Incluimos los datos fiscales, padrón...
        Resultado.Sujetos = New Sujetos
        ' All nested blocks are created up front so that later assignments never meet a Nothing
        ' parent.
        Resultado.Sujetos.Emisor = New Emisor
        Resultado.Factura = New Factura
        Resultado.Factura.CabeceraFactura = New CabeceraFacturaType
        Resultado.Factura.DatosFactura = New DatosFacturaType
        Resultado.Factura.TipoDesglose = New TipoDesgloseType
        Resultado.HuellaTBAI = New HuellaTBAI
        Resultado.HuellaTBAI.EncadenamientoFacturaAnterior = New EncadenamientoFacturaAnteriorType
        Resultado.HuellaTBAI.Software = New SoftwareFacturacionType
        Resultado.HuellaTBAI.Software.EntidadDesarrolladora = New EntidadDesarrolladoraType

        ' Bloque Emisor:
        Resultado.Sujetos.Emisor.NIF = Fact.Emisor_IDFiscal.ValorID
        Resultado.Sujetos.Emisor.ApellidosNombreRazonSocial = Fact.Emisor_Descripcion ' Esto tiene que ser solo nuestro nombre de empresa, nuestra razón social, no la del destinatario. Recordemos que Fact es nuestra factura fiscal.
        ' Always set to N: no path here marks an invoice as issued by a third party or by the
        ' recipient.
        Resultado.Sujetos.EmitidaPorTercerosODestinatario = EmitidaPorTercerosType.N ' Normalmente está tipificada como que no ...

        ' Bloque Destinatario
        Dim IDDest As New IDDestinatario
        ' Item is a property passed ByRef, so Visual Basic copies the value set inside the helper
        ' back into IDDest.Item after the call; on error, Item keeps its default.
        Dim ErrorDestinatario = AsignaIdentificadorFiscal(IDDest.Item, Fact.Destinatario_Identificador)

        If Not ErrorDestinatario = "" Then
            Return (Resultado, ErrorDestinatario)
        End If

        IDDest.ApellidosNombreRazonSocial = Fact.Destinatario_Descripcion
        IDDest.CodigoPostal = Fact.Destinatario_CodigoPostal
        Dim ListaDestinatarios As New List(Of IDDestinatario)
        ListaDestinatarios.Add(IDDest)
        ' Exactly one recipient is emitted per invoice.
        Resultado.Sujetos.Destinatarios = ListaDestinatarios.ToArray
        Resultado.Factura.CabeceraFactura.SerieFactura = Fact.CabeceraFactura_Serie
        Resultado.Factura.CabeceraFactura.NumFactura = Fact.CabeceraFactura_Numero
        Resultado.Factura.CabeceraFactura.FechaExpedicionFactura = Fact.CadenaNormalizadaFecha
        Resultado.Factura.CabeceraFactura.HoraExpedicionFactura = Fact.CadenaNormalizadaHora
        Resultado.Factura.DatosFactura.DescripcionFactura = Fact.CabeceraFactura_Descripcion
        Resultado.Factura.DatosFactura.ImporteTotalFactura = Fact.CadenaNormalizadaImporteTotal

        ' The invoice's own error is checked only after the header strings have been read, so an
        ' invalid invoice also returns with these fields filled.
        Dim cErrorFact = Fact.ErrorFactura
        If Not cErrorFact = "" Then
            Return (Resultado, cErrorFact)
        End If

        ' Descripción detallada
        Dim ListaDetallesFactura As New List(Of IDDetalleFacturaType)
        ' Only the description of each line is copied; amounts reach the XML solely through the
        ' VAT breakdown below.
        For Each l In Fact.Lineas
            Dim ItemDetalle = New IDDetalleFacturaType
            ItemDetalle.DescripcionDetalle = l.Descripcion
            ListaDetallesFactura.Add(ItemDetalle)
        Next
        Resultado.Factura.DatosFactura.DetallesFactura = ListaDetallesFactura.ToArray
        ' Claves
        ' De momento vamos a permitir un único código 01

        Dim IDClaveValorPorDefecto93 = New IDClaveType With {.ClaveRegimenIvaOpTrascendencia = IdOperacionesTrascendenciaTributariaType.Item01}
        ' A single key with value Item01 is sent for every invoice.
        Dim ListaClaves = New List(Of IDClaveType) From {IDClaveValorPorDefecto93}

        Resultado.Factura.DatosFactura.Claves = ListaClaves.ToArray

        Dim DesgloseFactura = New DesgloseFacturaType
        DesgloseFactura.Sujeta = New SujetaType

        ' Añadimos los elementos de desglose de iva NO exento no inversion sujeto pasivo
        AddDesgloseFacturaNormalNoExento(DesgloseFactura, Fact)
        AddDesgloseFacturaExento(DesgloseFactura, Fact)
        ' El caso revchasu, no sujeta o no sujeta exento no está recogido en nuestros casos.
        Resultado.Factura.TipoDesglose.Item = DesgloseFactura

        ' Bloque encadenamiento
        Resultado.HuellaTBAI.EncadenamientoFacturaAnterior.SerieFacturaAnterior = Encadenado.AnteriorSerie
        ' The chain block takes the series, number and signature value of the previous invoice
        ' exactly as given in Encadenado.
        Resultado.HuellaTBAI.EncadenamientoFacturaAnterior.NumFacturaAnterior = Encadenado.AnteriorNumero
        Resultado.HuellaTBAI.EncadenamientoFacturaAnterior.SignatureValueFirmaFacturaAnterior = Encadenado.AnteriorFirma

        ' Bloque Sofwtare
        Dim e = AsignaIdentificadorFiscal(Resultado.HuellaTBAI.Software.EntidadDesarrolladora.Item, InfoGlobal.InfoSoftware.Fabricante_IDFiscal)
        ' An error in the developer identifier stops generation in the same way as a recipient
        ' error, returning the partly filled object.
        If Not e = "" Then
            Return (Resultado, e)
        End If

        ' The software name, version and licence, and the device serial number, are copied
        ' unchanged from the global data.
        Resultado.HuellaTBAI.Software.Nombre = InfoGlobal.InfoSoftware.Software_Nombre
        Resultado.HuellaTBAI.Software.Version = InfoGlobal.InfoSoftware.Software_Version
        Resultado.HuellaTBAI.Software.LicenciaTBAI = InfoGlobal.InfoSoftware.Licencia
        Resultado.HuellaTBAI.NumSerieDispositivo = InfoGlobal.InfoHardware.NumeroSerieDispositivo

        Return (Resultado, "") ' Resultado Ok

    End Function

    ''' <summary>
    ''' Writes into ID_TicketBai a plain string for a NIF, or an IDOtro with the matching type code
    ''' for the other identifier kinds. It returns an empty string on success or a message
    ''' otherwise, and on any error the target is left untouched. Example: TipoID T03_Pasaporte with
    ''' ValorID X gives IDOtro {ID = X, IDType = Item03}, while T07_NoCensado gives "Destinatario no
    ''' censado".
    ''' </summary>
    Protected Shared Function AsignaIdentificadorFiscal(ByRef ID_TicketBai As Object, ID_BDP As ParticipanteFiscal) As String

        ' A validation error already recorded on the participant takes precedence over its type
        ' and is returned with a prefix.
        If ID_BDP.ValorID_Error = "" Then
            If ID_BDP.TipoID = ParticipanteFiscal.EnumTipoID.T01_NIF Then
                ID_TicketBai = ID_BDP.ValorID ' El sistema trata los NIF y los Identificadores de pustos de manera diferente
            Else
                Dim ItemTicketBai As New IDOtro With {.ID = ID_BDP.ValorID}
                Select Case ID_BDP.TipoID
                    Case ParticipanteFiscal.EnumTipoID.T02_NIF_IVA
                        ItemTicketBai.IDType = IDTypeType.Item02
                    Case ParticipanteFiscal.EnumTipoID.T03_Pasaporte
                        ItemTicketBai.IDType = IDTypeType.Item03
                    Case ParticipanteFiscal.EnumTipoID.T04_IDEnPaisResidencia
                        ItemTicketBai.IDType = IDTypeType.Item04
                    Case ParticipanteFiscal.EnumTipoID.T05_CertificadoResidencia
                        ItemTicketBai.IDType = IDTypeType.Item05
                    Case ParticipanteFiscal.EnumTipoID.T06_OtroDocumentoProbatorio
                        ItemTicketBai.IDType = IDTypeType.Item06
                    Case ParticipanteFiscal.EnumTipoID.T07_NoCensado
                        Return "Destinatario no censado"
                    ' Any type not listed, including a later enum value, is reported as an error
                    ' instead of being sent with a default code.
                    Case Else
                        Return "Identificador Destinatario: tipo no controlado"
                End Select
                ID_TicketBai = ItemTicketBai
            End If
        Else
            Return $"Identificador Destinatario: {ID_BDP.ValorID_Error}"
        End If
        Return ""
    End Function

    ''' <summary>
    ''' Sums the taxable base per VAT rate. For example, lines at 21% of 100 and 50 and a line at
    ''' 10% of 30 give {21: 150, 10: 30}. Only not-subject and T50 lines are skipped.
    ''' </summary>
    Private Shared Sub AddDesgloseFacturaNormalNoExento(DesgloseFactura As DesgloseFacturaType, Fact As FacturaDTO)

        ' Keyed by rate. Decimal keys compare by value, so 21 and 21.00 fall into the same entry.
        Dim desgloseIva As New Dictionary(Of Decimal, Decimal)
        ' Ends as the type of the last counted line; when no line is counted, the dictionary stays
        ' empty and opera is never read.
        Dim opera = EnumeracionesFiscales.TipoOperacionIVA.T00_NoExentaSinInversionSujetoPasivo
        For Each Linea In Fact.Lineas
            ' No computa: es No Sujeta 
            ' No Sujeta Exenta
            ' No Sujeta Revchasu
            If EnumeracionesFiscales.ModoDeIVA(Linea.TipoOperacionIVA) = EnumeracionesFiscales.ModoOperacionIVA.NoSujeta OrElse Linea.TipoOperacionIVA = EnumeracionesFiscales.TipoOperacionIVA.T50_NoExentaConInversionSujetoPasivo Then
                Continue For
            End If
            opera = Linea.TipoOperacionIVA
            If Not desgloseIva.ContainsKey(Linea.PorcentajeIVA) Then
                desgloseIva.Add(Linea.PorcentajeIVA, Linea.BaseImponible)
            Else
                desgloseIva(Linea.PorcentajeIVA) += Linea.BaseImponible
            End If
        Next
        ' With no counted line, NoExenta is left Nothing, so no non-exempt block is produced.
        If desgloseIva.Count > 0 Then
            ' Debemos generar un detalle
            Dim DetalleS1 = New DetalleNoExentaType
            ' TipoNoExenta follows the last counted line's type, so one invoice yields one
            ' DetalleNoExenta whatever mix of counted types it holds.
            Select Case opera
                Case EnumeracionesFiscales.TipoOperacionIVA.T00_NoExentaSinInversionSujetoPasivo
                    DetalleS1.TipoNoExenta = TipoOperacionSujetaNoExentaType.S1

                Case EnumeracionesFiscales.TipoOperacionIVA.T50_NoExentaConInversionSujetoPasivo
                    DetalleS1.TipoNoExenta = TipoOperacionSujetaNoExentaType.S2
                    ' Aquí implementaríamos los casos NO SUJETA ...
            End Select
            Dim ListaIVA As New List(Of DetalleIVAType)
            For Each dato In desgloseIva
                Dim DetalleIva1 As New DetalleIVAType
                ' Invariant culture with the format 0.00 gives two decimals and a dot on any
                ' machine: rate 21 and base 150 become 21.00 and 150.00.
                DetalleIva1.TipoImpositivo = dato.Key.ToString("0.00", CultureInfo.InvariantCulture)
                DetalleIva1.BaseImponible = dato.Value.ToString("0.00", CultureInfo.InvariantCulture)
                ListaIVA.Add(DetalleIva1)
            Next
            DetalleS1.DesgloseIVA = ListaIVA.ToArray
            DesgloseFactura.Sujeta.NoExenta = {DetalleS1}
        End If


    End Sub

    ''' <summary>
    ''' Totals the base per exemption cause: T01 to E1, T02 to E2, T03 to E3, T05 to E4 and T06 to
    ''' E5; any other type is skipped.
    ''' </summary>
    Private Shared Sub AddDesgloseFacturaExento(DesgloseFactura As DesgloseFacturaType, Fact As FacturaDTO)

        ' Acumuladores
        'NO SUJETA EXENTA
        Dim Exento20 = 0D
        Dim Exento21 = 0D
        Dim Exento22 = 0D
        Dim Exento24 = 0D
        Dim Exento25 = 0D


        For Each Linea In Fact.Lineas
            Select Case Linea.TipoOperacionIVA
                Case EnumeracionesFiscales.TipoOperacionIVA.T01_ExentaPorArt20
                    Exento20 += Linea.BaseImponible
                Case EnumeracionesFiscales.TipoOperacionIVA.T02_ExentaPorArt21
                    Exento21 += Linea.BaseImponible
                Case EnumeracionesFiscales.TipoOperacionIVA.T03_ExentaPorArt22
                    Exento22 += Linea.BaseImponible
                Case EnumeracionesFiscales.TipoOperacionIVA.T05_ExentaPorArt24
                    Exento24 += Linea.BaseImponible
                Case EnumeracionesFiscales.TipoOperacionIVA.T06_ExentaPorArt25
                    Exento25 += Linea.BaseImponible
                Case Else
                    Continue For
            End Select
        Next

        Dim ListaExentos = New List(Of DetalleExentaType)
        Dim Detalle As DetalleExentaType
        ' A cause is emitted only when its total is positive, so a zero or net-negative total
        ' drops it; for example, T01 lines of 100 and -100 give no E1. Entries are listed in the
        ' fixed order E1 to E5.
        If Exento20 > 0 Then
            Detalle = New DetalleExentaType With {.CausaExencion = CausaExencionType.E1, .BaseImponible = Exento20.ToString("0.00", CultureInfo.InvariantCulture)} ' Atención, las bases sujetas expresadas en lo que corresponda
            ListaExentos.Add(Detalle)
        End If
        If Exento21 > 0 Then
            Detalle = New DetalleExentaType With {.CausaExencion = CausaExencionType.E2, .BaseImponible = Exento21.ToString("0.00", CultureInfo.InvariantCulture)}
            ListaExentos.Add(Detalle)
        End If
        If Exento22 > 0 Then
            Detalle = New DetalleExentaType With {.CausaExencion = CausaExencionType.E3, .BaseImponible = Exento22.ToString("0.00", CultureInfo.InvariantCulture)}
            ListaExentos.Add(Detalle)
        End If
        If Exento24 > 0 Then
            Detalle = New DetalleExentaType With {.CausaExencion = CausaExencionType.E4, .BaseImponible = Exento24.ToString("0.00", CultureInfo.InvariantCulture)}
            ListaExentos.Add(Detalle)
        End If
        If Exento25 > 0 Then
            Detalle = New DetalleExentaType With {.CausaExencion = CausaExencionType.E5, .BaseImponible = Exento25.ToString("0.00", CultureInfo.InvariantCulture)}
            ListaExentos.Add(Detalle)
        End If

        ' Exenta is left Nothing when no cause has a positive total.
        If ListaExentos.Count > 0 Then
            DesgloseFactura.Sujeta.Exenta = ListaExentos.ToArray
        End If

    End Sub

    Private Shared Function ListaExenciones(Fact As FacturaDTO) As List(Of DetalleExentaType)

        Dim LE As New List(Of DetalleExentaType)
        LE.Add(New DetalleExentaType With {.CausaExencion = CausaExencionType.E1, .BaseImponible = "560.00"})
        Return LE

    End Function

End Class
