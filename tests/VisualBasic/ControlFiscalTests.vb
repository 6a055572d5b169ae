Imports System.IO
Imports System.Security.Cryptography.X509Certificates
Imports System.Security.Cryptography.Xml
Imports System.Threading
Imports System.Xml
Imports ControlFiscal
Imports ControlFiscal.EnumeracionesFiscales
Imports Xunit

Public Class ControlFiscalTests

    ''' <summary>
    ''' Loads the test certificate from the Datos folder beside the test assembly. Exportable keeps
    ''' its private key usable for signing, and the verification test reloads the same file to check
    ''' the signature against it.
    ''' </summary>
    Private Shared Function Certificado() As X509Certificate2
        Dim Ruta = Path.Combine(AppContext.BaseDirectory, "Datos", "CertificadoPruebas.pfx")
        Return New X509Certificate2(Ruta, "pruebas", X509KeyStorageFlags.Exportable)
    End Function

    ''' <summary>
    ''' Builds the context each processing call needs: software data, the platform, an empty
    ''' hardware description, Nothing for the fifth argument, a presenter whose NIF 12345678Z
    ''' reappears in the invoice identifier, and an empty VAT configuration list.
    ''' </summary>
    Private Shared Function InfoGlobal(Plataforma As PlataformaFiscal) As InfoGlobalControlFiscal
        Dim Software As New InfoSoftware("00000000T", ParticipanteFiscal.EnumTipoID.T01_NIF, "Fabricante de pruebas",
                                         "Back end", "1.0", "TBAIPRUEBAS0001", "", "", "")
        Dim Presentador As New InfoPresentador("12345678Z", ParticipanteFiscal.EnumTipoID.T01_NIF, "Comercio de pruebas", TipoRegimenIVA.T01_RegimenGeneral)
        Return New InfoGlobalControlFiscal(Certificado(), Software, Plataforma, New InfoHardware(), Nothing, Presentador, New List(Of InfoConfiguracionIVA))
    End Function

    ''' <summary>Simplified invoice: two lines at 21 % and one at 10 %.</summary>
    Private Shared Function Factura(Numero As String) As FacturaInfo
        Dim F As New FacturaInfo
        F.TipoDocumento = TipoDocumentoEmitir.FacturaSimplificada
        F.CabeceraFactura_Serie = "T1"
        F.CabeceraFactura_Numero = Numero
        F.CabeceraFactura_Terminal = "1"
        F.CabeceraFactura_FechaHora = New Date(2024, 3, 5, 10, 30, 0)
        F.CabeceraFactura_FechaOperacion = F.CabeceraFactura_FechaHora
        F.CabeceraFactura_Descripcion = "Venta"
        ' The two 21 % lines have bases 20 and 10, so the expected 21 % group is base 30.00 with
        ' quota 6.30. The 10 % line alone gives base 5.00 and quota 0.50.
        F.Lineas.Add(New FacturaInfo_Linea("Pan", 2D, 24.2D, 20D, 21D, 10D))
        F.Lineas.Add(New FacturaInfo_Linea("Vino", 1D, 12.1D, 10D, 21D, 10D))
        F.Lineas.Add(New FacturaInfo_Linea("Agua", 1D, 5.5D, 5D, 10D, 5D))
        ' The total is the sum of the lines' third arguments: 24.2 + 12.1 + 5.5 = 41.8. The signed
        ' XML writes it as "41.80".
        F.CabeceraFactura_ImporteTotal = 41.8D
        Return F
    End Function

    ''' <summary>
    ''' The assertion on CadenaError fails the test at once on any processing error, so callers only
    ''' ever receive the result of a successful signing.
    ''' </summary>
    Private Shared Function Procesa(Plataforma As PlataformaFiscal, Encadenado As InfoEncadenado, Optional Numero As String = "124") As ResultadoFirma
        Dim Procesador = Plataforma.ProcesadorDocumentos
        Procesador.Procesar(Factura(Numero), Encadenado, InfoGlobal(Plataforma))
        Assert.Equal("", Procesador.CadenaError)
        Return Procesador.ResultadoFirma
    End Function

    ''' <summary>
    ''' Takes the first element with that tag name, or Nothing when there is none. Prefixed names
    ''' such as "ds:SignatureValue" match the element's qualified name.
    ''' </summary>
    Private Shared Function Texto(Doc As XmlDocument, Nombre As String) As String
        Dim Nodos = Doc.GetElementsByTagName(Nombre)
        Return If(Nodos.Count = 0, Nothing, Nodos(0).InnerText)
    End Function

    <Fact>
    Public Sub LaFacturaTicketBaiLlevaEncadenamientoYTotalesPorTipo()
        ' One platform object serves both invoices, so the second one is built on the same
        ' platform as the first.
        Dim Plataforma = PlataformaFiscal.Factory(PlataformaFiscalID.TicketBAI_v01_02_Gipuzkoa, ModoLROE.Pruebas_Manual, New Date(2100, 1, 1))
        Dim Ultima As New UltimaNumeracion
        ' The first invoice starts from an empty UltimaNumeracion, so it has no previous invoice
        ' to chain to.
        Dim Primero = Procesa(Plataforma, New InfoEncadenado(Ultima), "123")
        ' As ProcesadorFiscal does: the signed invoice becomes the last of the chain.
        UltimaNumeracionUtils.ActualizaConFactura(Ultima, Plataforma, Factura("123"))
        ' Copying the first signature into the chain state is what lets the second invoice quote
        ' it in SignatureValueFirmaFacturaAnterior.
        Ultima.UltimaFirma = Primero.Firma
        Dim Resultado = Procesa(Plataforma, New InfoEncadenado(Ultima), "124")

        Dim Doc As New XmlDocument()
        Doc.LoadXml(Resultado.DocumentoFirmadoString)
        Assert.Equal("urn:ticketbai:emision", Doc.DocumentElement.NamespaceURI)
        Assert.Equal("1.2", Texto(Doc, "IDVersionTBAI"))

        ' Chaining: the previous invoice's number, date and signature (kept to 100 characters).
        Dim Anterior = Doc.GetElementsByTagName("EncadenamientoFacturaAnterior")(0)
        Assert.NotNull(Anterior)
        Assert.Equal("123", Anterior("NumFacturaAnterior").InnerText)
        ' The previous invoice's date 2024-03-05 is written day-month-year with dashes.
        Assert.Equal("05-03-2024", Anterior("FechaExpedicionFacturaAnterior").InnerText)
        Assert.Equal(100, Primero.Firma.Length)
        Assert.Equal(Primero.Firma, Anterior("SignatureValueFirmaFacturaAnterior").InnerText)
        ' The two invoices differ in number and chaining data, so their signatures must differ
        ' too.
        Assert.NotEqual(Primero.Firma, Resultado.Firma)

        ' Totals by VAT rate: 21 % gathers both lines, 10 % stands alone.
        Dim PorTipo As New Dictionary(Of String, (Base As String, Cuota As String))
        ' Dictionary.Add throws on a repeated key, so two DetalleIVA groups at the same rate would
        ' fail the test instead of overwriting each other.
        For Each Detalle As XmlElement In Doc.GetElementsByTagName("DetalleIVA")
            PorTipo.Add(Detalle("TipoImpositivo").InnerText, (Detalle("BaseImponible").InnerText, Detalle("CuotaImpuesto").InnerText))
        Next
        Assert.Equal(2, PorTipo.Count)
        Assert.Equal(("30.00", "6.30"), PorTipo("21.00"))
        Assert.Equal(("5.00", "0.50"), PorTipo("10.00"))
        Assert.Equal("41.80", Texto(Doc, "ImporteTotalFactura"))
        Assert.Equal("S", Texto(Doc, "FacturaSimplificada"))

        ' Identifier and QR follow from the signature just made.
        Assert.Matches("^TBAI-12345678Z-050324-.{13}-\d{3}$", Resultado.Identificativo)
        ' The 13-character fourth segment of the identifier is the start of the signature, which
        ' ties the identifier to this signing.
        Assert.StartsWith(Resultado.Identificativo.Split("-"c)(3), Resultado.Firma)
        Assert.StartsWith("https://tbai.prep.gipuzkoa.eus/qr/?id=" & Uri.EscapeDataString(Resultado.Identificativo), Resultado.CodigoQR)
        ' The QR query carries the series T1, the number 124 and the total 41.80, followed by the
        ' cr parameter.
        Assert.Contains("&s=T1&nf=124&i=41.80&cr=", Resultado.CodigoQR)
    End Sub

    <Fact>
    Public Sub ElPrimerDocumentoNoLlevaEncadenamiento()
        Dim Plataforma = PlataformaFiscal.Factory(PlataformaFiscalID.TicketBAI_v01_02_Araba, ModoLROE.Pruebas_Manual, New Date(2100, 1, 1))
        ' Five empty strings describe a chain with no previous invoice, so no
        ' EncadenamientoFacturaAnterior element may appear.
        Dim Resultado = Procesa(Plataforma, New InfoEncadenado("", "", "", "", ""))
        Dim Doc As New XmlDocument()
        Doc.LoadXml(Resultado.DocumentoFirmadoString)
        Assert.Equal(0, Doc.GetElementsByTagName("EncadenamientoFacturaAnterior").Count)
    End Sub

    <Fact>
    Public Sub LaFirmaDelTicketBaiSeVerificaYDetectaCambios()
        Dim Plataforma = PlataformaFiscal.Factory(PlataformaFiscalID.TicketBAI_v01_02_Bizkaia, ModoLROE.Pruebas_Manual, New Date(2100, 1, 1))
        Dim Resultado = Procesa(Plataforma, New InfoEncadenado("", "", "", "", ""))

        ' PreserveWhitespace keeps the signed text exactly as written. Reformatted whitespace
        ' would change the digests and could make a valid signature fail to verify.
        Dim Doc As New XmlDocument With {.PreserveWhitespace = True}
        Doc.LoadXml(Resultado.DocumentoFirmadoString)
        Dim Firma = CType(Doc.GetElementsByTagName("Signature", SignedXml.XmlDsigNamespaceUrl)(0), XmlElement)
        Assert.Equal("ds", Firma.Prefix)
        ' The XAdES policy identifier in the document must be the one the platform reports.
        Assert.Equal(Plataforma.SignaturePolicyIdentifier(), Texto(Doc, "xades:Identifier"))
        Assert.StartsWith(Resultado.Firma, Texto(Doc, "ds:SignatureValue"))

        Dim Verificador As New SignedXml(Doc)
        Verificador.LoadXml(Firma)
        ' With True as the second argument, CheckSignature checks only the cryptographic signature
        ' against the certificate's key, not the certificate chain.
        Assert.True(Verificador.CheckSignature(Certificado(), True))

        ' Changing the total breaks the signature.
        Doc.GetElementsByTagName("ImporteTotalFactura")(0).InnerText = "1.00"
        ' A new SignedXml over the edited document recomputes the digests from its current
        ' content.
        Dim Verificador2 As New SignedXml(Doc)
        Verificador2.LoadXml(Firma)
        Assert.False(Verificador2.CheckSignature(Certificado(), True))
    End Sub

    <Fact>
    Public Sub ElTicketBai10LlevaElDesgloseNoExentoPorTipo()
        Dim Plataforma = PlataformaFiscal.Factory(PlataformaFiscalID.TicketBAI_v01_02_Araba, ModoLROE.Pruebas_Manual, New Date(2100, 1, 1))
        Dim F = Factura("124")
        F.Destinatario_Identificador = New ParticipanteFiscal("12345678Z", ParticipanteFiscal.EnumTipoID.T01_NIF, 724)
        F.Destinatario_Descripcion = "Cliente"
        F.Destinatario_Direccion = "Calle"
        Dim Info = InfoGlobal(Plataforma)
        ' The version 1.0 generator is called directly. Its result pairs the fiscal object (Item1)
        ' with an error text (Item2), which is empty on success.
        Dim R = New GeneradorTicketBAI_v1_0().GeneraObjetoFiscal(New FacturaDTO(Plataforma, F, Info.InfoPresentador), New InfoEncadenado("", "", "", "", ""), Info)
        Assert.Equal("", R.Item2)
        Dim Desglose = CType(R.Item1.Factura.TipoDesglose.Item, ticketBai_v1_0.DesgloseFacturaType)
        ' There is one DesgloseIVA entry per rate, so the 21 % and 10 % groups give two entries.
        Assert.Equal(2, Desglose.Sujeta.NoExenta(0).DesgloseIVA.Length)
    End Sub

    <Fact>
    Public Sub ElDesbloqueoQueNoObtieneElCerrojoSeReintentaAlLiberar()
        Dim Cerrojo As New ReaderWriterLockSlim
        Dim Claves As New HashSet(Of String) From {"CrearDocumentoNIF_1"}
        Dim Tomado As New ManualResetEventSlim, Soltar As New ManualResetEventSlim
        Dim Otro As New Thread(Sub()
                                   ' The other thread holds the read lock from Tomado.Set until
                                   ' Soltar is set, which keeps the lock busy while Desbloquear
                                   ' runs.
                                   Cerrojo.EnterReadLock() : Tomado.Set() : Soltar.Wait() : Cerrojo.ExitReadLock()
                               End Sub)
        ' Waiting on Tomado ensures the read lock is held before BloqueoPorCadena touches the same
        ' lock.
        Otro.Start() : Tomado.Wait()
        Dim Bloqueo As New BloqueoPorCadena("CrearDocumentoNIF_1", 10, Cerrojo, Claves)
        Bloqueo.Desbloquear()
        ' While the read lock is still held, Desbloquear leaves the key in the shared set.
        Assert.Contains("CrearDocumentoNIF_1", Claves)
        Soltar.Set() : Otro.Join()
        Bloqueo.Dispose()
        ' Once the reader has released the lock and joined, Dispose empties the set.
        Assert.Empty(Claves)
    End Sub

    ''' <summary>
    ''' In-memory chain state that the test updates between the two invoices.
    ''' </summary>
    Private Class UltimaNumeracion
        Implements IUltimaNumeracion
        Public Property Codigo As String Implements IUltimaNumeracion.Codigo
        Public Property Excepcion As Integer Implements IUltimaNumeracion.Excepcion
        Public Property UltimaSerie As String Implements IUltimaNumeracion.UltimaSerie
        Public Property UltimoNumero As String Implements IUltimaNumeracion.UltimoNumero
        Public Property UltimaFirma As String Implements IUltimaNumeracion.UltimaFirma
        Public Property UltimaFecha As String Implements IUltimaNumeracion.UltimaFecha
        Public Property UltimoTerminal As String Implements IUltimaNumeracion.UltimoTerminal
    End Class

    <Fact>
    Public Sub ElNIFSoloAdmiteLetraInicialEnLaParteNumerica()
        ' A letter after the first position of the NIF gives an empty ValorID. A letter in first
        ' position, as in Y1234567X, is accepted and kept.
        Assert.Equal("", New ParticipanteFiscal("1Y345678P", ParticipanteFiscal.EnumTipoID.T01_NIF, 724).ValorID)
        Assert.Equal("Y1234567X", New ParticipanteFiscal("Y1234567X", ParticipanteFiscal.EnumTipoID.T01_NIF, 724).ValorID)
    End Sub

    <Fact>
    Public Sub OrdenarPorEncadenadoPoneCadaFacturaTrasSuAnterior()
        ' The records are given out of order. Only record 1 has an empty previous number, which
        ' makes it the head of the chain. Sorting then follows each AnteriorNumero: 1, then 2,
        ' then 3.
        Dim Lista As New List(Of IResultadoFirmaEntity) From {New Registro("2", "1"), New Registro("3", "2"), New Registro("1", "")}
        Assert.Equal({"1", "2", "3"}, OrdenarResultadoFirma.OrdenarPorEncadenado(Lista).Select(Function(R) R.Numero).ToArray())
    End Sub

    Private Class Registro
        Inherits ResultadoFirma
        Implements IResultadoFirmaEntity
        Public Sub New(Numero As String, Anterior As String)
            MyBase.New("T1", Numero, New Date(2024, 3, 5), "1", "12345678Z")
            ' An empty previous number also gets an empty previous series, which marks the first
            ' record of the chain.
            AnteriorSerie = If(Anterior = "", "", "T1")
            AnteriorNumero = Anterior
        End Sub
        ''' <summary>
        ''' The entity members are minimal: the ID is the number, the status is always Loaded, and
        ''' SetError and SetStatus do nothing.
        ''' </summary>
        Public Function EntityID() As Object Implements IEntity.EntityID
            Return Numero
        End Function
        Public Function Status() As EntityStatus Implements IEntity.Status
            Return EntityStatus.Loaded
        End Function
        Public Function ErrorMessage() As String Implements IEntity.ErrorMessage
            Return ""
        End Function
        Public Sub SetError(sErrorMessage As String) Implements IEntity.SetError
        End Sub
        Public Sub SetStatus(Status As EntityStatus) Implements IEntity.SetStatus
        End Sub
        Public Function Clone() As Object Implements ICloneable.Clone
            Return MemberwiseClone()
        End Function
    End Class

End Class
