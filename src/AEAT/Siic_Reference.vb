' Declares XML-serializable enums for coded schema values, plus a class that finds a usable
' certificate for a tax ID and then probes a service endpoint with it. Inicializar must run first.
' It clears all state, walks the current user's personal certificate store, and keeps the first
' valid certificate whose type check returns the given NIF, together with a name taken from its
' subject. TestearCertificado then relies on that stored certificate and on the certificate type
' remembered by Inicializar.
Namespace SuministroFactEmitidas

''' <summary>
''' XmlEnum maps each member to a bare digit, so Item4 is written and read as "4". XML text other
''' than 3, 4 or 5 cannot be deserialized into this enum.
''' </summary>
<System.SerializableAttribute(), _
System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"), _
System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/SuministroInformacion.xsd")> _
Public Enum EstadoCuadreImputacionType

    <System.Xml.Serialization.XmlEnumAttribute("3")> _
    Item3

    <System.Xml.Serialization.XmlEnumAttribute("4")> _
    Item4

    <System.Xml.Serialization.XmlEnumAttribute("5")> _
    Item5
End Enum

''' <summary>
''' With no XmlEnum attributes, each member is serialized under its own name, so GB is written as
''' "GB".
''' </summary>
<System.SerializableAttribute(), _
System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"), _
System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/SuministroInformacion.xsd")> _
Public Enum CountryMiembroType
    DE
    AT
    BE
    BG
    CZ
    CY
    HR
    DK
    SK
    SI
    EE
    FI
    FR
    GR
    HU
    IE
    IT
    LV
    LT
    LU
    MT
    NL
    PL
    PT
    GB
    RO
    SE
End Enum

''' <summary>
''' The bracketed members such as [DO], [IN], [IS], [ME], [AS] and [TO] are escaped only because
''' they are Visual Basic keywords. They still serialize as plain DO, IN and so on.
''' </summary>
<System.SerializableAttribute(), _
System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"), _
System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/SuministroInformacion.xsd")> _
Public Enum CountryType2
    AF
    AL
    DE
    AD
    AO
    AI
    AQ
    AG
    SA
    DZ
    AR
    AM
    AW
    AU
    AT
    AZ
    BS
    BH
    BD
    BB
    BE
    BZ
    BJ
    BM
    BY
    BO
    BA
    BW
    BV
    BR
    BN
    BG
    BF
    BI
    BT
    CV
    KY
    KH
    CM
    CA
    CF
    CC
    CO
    KM
    CG
    CD
    CK
    KP
    KR
    CI
    CR
    HR
    CU
    TD
    CZ
    CL
    CN
    CY
    CW
    DK
    DM
    [DO]
    EC
    EG
    AE
    ER
    SK
    SI
    ES
    US
    EE
    ET
    FO
    PH
    FI
    FJ
    FR
    GA
    GM
    GE
    GS
    GH
    GI
    GD
    GR
    GL
    GU
    GT
    GG
    GN
    GQ
    GW
    GY
    HT
    HM
    HN
    HK
    HU
    [IN]
    ID
    IR
    IQ
    IE
    IM
    [IS]
    IL
    IT
    JM
    JP
    JE
    JO
    KZ
    KE
    KG
    KI
    KW
    LA
    LS
    LV
    LB
    LR
    LY
    LI
    LT
    LU
    XG
    MO
    MK
    MG
    MY
    MW
    MV
    ML
    MT
    FK
    MP
    MA
    MH
    MU
    MR
    YT
    UM
    MX
    FM
    MD
    MC
    MN
    [ME]
    MS
    MZ
    MM
    NA
    NR
    CX
    NP
    NI
    NE
    NG
    NU
    NF
    NO
    NC
    NZ
    IO
    OM
    NL
    BQ
    PK
    PW
    PA
    PG
    PY
    PE
    PN
    PF
    PL
    PT
    PR
    QA
    GB
    RW
    RO
    RU
    SB
    SV
    WS
    [AS]
    KN
    SM
    SX
    PM
    VC
    SH
    LC
    ST
    SN
    RS
    SC
    SL
    SG
    SY
    SO
    LK
    SZ
    ZA
    SD
    SS
    SE
    CH
    SR
    TH
    TW
    TZ
    TJ
    PS
    TF
    TL
    TG
    TK
    [TO]
    TT
    TN
    TC
    TM
    TR
    TV
    UA
    UG
    UY
    UZ
    VU
    VA
    VE
    VN
    VG
    VI
    WF
    YE
    DJ
    ZM
    ZW
    QU
    XB
    XU
    XN
