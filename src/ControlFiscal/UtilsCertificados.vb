' Finds the certificates in the current user's personal store that are inside their validity
' period, and sorts those with a private key into device, representative, company seal,
' self-employed and natural person types. Each type has a _Check function, which returns a success
' flag and an identifier taken from the subject, and a _Selector function, which packs that
' identifier, the validity dates and a readable description. ListaSeleccionCertificados runs the
' checks in a fixed order to build the choice list. ObtenerCertificado runs only the check of the
' requested type and returns the first certificate whose identifier matches the stored selection.
' InfoChain and InfoOID only print diagnostics to the console.
Imports System.Security.Cryptography
Imports System.Security.Cryptography.X509Certificates
Imports ControlFiscal.EnumeracionesFiscales


Public Class UtilsCertificados

    ''' <summary>
    ''' Walks the in-date certificates of the store, runs only the check for the requested type, and
    ''' returns the first certificate whose extracted identifier matches and whose dates cover the
    ''' current moment. Returns Nothing when the identifier is Nothing, when the type has no case,
    ''' or when nothing matches. The loop is a For Each over an iterator, so returning from inside
    ''' it disposes the enumerator, which closes the store.
    ''' </summary>
    Public Shared Function ObtenerCertificado(
                ByVal TipoCertificadoSeleccionado As TipoCertificado,
                ByVal IdentificadorSeleccionado As String,
                ByVal PlataformaFiscal As PlataformaFiscal,
                ByVal NumeroSerieDispositivo As String) As X509Certificate2

        If IdentificadorSeleccionado Is Nothing Then Return Nothing


        Select Case TipoCertificadoSeleccionado

            Case TipoCertificado.Dispositivo
                ' A device selection must begin with this device's serial number, so one made with
                ' a different serial is rejected before the store is opened.
                If IdentificadorSeleccionado.StartsWith(NumeroSerieDispositivo) = False Then Return Nothing

                For Each CertList In IterarActivosInstaladosMyStore
                    Dim Resul As (Resultado As Boolean, Identificador As String)
                    Resul = CertificadoDeDispositivo_Check(CertList, PlataformaFiscal.OID_CertificadosDispositivos)
                    If Resul.Resultado = True Then
                        ' Device identifiers use MatchIdFechasCertDispositivo, which accepts a
                        ' prefix match for selections of one particular length.
                        If MatchIdFechasCertDispositivo(IdentificadorSeleccionado, CertList, Resul.Identificador) = True Then
                            Return CertList
                        End If
                    End If
                Next

            Case TipoCertificado.RepresentacionPersonaJuridica
                For Each CertList In IterarActivosInstaladosMyStore
                    Dim Resul As (Resultado As Boolean, Identificador As String)
                    Resul = CertificadoDeRepresentantePersonaJuridica_Check(CertList, PlataformaFiscal.OID_CertificadosRepresentante)
                    If Resul.Resultado = True Then
                        If MatchIdFechas(IdentificadorSeleccionado, CertList, Resul.Identificador) = True Then
                            Return CertList
                        End If
                    End If
                Next

            Case TipoCertificado.SelloEmpresa
                For Each CertList In IterarActivosInstaladosMyStore
                    Dim Resul As (Resultado As Boolean, Identificador As String)
                    Resul = CertificadoDeSelloDeEmpresa_Check(CertList, PlataformaFiscal.OID_CertificadosSelloEmpresa)
                    If Resul.Resultado = True Then
                        If MatchIdFechas(IdentificadorSeleccionado, CertList, Resul.Identificador) = True Then
                            Return CertList
                        End If
                    End If
                Next

            Case TipoCertificado.Autonomo
                For Each CertList In IterarActivosInstaladosMyStore
                    Dim Resul As (Resultado As Boolean, Identificador As String)
                    Resul = CertificadoDeAutonomo_Check(CertList, PlataformaFiscal.OID_CertificadosAutonomos)
                    If Resul.Resultado = True Then
                        If MatchIdFechas(IdentificadorSeleccionado, CertList, Resul.Identificador) = True Then
                            Return CertList
                        End If
                    End If
                Next

            Case TipoCertificado.PersonaFisica
                For Each CertList In IterarActivosInstaladosMyStore
                    Dim Resul As (Resultado As Boolean, Identificador As String) = CertificadoDePersonaFisica_Check(CertList, PlataformaFiscal.OID_CertificadosCiudadanos)
                    If Resul.Resultado = True Then
                        If MatchIdFechas(IdentificadorSeleccionado, CertList, Resul.Identificador) = True Then
                            Return CertList
                        End If
                    End If
                Next
            ' Any other type falls through to the final Return Nothing.
            Case Else
        End Select

        Return Nothing
    End Function



    ''' <summary>
    ''' Requires exact, case-sensitive equality of the identifiers, then checks validity again
    ''' against a fresh DateTime.Now, so the result reflects the moment of the match rather than the
    ''' iterator's timestamp.
    ''' </summary>
    Private Shared Function MatchIdFechas(ByVal IdentificadorSeleccionado As String,
        ByVal Certificado As X509Certificate2,
        ByVal IdentificadorDelCertificado As String) As Boolean

        If IdentificadorSeleccionado <> IdentificadorDelCertificado Then Return False

        Dim Ahora As DateTime = DateTime.Now

        If Ahora < Certificado.NotBefore Then Return False
        If Ahora > Certificado.NotAfter Then Return False

        Return True
    End Function


    Private Shared Function MatchIdFechasCertDispositivo(ByVal IdentificadorSeleccionado As String,
        ByVal Certificado As X509Certificate2,
        ByVal IdentificadorDelCertificado As String) As Boolean

        ' A 17-character selection only has to be a prefix of the certificate identifier, which is
        ' the CN value, a space, then the serial number. Any other length needs exact equality.
        ' Example: "ABCDEFGHIJKLMNOPQ" accepts "ABCDEFGHIJKLMNOPQ 01AF" here, but exact equality
        ' would reject it.
        If IdentificadorSeleccionado.Length = 17 Then
            If IdentificadorDelCertificado.StartsWith(IdentificadorSeleccionado) = False Then
                Return False
            End If
        Else
            If IdentificadorSeleccionado <> IdentificadorDelCertificado Then Return False
        End If


        Dim Ahora As DateTime = DateTime.Now

        If Ahora < Certificado.NotBefore Then Return False
        If Ahora > Certificado.NotAfter Then Return False

        Return True
    End Function


    ''' <summary>
    ''' The checks run in the order device, representative, company seal, self-employed, natural
    ''' person, and Continue For stops at the first one that succeeds. A certificate therefore
    ''' appears once, under the earliest matching type, and reordering the blocks changes how
    ''' certificates are labelled. Certificates that pass no check are left out, and no qualifying
    ''' certificate gives an empty list rather than Nothing.
    ''' </summary>
    Public Shared Function ListaSeleccionCertificados(ByVal PlataformaFiscal As PlataformaFiscal) As List(Of SelectorCertificado)

        Dim ListaCertificados As New List(Of SelectorCertificado)

        '=== Recorremos los certificados activos de la MyStore
        For Each CertList In IterarActivosInstaladosMyStore


            '=== CERTIFICADO DISPOSITIVOS
            '===============================
            Dim ResCertDisp As (Resultado As Boolean, Identificador As String)
            ResCertDisp = CertificadoDeDispositivo_Check(CertList, PlataformaFiscal.OID_CertificadosDispositivos)
            If ResCertDisp.Resultado = True Then
                ListaCertificados.Add(CertificadoDeDispositivo_Selector(ResCertDisp.Identificador, CertList))
                Continue For
            End If

            '=== CERTIFICADO PERSONAS JURIDICAS
            '====================================
            Dim ResCertRep As (Resultado As Boolean, Identificador As String)
            ResCertRep = CertificadoDeRepresentantePersonaJuridica_Check(CertList, PlataformaFiscal.OID_CertificadosRepresentante)
            If ResCertRep.Resultado = True Then
                ListaCertificados.Add(CertificadoDeRepresentantePersonaJuridica_Selector(ResCertRep.Identificador, CertList))
                Continue For
            End If


            '=== CERTIFICADO SELLO EMPRESA
            '==============================
            Dim ResCertSello As (Resultado As Boolean, Identificador As String)
            ResCertSello = CertificadoDeSelloDeEmpresa_Check(CertList, PlataformaFiscal.OID_CertificadosSelloEmpresa)
            If ResCertSello.Resultado = True Then
                ListaCertificados.Add(CertificadoDeSelloDeEmpresa_Selector(ResCertSello.Identificador, CertList))
                Continue For
            End If


            '=== CERTIFICADO AUTONOMOS.
            '=============================
            Dim ResCertAutonomo As (Resultado As Boolean, Identificador As String)
            ResCertAutonomo = CertificadoDeAutonomo_Check(CertList, PlataformaFiscal.OID_CertificadosAutonomos)
            If ResCertAutonomo.Resultado = True Then
                ListaCertificados.Add(CertificadoDeAutonomo_Selector(ResCertAutonomo.Identificador, CertList))
                Continue For
            End If

            '=== CERTIFICADOS DE PERSONAS FÍSICAS.
            '=======================================
            Dim ResCertFisica As (Resultado As Boolean, Identificador As String)
            ResCertFisica = CertificadoDePersonaFisica_Check(CertList, PlataformaFiscal.OID_CertificadosCiudadanos)
            If ResCertFisica.Resultado = True Then
                ListaCertificados.Add(CertificadoDePersonaFisica_Selector(ResCertFisica.Identificador, CertList))
                Continue For
            End If

        Next

        Return ListaCertificados
    End Function


    ''' <summary>
    ''' Accepts a certificate with a private key whose policy extension mentions one of the listed
    ''' OIDs. The identifier joins the CN value and the hex serial number with a space, e.g.
    ''' CN=TPV01 with serial 0A1B gives "TPV01 0A1B". An absent CN does not reject the certificate.
    ''' </summary>
    Public Shared Function CertificadoDeDispositivo_Check(ByVal Certificado As X509Certificate2, ByVal OID_CertificadosDispositivos As List(Of String)) As (Resultado As Boolean, Identificador As String)

        If CertificadoValidoConOID_DeLaLista(Certificado, OID_CertificadosDispositivos) = False Then Return (False, "")

        Dim Identificador As String

        Identificador = ExtraerInfoSubject("CN=", Certificado.Subject)
        Identificador = Identificador & " " & Certificado.SerialNumber

        Return (True, Identificador)
    End Function

    Private Shared Function CertificadoDeDispositivo_Selector(ByVal Identificador As String,
                                                              ByVal Certificado As X509Certificate2) As SelectorCertificado

        Dim Select1 As New SelectorCertificado With {
                    .TipoCertificado = TipoCertificado.Dispositivo,
                    .FechaInicial = Certificado.NotBefore,
                    .FechaFinal = Certificado.NotAfter,
                    .Identificador = Identificador}

        ' Descripcion shows the OU value above the O value, on two lines.
        Select1.Descripcion = ExtraerInfoSubject("OU=", Certificado.Subject)
        Select1.Descripcion &= vbCrLf & ExtraerInfoSubject("O=", Certificado.Subject)

        Return Select1
    End Function

    ''' <summary>
    ''' Besides the private key and policy OID test, the certificate needs the "OID.2.5.4.97=VATES-"
    ''' subject field, whose remaining text becomes the identifier. Without that field it is
    ''' rejected even when the OID matches.
    ''' </summary>
    Public Shared Function CertificadoDeRepresentantePersonaJuridica_Check(ByVal Certificado As X509Certificate2, ByVal OID_CertificadosRepresentante As List(Of String)) As (Resultado As Boolean, Identificador As String)

        If CertificadoValidoConOID_DeLaLista(Certificado, OID_CertificadosRepresentante) = False Then
            Return (False, "")
        End If

        Dim Identificador As String
        Identificador = ExtraerInfoSubject("OID.2.5.4.97=VATES-", Certificado.Subject)
        If String.IsNullOrEmpty(Identificador) = True Then Return (False, "")

        Return (True, Identificador)

    End Function
    Private Shared Function CertificadoDeRepresentantePersonaJuridica_Selector(ByVal Identificador As String,
                                                              ByVal Certificado As X509Certificate2) As SelectorCertificado

        Dim Select1 As New SelectorCertificado With {
                    .TipoCertificado = TipoCertificado.RepresentacionPersonaJuridica,
                    .FechaInicial = Certificado.NotBefore,
                    .FechaFinal = Certificado.NotAfter,
                    .Identificador = Identificador}

        Select1.Descripcion = ExtraerInfoSubject("O=", Certificado.Subject)
        ' The organisation goes on the first line, and the given name and surname go on the
        ' second.
        Select1.Descripcion &= vbCrLf & ExtraerInfoSubject("G=", Certificado.Subject) & " " & ExtraerInfoSubject("SN=", Certificado.Subject)

        Return Select1
    End Function

    ''' <summary>
    ''' Same logic as the representative check but against the company-seal OID list. For a
    ''' certificate that matches both lists, the order in ListaSeleccionCertificados decides which
    ''' type it gets.
    ''' </summary>
    Public Shared Function CertificadoDeSelloDeEmpresa_Check(ByVal Certificado As X509Certificate2, ByVal OID_CertificadosSelloEmpresa As List(Of String)) As (Resultado As Boolean, Identificador As String)

        If CertificadoValidoConOID_DeLaLista(Certificado, OID_CertificadosSelloEmpresa) = False Then
            Return (False, "")
        End If

        Dim Identificador As String
        Identificador = ExtraerInfoSubject("OID.2.5.4.97=VATES-", Certificado.Subject)
        If String.IsNullOrEmpty(Identificador) = True Then Return (False, "")

        Return (True, Identificador)

    End Function

    Private Shared Function CertificadoDeSelloDeEmpresa_Selector(ByVal Identificador As String,
                                                              ByVal Certificado As X509Certificate2) As SelectorCertificado

        Dim Select1 As New SelectorCertificado With {
                    .TipoCertificado = TipoCertificado.SelloEmpresa,
                    .FechaInicial = Certificado.NotBefore,
                    .FechaFinal = Certificado.NotAfter,
                    .Identificador = Identificador}

        Select1.Descripcion = ExtraerInfoSubject("O=", Certificado.Subject)
        Return Select1
    End Function


    ''' <summary>
    ''' Does not start with CertificadoValidoConOID_DeLaLista. It requires a private key, then
    ''' rejects any certificate carrying the VATES- field, so certificates with that field never get
    ''' this type.
    ''' </summary>
    Public Shared Function CertificadoDePersonaFisica_Check(ByVal Certificado As X509Certificate2, ByVal OID_CertificadosAutonomos As List(Of String)) As (Resultado As Boolean, Identificador As String)

        If Certificado.HasPrivateKey = False Then Return (False, "")

        Dim Identificador As String
        Identificador = ExtraerInfoSubject("OID.2.5.4.97=VATES-", Certificado.Subject)
        If String.IsNullOrEmpty(Identificador) = False Then Return (False, "")

        '===  CAMBIO AGOSTO 2022. INTRODUCIMOS EL CAMPO "idCes-"
        Identificador = ExtraerInfoSubject("SERIALNUMBER=IDCES-", Certificado.Subject)
        ' An IDCES- serial number that passes the NIF check is accepted at once, without the
        ' policy OID test applied below. If it fails, the plain SERIALNUMBER path is tried.
        If String.IsNullOrEmpty(Identificador) = False Then
            '=== Comprobamos que es un NIF válido.
            If VerificarNIF_PersonaFisica(Identificador) = True Then Return (True, Identificador)
        End If

        ' This header also picks up an "IDCES-" value, but that text is longer than nine
        ' characters and fails VerificarNIF. Several SERIALNUMBER fields joined by CRLF fail the
        ' same way.
        Identificador = ExtraerInfoSubject("SERIALNUMBER=", Certificado.Subject)
        If VerificarNIF_PersonaFisica(Identificador) = True Then

            ' A plain NIF counts only when the policy extension also contains one of the listed
            ' OIDs, using the same text search as CertificadoValidoConOID_DeLaLista.
            Dim ExtOID2 = X509ExtensionPorOID(Certificado, sExtensionIOD_DirectivaCertificado)

            If ExtOID2 IsNot Nothing Then
                Dim sExtOID As String = ExtOID2.Format(True)

                For Each OID_Aut As String In OID_CertificadosAutonomos
                    If sExtOID.Contains(OID_Aut) = True Then
                        Return (True, Identificador)
                    End If
                Next
            End If

        End If

        Return (False, "")
    End Function
    Private Shared Function CertificadoDePersonaFisica_Selector(ByVal Identificador As String,
                                                              ByVal Certificado As X509Certificate2) As SelectorCertificado

        Dim Select1 As New SelectorCertificado With {
                    .TipoCertificado = TipoCertificado.PersonaFisica,
                    .FechaInicial = Certificado.NotBefore,
                    .FechaFinal = Certificado.NotAfter,
                    .Identificador = Identificador}

        ' With neither field present, Descripcion is a single space.
        Select1.Descripcion = ExtraerInfoSubject("G=", Certificado.Subject) & " " & ExtraerInfoSubject("SN=", Certificado.Subject)

        Return Select1
    End Function

    ''' <summary>
    ''' The SERIALNUMBER value is taken as the identifier without VerificarNIF, and only an empty
    ''' value rejects the certificate.
    ''' </summary>
    Public Shared Function CertificadoDeAutonomo_Check(ByVal Certificado As X509Certificate2, ByVal OID_CertificadosAutonomos As List(Of String)) As (Resultado As Boolean, Identificador As String)

        If CertificadoValidoConOID_DeLaLista(Certificado, OID_CertificadosAutonomos) = False Then
            Return (False, "")
        End If

        Dim Identificador As String
        Identificador = ExtraerInfoSubject("SERIALNUMBER=", Certificado.Subject)
        If String.IsNullOrEmpty(Identificador) = True Then Return (False, "")

        Return (True, Identificador)

    End Function
    Private Shared Function CertificadoDeAutonomo_Selector(ByVal Identificador As String,
                                                              ByVal Certificado As X509Certificate2) As SelectorCertificado

        Dim Select1 As New SelectorCertificado With {
                    .TipoCertificado = TipoCertificado.Autonomo,
                    .FechaInicial = Certificado.NotBefore,
                    .FechaFinal = Certificado.NotAfter,
                    .Identificador = Identificador}

        Select1.Descripcion = ExtraerInfoSubject("CN=", Certificado.Subject)


        Return Select1
    End Function

    ''' <summary>
    ''' Device certificates pass for any NIF. Every other type needs the identifier to equal the NIF
    ''' exactly, with no trimming or case folding.
    ''' </summary>
    Public Shared Function CertificadoValidoParaNIF(ByVal TipoCertificadoSeleccionado As TipoCertificado,
                    ByVal IdentificadorSeleccionado As String, ByVal NIF As String) As Boolean

        If TipoCertificadoSeleccionado = TipoCertificado.Dispositivo Then Return True

        If IdentificadorSeleccionado = NIF Then Return True

        Return False

    End Function

    ''' <summary>
    ''' Splits the subject on commas, trims each part, and returns the remainder of every part that
    ''' starts with Cabecera, joined by CRLF, or "" when none match. For "CN=X1, O=Org, OU=Unit" and
    ''' Cabecera "O=", only "Org" is returned, because "OU=Unit" does not start with "O=". Matching
    ''' is case-sensitive, and a value containing a comma is cut at it.
    ''' </summary>
    Public Shared Function ExtraerInfoSubject(ByVal Cabecera As String, ByVal Subject As String) As String
        Dim Resultado As String = ""
        Dim separador As String = ""

        Dim Carac() As String = Subject.Split({","c}, StringSplitOptions.RemoveEmptyEntries)

        For Each v As String In Carac
            v = v.Trim
            If v.StartsWith(Cabecera) Then
                Resultado &= separador & v.Substring(Cabecera.Length)
                separador = vbCrLf
            End If
        Next

        Return Resultado
    End Function

    ''' <summary>
    ''' OID of the extension whose formatted text the type checks search for their listed OIDs.
    ''' </summary>
    Private Const sExtensionIOD_DirectivaCertificado As String = "2.5.29.32"

    ''' <summary>
    ''' Returns the first extension whose OID string equals sOID exactly, or Nothing when there is
    ''' none.
    ''' </summary>
    Private Shared Function X509ExtensionPorOID(ByVal Certif As X509Certificate2, ByVal sOID As String) As X509Extension

        Dim ExtsEnum As X509ExtensionEnumerator

        ExtsEnum = Certif.Extensions.GetEnumerator()

        Do While ExtsEnum.MoveNext

            Dim Extens As X509Extension = ExtsEnum.Current

            If Extens.Oid.Value = sOID Then
                Return Extens
            End If
        Loop

        Return Nothing
    End Function


    ''' <summary>
    ''' After trimming and upper-casing, the input must be nine characters long. Every X, Y and Z
    ''' among the first eight becomes 0, 1 and 2, the result is read as a number, and its remainder
    ''' mod 23 indexes the 23-letter string. The letter found there must equal the ninth character.
    ''' Any failure inside the Try, such as other letters in the first eight, gives False.
    ''' </summary>
    Private Shared Function VerificarNIF_PersonaFisica(ByVal sNIF As String) As Boolean

        sNIF = sNIF.Trim.ToUpper

        If sNIF.Length <> 9 Then Return False
        Dim v1, v2 As String
        Try
            Dim Caracteres As String = sNIF.Substring(0, 8).Replace("X", "0").Replace("Y", "1").Replace("Z", "2")
            Dim Tmp As Long = Convert.ToInt64(Caracteres)
            ' Example: "12345678" mod 23 is 14, so the ninth character must equal the letter at
            ' index 14.
            Dim Resto As Integer = CInt(Tmp Mod 23)
            v1 = "TRWAGMYFPDXBNJZSQVHLCKE".Substring(Resto, 1)
        Catch ex As Exception
            Return False
        End Try

        v2 = sNIF.Substring(8, 1)

        Return v2 = v1
    End Function


    ''' <summary>
    ''' Yields lazily, checking only dates, not keys or chains. The store is opened on the first
    ''' MoveNext and closed in the Finally when enumeration ends or the enumerator is disposed, so
    ''' callers must consume it with For Each or dispose it themselves.
    ''' </summary>
    Public Shared Iterator Function IterarActivosInstaladosMyStore() As System.Collections.Generic.IEnumerable(Of X509Certificate2)
        Dim CertStore As New X509Store(StoreName.My, StoreLocation.CurrentUser)
        CertStore.Open(OpenFlags.ReadOnly)
        Try

        '=== Sacamos la fecha AQUI y así evitamoslossegundos y milssegundso de la fecha
        Dim FechaAhora As DateTime = DateTime.Now

        Dim CertColl As X509Certificate2Collection
        CertColl = CertStore.Certificates

        Dim CertEnum As X509Certificate2Enumerator = CertColl.GetEnumerator

        Do While CertEnum.MoveNext

            ' Every certificate is compared with the single timestamp taken above. The bounds are
            ' inclusive, so a certificate whose NotAfter equals that instant is still yielded.
            Dim CertList As X509Certificate2 = CertEnum.Current

            '=== Revisamos que el certificado esté dentro de la vigencia.
            If FechaAhora > CertList.NotAfter OrElse FechaAhora < CertList.NotBefore Then Continue Do

            Yield CertList
        Loop
        Finally
            CertStore.Close()
        End Try

    End Function


    ''' <summary>
    ''' True only with a private key, the policy extension present, and one of the listed OID
    ''' strings found in the extension's multi-line formatted text. The search is a plain substring
    ''' test, so an entry matches wherever its text appears, including inside a longer OID. An empty
    ''' list gives False.
    ''' </summary>
    Private Shared Function CertificadoValidoConOID_DeLaLista(ByVal Certificado As X509Certificate2, ByVal OID_CertificadosDispositivos As List(Of String)) As Boolean
        If Certificado.HasPrivateKey = False Then Return False

        Dim ExtOID2 = X509ExtensionPorOID(Certificado, sExtensionIOD_DirectivaCertificado)

        If ExtOID2 Is Nothing Then
            Return False
        End If

        Dim sExtOID As String = ExtOID2.Format(True)

        For Each OID_Disp As String In OID_CertificadosDispositivos
            If sExtOID.Contains(OID_Disp) = True Then
                Return True
            End If
        Next

        Return False
    End Function


    ''' <summary>
    ''' Builds a chain with online revocation checking, which can reach the network, and writes the
    ''' policy settings, the status count, and each element's issuer, expiry, Verify result and
    ''' extension count to the console. Per-element status codes are printed only when the chain
    ''' reports more than one status.
    ''' </summary>
    Public Shared Sub InfoChain(ByVal Certif As X509Certificate2)
        Dim Chain As New X509Chain

        Chain.ChainPolicy.RevocationMode = X509RevocationMode.Online
        Chain.Build(Certif)

        Console.WriteLine("Chain Information")
        Console.WriteLine("Chain revocation flag: {0}", Chain.ChainPolicy.RevocationFlag)
        Console.WriteLine("Chain revocation mode: {0}", Chain.ChainPolicy.RevocationMode)
        Console.WriteLine("Chain verification flag: {0}", Chain.ChainPolicy.VerificationFlags)
        Console.WriteLine("Chain verification time: {0}", Chain.ChainPolicy.VerificationTime)
        Console.WriteLine("Chain status length: {0}", Chain.ChainStatus.Length)
        Console.WriteLine("Chain application policy count: {0}", Chain.ChainPolicy.ApplicationPolicy.Count)
        Console.WriteLine("Chain certificate policy count: {0} {1}", Chain.ChainPolicy.CertificatePolicy.Count, Environment.NewLine)

        'Output chain element information.
        Console.WriteLine("Chain Element Information")
        Console.WriteLine("Number of chain elements: {0}",
            Chain.ChainElements.Count)
        Console.WriteLine("Chain elements synchronized? {0} {1}", Chain.ChainElements.IsSynchronized, Environment.NewLine)

        'Output chain element information.
        For Each Element As X509ChainElement In Chain.ChainElements
            Console.WriteLine("Element issuer name: {0}", Element.Certificate.Issuer)
            Console.WriteLine("Element certificate valid until: {0}", Element.Certificate.NotAfter)
            Console.WriteLine(
                "Element certificate is valid: {0}", Element.Certificate.Verify())
            Console.WriteLine("Element error status length: {0}", Element.ChainElementStatus.Length)
            Console.WriteLine("Element information: {0}", Element.Information)
            Console.WriteLine("Number of element extensions: {0}{1}", Element.Certificate.Extensions.Count, Environment.NewLine)

            If Chain.ChainStatus.Length > 1 Then
                For intx As Integer = 0 To Element.ChainElementStatus.Length - 1
                    Console.WriteLine(CInt(Element.ChainElementStatus(intx).Status))
                    Console.WriteLine(Element.ChainElementStatus(intx).StatusInformation)
                Next intx
            End If
        Next

    End Sub

    ''' <summary>
    ''' Prints every extension's name and OID, plus details for four extension types. The Select
    ''' Case matches exact runtime types, so any other type, including a subclass of these, prints
    ''' only the header line.
    ''' </summary>
    Public Shared Sub InfoOID(ByVal Certif As X509Certificate2)

        Dim ExtsEnum = Certif.Extensions.GetEnumerator()

        Do While ExtsEnum.MoveNext
            Dim e As X509Extension = ExtsEnum.Current

            Console.WriteLine("==== EXTENSIÓN: " & e.Oid.FriendlyName & "(" & e.Oid.Value & ")")


            Select Case e.GetType
                Case GetType(X509KeyUsageExtension)
                    Console.WriteLine("X509KeyUsageExtension")
                    Dim Key = CType(e, X509KeyUsageExtension)
                    Console.WriteLine(CInt(Key.KeyUsages))
                Case GetType(X509BasicConstraintsExtension)
                    Console.WriteLine("X509BasicConstraintsExtension")
                    Dim Key = CType(e, X509BasicConstraintsExtension)
                    Console.WriteLine(Key.CertificateAuthority)
                    Console.WriteLine(Key.HasPathLengthConstraint)
                    Console.WriteLine(Key.PathLengthConstraint)
                Case GetType(X509SubjectKeyIdentifierExtension)
                    Console.WriteLine("X509SubjectKeyIdentifierExtension")
                    Dim Key = CType(e, X509SubjectKeyIdentifierExtension)
                    Console.WriteLine(Key.SubjectKeyIdentifier)
                Case GetType(X509EnhancedKeyUsageExtension)
                    Console.WriteLine("X509EnhancedKeyUsageExtension")
                    Dim Key = CType(e, X509EnhancedKeyUsageExtension)

                    Dim ColeccionOid As OidCollection = Key.EnhancedKeyUsages
                    Dim EnumeradorOid As OidEnumerator
                    EnumeradorOid = ColeccionOid.GetEnumerator()
                    Do While EnumeradorOid.MoveNext()
                        Dim OidActual As Oid = EnumeradorOid.Current
                        Console.WriteLine(OidActual.FriendlyName & "(" & OidActual.Value & ")")
                    Loop
            End Select

        Loop

    End Sub

End Class