End Enum

''' <summary>
''' Uses the same digit mapping as EstadoCuadreImputacionType but covers 1 to 5, so Item1 serializes
''' as "1".
''' </summary>
<System.SerializableAttribute(), _
System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"), _
System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/SuministroInformacion.xsd")> _
Public Enum EstadoCuadreType

    <System.Xml.Serialization.XmlEnumAttribute("1")> _
    Item1

    <System.Xml.Serialization.XmlEnumAttribute("2")> _
    Item2

    <System.Xml.Serialization.XmlEnumAttribute("3")> _
    Item3

    <System.Xml.Serialization.XmlEnumAttribute("4")> _
    Item4

    <System.Xml.Serialization.XmlEnumAttribute("5")> _
    Item5
End Enum

''' <summary>
''' Serialized by member name, so R3 appears in the XML as "R3".
''' </summary>
<System.SerializableAttribute(), _
System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"), _
System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/SuministroInformacion.xsd")> _
Public Enum ClaveTipoFacturaType
    F1
    F2
    R1
    R2
    R3
    R4
    R5
    F3
    F4
    F5
    F6
    LC
End Enum

End Namespace


''' <summary>
''' Holds the result of one certificate lookup. Every public property is read-only, so only calling
''' Inicializar again changes NIF, name or certificate.
''' </summary>
Public Class SII_Identificacion

    Private _NIF As String
    Private _NombreEmpresa As String
    Private _Certificado As System.Security.Cryptography.X509Certificates.X509Certificate2
    ''' <summary>
    ''' Kept from the last Inicializar call, even a failed one. TestearCertificado uses it to choose
    ''' the service endpoint.
    ''' </summary>
    Private _TipoCertificado As SII_Convertir.TipoCertificadoDigital

    ''' <summary>
    ''' Calls Inicializar with an empty NIF, which returns False before the store is opened. This
    ''' leaves the fields empty and the type set to Normal.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Call Inicializar("", SII_Convertir.TipoCertificadoDigital.Normal)
    End Sub

    Public ReadOnly Property NIF As String
        Get
            Return _NIF
        End Get
    End Property

    Public ReadOnly Property NombreEmpresa As String
        Get
            Return _NombreEmpresa
        End Get
    End Property

    Public ReadOnly Property Certificado As System.Security.Cryptography.X509Certificates.X509Certificate2
        Get
            Return _Certificado
        End Get
    End Property

    Public Function Inicializar(sNIF As String, TipoCertificado As SII_Convertir.TipoCertificadoDigital) As Boolean
        ' Fields are reset before any check, so a lookup that finds nothing leaves Certificado as
        ' Nothing and NombreEmpresa empty rather than keeping an earlier match.
        _NIF = sNIF
        _NombreEmpresa = ""
        _Certificado = Nothing
        _TipoCertificado = TipoCertificado

        ' A null or empty NIF fails at once without opening the store.
        If (sNIF Is Nothing OrElse sNIF = "") Then
            Return False
        Else
            Dim stCerts As System.Security.Cryptography.X509Certificates.X509Store
            Dim FechaActual As DateTime

            ' The Finally below closes the store even when a Return inside the loop exits early.
            stCerts = New System.Security.Cryptography.X509Certificates.X509Store(Security.Cryptography.X509Certificates.StoreName.My, Security.Cryptography.X509Certificates.StoreLocation.CurrentUser)
            stCerts.Open(Security.Cryptography.X509Certificates.OpenFlags.ReadOnly)
            Try
            FechaActual = Date.Now

            For Each certificado As System.Security.Cryptography.X509Certificates.X509Certificate2 In stCerts.Certificates
                ' A certificate qualifies only if it has a private key and the current time lies
                ' inside its validity window. Both bounds are inclusive.
                If (certificado.HasPrivateKey = True) AndAlso (FechaActual <= certificado.NotAfter) AndAlso (FechaActual >= certificado.NotBefore) Then
                    ' The first qualifying certificate in store order wins. A TipoCertificado
                    ' other than Normal or Sello matches nothing, so the function falls through to
                    ' False.
                    Select Case TipoCertificado
                        Case SII_Convertir.TipoCertificadoDigital.Normal
                            ' For Normal the three checks run in this fixed order, so a
                            ' certificate the representative check accepts is taken as that kind
                            ' even if a later check would also accept it. Its name comes from O=,
                            ' while the other two kinds use surname plus given name.
                            If EsCertificadoRepresentantePersonaJuridica(sNIF, certificado) = True Then
                                _Certificado = certificado
                                _NombreEmpresa = ExtraerInfoSubjectCertificado("O=", certificado.Subject)
                                Return True
                            ElseIf EsCertificadoAutonomo(sNIF, certificado) = True Then
                                _Certificado = certificado
                                ' A subject containing "SN=GARCIA, G=ANA" gives "GARCIA ANA". If
                                ' either field is absent, that part is empty and a stray space
                                ' remains.
                                _NombreEmpresa = ExtraerInfoSubjectCertificado("SN=", certificado.Subject) & " " & ExtraerInfoSubjectCertificado("G=", certificado.Subject)
                                Return True
                            ElseIf EsCertificadoPersonaFisica(sNIF, certificado) = True Then
                                _Certificado = certificado
                                _NombreEmpresa = ExtraerInfoSubjectCertificado("SN=", certificado.Subject) & " " & ExtraerInfoSubjectCertificado("G=", certificado.Subject)
                                Return True
                            End If
                        Case SII_Convertir.TipoCertificadoDigital.Sello
                            If EsCertificadoSelloEmpresa(sNIF, certificado) = True Then
                                _Certificado = certificado
                                _NombreEmpresa = ExtraerInfoSubjectCertificado("O=", certificado.Subject)
                                Return True
                            End If
                    End Select
                End If
            Next
            Finally
                stCerts.Close()
            End Try
            Return False
        End If
    End Function

    ''' <summary>
    ''' Sends two allowed OIDs to the external checker. The certificate is accepted only when the
    ''' check succeeds and the string it returns equals sNIF under the = comparison.
    ''' </summary>
    Private Function EsCertificadoRepresentantePersonaJuridica(sNIF As String, Certif As System.Security.Cryptography.X509Certificates.X509Certificate2) As Boolean
        Dim lstOIDsPermitidos As List(Of String)
        Dim Resultado As (Boolean, String)

        lstOIDsPermitidos = New List(Of String) From {
            "2.16.724.1.3.5.8",
            "2.16.724.1.3.5.9"
        }
        Resultado = ControlFiscal.UtilsCertificados.CertificadoDeRepresentantePersonaJuridica_Check(Certif, lstOIDsPermitidos)

        If Resultado.Item1 AndAlso Resultado.Item2 = sNIF Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Follows the same pattern with one OID and the seal checker. It is the only check used when
    ''' the type is Sello.
    ''' </summary>
    Private Function EsCertificadoSelloEmpresa(sNIF As String, Certif As System.Security.Cryptography.X509Certificates.X509Certificate2) As Boolean
        Dim lstOIDsPermitidos As List(Of String)
        Dim Resultado As (Boolean, String)

        lstOIDsPermitidos = New List(Of String) From {
            "0.4.0.194112.1.1"
        }
        Resultado = ControlFiscal.UtilsCertificados.CertificadoDeSelloDeEmpresa_Check(Certif, lstOIDsPermitidos)

        If Resultado.Item1 AndAlso Resultado.Item2 = sNIF Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Follows the same pattern with the self-employed checker and is tried second for Normal.
    ''' </summary>
    Private Function EsCertificadoAutonomo(sNIF As String, Certif As System.Security.Cryptography.X509Certificates.X509Certificate2) As Boolean
        Dim lstOIDsPermitidos As List(Of String)
        Dim Resultado As (Boolean, String)

        lstOIDsPermitidos = New List(Of String) From {
            "1.3.6.1.4.1.14777.5.2.7.2",
            "1.3.6.1.4.1.14777.105.2.7.2"
        }
        Resultado = ControlFiscal.UtilsCertificados.CertificadoDeAutonomo_Check(Certif, lstOIDsPermitidos)

        If Resultado.Item1 AndAlso Resultado.Item2 = sNIF Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Follows the same pattern with the individual checker. It is tried last, so it decides only
    ''' certificates the two earlier checks rejected.
    ''' </summary>
    Private Function EsCertificadoPersonaFisica(sNIF As String, Certif As System.Security.Cryptography.X509Certificates.X509Certificate2) As Boolean
        Dim lstOIDsPermitidos As List(Of String)
        Dim Resultado As (Boolean, String)

        lstOIDsPermitidos = New List(Of String) From {
            "1.3.6.1.4.1.14777.2.18.1",
            "1.3.6.1.4.1.14777.102.18.1"
        }
        Resultado = ControlFiscal.UtilsCertificados.CertificadoDePersonaFisica_Check(Certif, lstOIDsPermitidos)

        If Resultado.Item1 AndAlso Resultado.Item2 = sNIF Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Returns False with no network call when no certificate is stored. Otherwise it requests the
    ''' endpoint chosen by the remembered type, presenting the certificate, and judges only by
    ''' whether the body text contains "401".
    ''' </summary>
    Public Function TestearCertificado() As Boolean
        If _Certificado Is Nothing Then
            Return False
        Else
            Dim URLAddress = SII_Factory.GetServiceEndpoint(True, _TipoCertificado).Uri
            Dim Peticion As System.Net.WebRequest
            Dim RequestHTTP As System.Net.HttpWebRequest
            Dim Respuesta As System.IO.Stream
            Dim nMaxCaracteres As Integer = 50000
            ' 0 To nMaxCaracteres allocates 50001 bytes, but the loop fills at most 50000, so at
            ' least one trailing zero byte always remains.
            Dim bData As Byte() = New Byte(0 To nMaxCaracteres) {}
            Dim i As Integer

            Peticion = System.Net.WebRequest.Create(URLAddress)
            RequestHTTP = CType(Peticion, System.Net.HttpWebRequest)
            RequestHTTP.UserAgent = ".NET Framework Example Client"
            RequestHTTP.ClientCertificates.Add(_Certificado)
            ' GetResponse throws on transport failures and HTTP error statuses. With no Catch,
            ' those exceptions reach the caller instead of producing False.
            Using RespuestaWeb As System.Net.WebResponse = Peticion.GetResponse
            Respuesta = RespuestaWeb.GetResponseStream

            ' Reads one byte per call until the stream ends or 50000 bytes are read, so a "401"
            ' beyond that point is never seen.
            For i = 0 To (nMaxCaracteres - 1) Step 1
                If Respuesta.Read(bData, i, 1) <= 0 Then Exit For
            Next
            End Using

            ' Decodes the whole buffer, unused zero bytes included. Any body without "401", even
            ' an empty one, counts as success.
            If System.Text.Encoding.UTF8.GetString(bData).Contains("401") Then
                Return False
            Else
                Return True
            End If
        End If
    End Function

    ''' <summary>
    ''' Splits the subject on commas, trims each part and returns the rest of the first part
    ''' starting with Cabecera, or "" if none does. For example, "CN=X, O=EMPRESA SL, C=ES" with
    ''' "O=" returns "EMPRESA SL".
    ''' </summary>
    Private Function ExtraerInfoSubjectCertificado(Cabecera As String, Subject As String) As String
        For Each Campo In Subject.Split(New Char() {","c}, StringSplitOptions.RemoveEmptyEntries)
            Campo = Campo.Trim
            If Campo.StartsWith(Cabecera) = True Then
                Return Campo.Substring(Cabecera.Length)
            End If
        Next
        Return ""
    End Function

End Class
