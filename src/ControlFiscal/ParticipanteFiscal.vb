''' <summary>
''' Holds one party identifier. After Asignar, at most one of ValorID and ValorID_Error is
''' non-empty, and T07_NoCensado leaves both empty.
''' </summary>
Public Class ParticipanteFiscal
    Public Enum EnumTipoID As Integer
        T00_NoAsignado
        T01_NIF
        T02_NIF_IVA
        T03_Pasaporte
        T04_IDEnPaisResidencia
        T05_CertificadoResidencia
        T06_OtroDocumentoProbatorio
        T07_NoCensado
    End Enum
    Private _TipoID As EnumTipoID = EnumTipoID.T00_NoAsignado
    Private _ValorID As String ' Solo contiene si son caracteres correctos
    Private _ValorID_Error As String ' Valor id con incorrecciones por nuestra parte
    Private _TipoPresentador As EnumeracionesFiscales.TipoPresentador
    Private _IsoPaisIso2Letras As String
    ''' <summary>
    ''' classifica un documento en su correspondiente tipo usando el codigo de tipo_documento del cliente
    ''' </summary>
    ''' <param name="Codigo">codigo de clasificacion</param>
    ''' <returns>el tipo de documento correspondiente</returns>
    Public Shared Function TipoDocumento_ClienteToEnumTipoID(Codigo As Integer) As EnumTipoID
        ' Codes 0 to 6 map in order. Code 7 and any other value give T00_NoAsignado, so
        ' T07_NoCensado is never produced from a client code.
        Select Case Codigo
            Case 0 : Return EnumTipoID.T00_NoAsignado
            Case 1 : Return EnumTipoID.T01_NIF
            Case 2 : Return EnumTipoID.T02_NIF_IVA
            Case 3 : Return EnumTipoID.T03_Pasaporte
            Case 4 : Return EnumTipoID.T04_IDEnPaisResidencia
            Case 5 : Return EnumTipoID.T05_CertificadoResidencia
            Case 6 : Return EnumTipoID.T06_OtroDocumentoProbatorio
            Case Else : Return EnumTipoID.T00_NoAsignado
        End Select
    End Function
    ''' <summary>
    ''' constructor que asigna un identificador y si se corresponde con NIF o no
    ''' </summary>
    ''' <param name="sIdentificador">valor del identificador en bruto</param>
    Public Sub New(sIdentificador As String, Identificacion As EnumTipoID, IsoPaisNumerico As Integer)
        Asignar(sIdentificador, Identificacion, IsoPaisNumerico)
    End Sub
    ''' <summary>
    ''' constructor sin datos, necesita asignación
    ''' </summary>
    Public Sub New()
        Asignar("", EnumTipoID.T00_NoAsignado, 0)
    End Sub
    ''' <summary>
    ''' asigna un identificador  nuevo y actualiza el interior del objeto
    ''' </summary>
    ''' <param name="sIdentificador">identificador en bruto tal como se indica en el programa</param>
    ''' <param name="Tipo">tipo interno de identificador</param>
    ''' <param name="IsoPaisNumerico">codigo del pais asociado informado por la tabla país</param>
    Public Sub Asignar(sIdentificador As String, Tipo As EnumTipoID, IsoPaisNumerico As Integer)
        Dim Corregido As String

        ' Nothing is treated as an empty string. Trimming here means error texts keep the trimmed
        ' raw value.
        If sIdentificador Is Nothing Then sIdentificador = String.Empty Else sIdentificador = sIdentificador.Trim

        _TipoID = Tipo
        ' This is the default for every type. Only the NIF branches replace it, even when the
        ' check fails.
        _TipoPresentador = EnumeracionesFiscales.TipoPresentador.PersonaFisica
        _IsoPaisIso2Letras = Paises.GetCodigoIso2C_DesdeIsoNumerico(IsoPaisNumerico, 724) ' Por defecto España

        Select Case _TipoID
            Case EnumTipoID.T00_NoAsignado
                _ValorID = ""
                _ValorID_Error = "NO ASIGNADO"


            Case EnumTipoID.T01_NIF
                ' Separators are removed before validation, and the stored value is the normalized
                ' form. For example, "12345678-z" becomes "12345678Z".
                Corregido = sIdentificador.Trim.ToUpper.Replace("-", "").Replace("_", "").Replace(" ", "")
                With _EsNIFcorrecto(Corregido)
                    _TipoPresentador = .Item2 ' Tipo de presentador
                    If .Item1 Then
                        _ValorID = Corregido
                        _ValorID_Error = ""
                    Else
                        _ValorID = ""
                        _ValorID_Error = sIdentificador
                    End If
                End With
            Case EnumTipoID.T02_NIF_IVA
                Corregido = sIdentificador.Trim.ToUpper.Replace("-", "").Replace("_", "").Replace(" ", "")
                ' The foreign VAT check accepts any string, so the normalized text is always
                ' stored and the party is marked PersonaJuridica.
                With _EsNIF_IVAExtranjeroCorrecto(Corregido)
                    _TipoPresentador = .Item2 ' Tipo de presentador
                    If .Item1 Then
                        _ValorID = Corregido
                        _ValorID_Error = ""
                    Else
                        _ValorID = ""
                        _ValorID_Error = sIdentificador
                    End If
                End With

            Case EnumTipoID.T03_Pasaporte, EnumTipoID.T04_IDEnPaisResidencia, EnumTipoID.T05_CertificadoResidencia, EnumTipoID.T06_OtroDocumentoProbatorio
                ' Pasaporte, ID en pais de residencia, certificado de residencia, otro documento probatorio
                If Not String.IsNullOrEmpty(sIdentificador) Then
                    _ValorID = sIdentificador
                    _ValorID_Error = ""
                Else
                    _ValorID = ""
                    _ValorID_Error = "(VACÍA)"
                End If
            Case EnumTipoID.T07_NoCensado
                _ValorID = ""
                _ValorID_Error = ""
        End Select
        ' This runs after the type branch and overrides it. For Spain, every type except NIF and
        ' passport clears ValorID, including T00 and T07, and replaces the error text.
        If _IsoPaisIso2Letras = "ES" Then ' CASO ESPECIAL: SI ES ES DE ESPAÑA: SOLO PERMITIMOS UN NIF O UN Pasaporte
            If Tipo <> EnumTipoID.T01_NIF AndAlso Tipo <> EnumTipoID.T03_Pasaporte Then
                _ValorID = ""
                _ValorID_Error = "Código de país incorrecto: solo puede ser ES en un NIF o en un pasaporte"
            End If
        End If
    End Sub

    ''' <summary>
    ''' asigna a partir de un código de la tabla de tipo de documento de cliente
    ''' </summary>
    ''' <param name="sIdentificador">numero/letras identificativas sin codificar</param>
    ''' <param name="TipoDocumento_Cliente">el código de documento en la tabla de clientes</param>
    ''' <param name="IsoPaisNumerico">codigo iso numerico del pais</param>
    Public Sub AsignarDesdeTipoDocumento_Cliente(sIdentificador As String, TipoDocumento_Cliente As Decimal, IsoPaisNumerico As Integer)
        Dim TipoDocumento As EnumTipoID = TipoDocumento_ClienteToEnumTipoID(TipoDocumento_Cliente)
        Asignar(sIdentificador, TipoDocumento, IsoPaisNumerico)
    End Sub

    Public ReadOnly Property TipoID As EnumTipoID
        Get
            Return _TipoID
        End Get
    End Property
    Public ReadOnly Property ValorID As String
        Get
            Return _ValorID
        End Get
    End Property
    Public ReadOnly Property ValorID_Error As String
        Get
            Return _ValorID_Error
        End Get
    End Property
    Public Function TipoPresentador() As EnumeracionesFiscales.TipoPresentador
        Return _TipoPresentador
    End Function
    Public ReadOnly Property IsoPaisIso2Letras As String
        Get
            Return _IsoPaisIso2Letras
        End Get
    End Property
    ''' <summary>
    ''' No format is checked, so a value such as "BE123456" is accepted as it stands.
    ''' </summary>
    Private Function _EsNIF_IVAExtranjeroCorrecto(sNIF_IVA As String) As (Boolean, EnumeracionesFiscales.TipoPresentador)
        ' El NIF_IVA extranjero puede ser de 9 digitos (para ES), pero el NIF_IVA no? 'Puede ser igual, abreviatura del pais de 2 letras seguido del numero interno del pais
        'Pero claro, necesito que acepte por ejemplo: BE123456; 2 letras + valor
        ' Asi que no hay manera de verificar si es correcto o no, solo genero la salida correcta
        Return (True, EnumeracionesFiscales.TipoPresentador.PersonaJuridica)
    End Function
    ''' <summary>
    ''' verifica que el NIF-IVA nacional es correcto
    ''' </summary>
    ''' <param name="sNIF_IVA">identificador al que pertenece</param>
    ''' <returns></returns>
    Private Function _EsNIF_IVA_NacionalCorrecto(sNIF_IVA As String) As (Boolean, EnumeracionesFiscales.TipoPresentador)
        If sNIF_IVA.Length <> 11 Then Return (False, EnumeracionesFiscales.TipoPresentador.PersonaFisica)
        If Not sNIF_IVA.StartsWith("ES") Then Return (False, EnumeracionesFiscales.TipoPresentador.PersonaFisica)
        ' Tengo valor correcto, ahora proceso el NIF-IVA

        Dim sNIF = sNIF_IVA.Substring(2)

        Return _EsNIFcorrecto(sNIF)
    End Function


    ''' <summary>
    ''' verifica que el nif es correcto, con longitud de 9 caracteres
    ''' </summary>
    ''' <param name="sNIF">cadena que contiene el NIF a verificar</param>
    ''' <returns>un valor que indica si es correcto o no</returns>
    Private Function _EsNIFcorrecto(sNIF As String) As (Boolean, EnumeracionesFiscales.TipoPresentador)
        ' The initial letter picks both the algorithm and the presenter type. The type is returned
        ' even when the check character fails.
        If sNIF.Length <> 9 Then Return (False, EnumeracionesFiscales.TipoPresentador.PersonaFisica)
        ' tenemos un valor correcto, ahora verificamos
        If _EsPersonaJuridica(sNIF) Then
            Return (_VerificarNIF_PersonaJuridica(sNIF), EnumeracionesFiscales.TipoPresentador.PersonaJuridica)
        Else
            Return (_VerificarNIF_PersonaFisica(sNIF), EnumeracionesFiscales.TipoPresentador.PersonaFisica)

        End If

    End Function

    Private Function _VerificarNIF_PersonaFisica(sNIF As String) As Boolean

        sNIF = sNIF.Trim.ToUpper
        If sNIF.Length <> 9 Then Return False   ' tiene que ser de longitud 9

        Dim sal As String
        Dim s As String
        Dim sNumPart As String
        Dim lNumPart As Long
        Dim nPosLetraVerificador As Integer

        Try

            ' The first 8 characters are the number and the 9th is the check letter.
            sNumPart = sNIF.Substring(0, 8)

            ' Leading X, Y or Z maps to 0, 1 or 2, so "Y1234567" becomes 11234567. Any other
            ' letter left in the string makes ToInt64 throw, which returns False.
            If sNumPart.StartsWith("X") Then sNumPart = "0" & sNumPart.Substring(1)
            If sNumPart.StartsWith("Y") Then sNumPart = "1" & sNumPart.Substring(1)
            If sNumPart.StartsWith("Z") Then sNumPart = "2" & sNumPart.Substring(1)

            lNumPart = Convert.ToInt64(sNumPart)

            ' The remainder 0 to 22 indexes the letter table. For example, 12345678 Mod 23 = 14,
            ' giving "Z", so 12345678Z passes.
            nPosLetraVerificador = CInt(lNumPart Mod 23)

            s = "TRWAGMYFPDXBNJZSQVHLCKE"

            sal = s.Substring(nPosLetraVerificador, 1)

        Catch ex As Exception
            Return False
        End Try

        Dim sLetraRecibida = sNIF.Substring(8, 1)

        Return sLetraRecibida = sal

    End Function

    ''' <summary>
    ''' verifica que el parámetro que se pasa es un cif español, tanto nif normal, como letra seguida de digitos.
    ''' </summary>
    ''' <param name="sCIF">cadena que contiene el valor a verificar</param>
    ''' <returns>True si el valor es correcto de acuerrdo con el algoritmo de verificación de cif</returns>
    Private Function _VerificarNIF_PersonaJuridica(sCIF As String) As Boolean

        If String.IsNullOrEmpty(sCIF) Then Return False

        sCIF = sCIF.Trim.ToUpper
        If sCIF.Length <> 9 Then Return False   ' tiene que ser de longitud 9

        ' This uses the same letter list as _EsPersonaJuridica, so nP = -1 below cannot occur
        ' unless the two lists diverge.
        If Not _EsPersonaJuridica(sCIF) Then Return False   ' si la inicial no corresponde a persona juridica tb. no pasa la prueba

        Dim sLetra = sCIF.Substring(0, 1)  ' puede ser valor alfabético
        Dim p = "ABCDEFGHJNPQRSUVW"

        Dim nP = p.IndexOf(sLetra)
        If nP = -1 Then Return False  ' error: no hay letra como debe de ser

        Dim bSoloLetra, bSoloNumero As New Boolean

        ' N, P, Q, R, S and W need a letter check character. A, B, E and H need a digit. Other
        ' initials accept either.
        Select Case sLetra  ' tenemos las excepciones que solo aceptan letra y las que solo aceptan numero

            Case "N", "P", "Q", "R", "S", "W"
                bSoloLetra = True

            Case "A", "B", "E", "H"
                bSoloNumero = True

            Case Else
                ' intenta todas las posibilidades
                bSoloLetra = True
                bSoloNumero = True

        End Select

        ' Positions 1 to 7 must be digits. Any other character makes CInt throw, and the function
        ' returns False.
        Dim nValor1, nValor2, nValor3, nValor4, nValor5, nValor6, nValor7 As Integer

        Try
            nValor1 = CInt(sCIF.Substring(1, 1))
            nValor2 = CInt(sCIF.Substring(2, 1))
            nValor3 = CInt(sCIF.Substring(3, 1))
            nValor4 = CInt(sCIF.Substring(4, 1))
            nValor5 = CInt(sCIF.Substring(5, 1))
            nValor6 = CInt(sCIF.Substring(6, 1))
            nValor7 = CInt(sCIF.Substring(7, 1))

            'sumar los dos digitos mas dos veces la suma de los dos restantes.

            Dim n0 = nValor2 + nValor4 + nValor6

            Dim nPar1, nPar2, nPar3, nPar4 As Integer

            ' Odd positions are doubled and their digits summed, and even positions are added. For
            ' A58818501: n0 = 8+1+5 = 14 and n1 = 1+7+7+0 = 15, so n2 = 29 and n4 = 1, and "1"
            ' matches.
            nPar1 = SumaDigitosNumero(nValor1 * 2)
            nPar2 = SumaDigitosNumero(nValor3 * 2)
            nPar3 = SumaDigitosNumero(nValor5 * 2)
            nPar4 = SumaDigitosNumero(nValor7 * 2)

            Dim n1 = nPar1 + nPar2 + nPar3 + nPar4

            Dim n2 = n0 + n1

            Dim n3 = n2 Mod 10

            ' n4 stays in 0 to 9, because a sum ending in 0 gives 0 rather than 10.
            Dim n4 As Integer = 0
            If n3 > 0 Then
                n4 = 10 - n3
            End If

            Dim sVerif = sCIF.Substring(8, 1)

            If bSoloNumero Then
                Dim s2 = n4.ToString

                If sVerif = s2 Then
                    Return True
                End If
            End If

            If bSoloLetra Then
                Dim s2 As String = ""
                ' The letter form maps 0 to J and 1 to 9 to A through I.
                Select Case n4
                    Case 0
                        s2 = "J"
                    Case 1
                        s2 = "A"
                    Case 2
                        s2 = "B"
                    Case 3
                        s2 = "C"
                    Case 4
                        s2 = "D"
                    Case 5
                        s2 = "E"
                    Case 6
                        s2 = "F"
                    Case 7
                        s2 = "G"
                    Case 8
                        s2 = "H"
                    Case 9
                        s2 = "I"
                End Select

                If sVerif = s2 Then
                    Return True
                End If
            End If

            Return False

        Catch ex As Exception
            Return False
        End Try

    End Function


    ''' <summary>
    ''' cadena de entrada que puede ser un CIF o un NIF, tanto NIF alfanumerico como NIF
    ''' </summary>
    ''' <param name="sNIF">Cadena con NIF a verificar</param>
    ''' <returns>si ES persona juridica</returns>
    Private Function _EsPersonaJuridica(sNIF As String) As Boolean
        If String.IsNullOrEmpty(sNIF) Then Return False
        Dim sLetra = sNIF.Trim.ToUpper.Substring(0, 1)
        Dim p = "ABCDEFGHJNPQRSUVW"
        Dim nP = p.IndexOf(sLetra)
        If nP < 0 Then
            Return False ' no coincide la inicial, no es empresa
        Else
            Return True ' es empresa
        End If
    End Function

    ''' <summary>
    ''' sumar cada digito de un numero
    ''' </summary>
    ''' <param name="nIn">numero de entrada</param>
    ''' <returns>la suma de cada digito del numero de entrada</returns>
    Private Function SumaDigitosNumero(nIn As Integer) As Integer
        Dim nSum = 0
        ' Inputs here are 0 to 18, each a digit doubled. For example, 16 gives 1 + 6 = 7.
        nIn = Math.Abs(nIn)
        Do Until nIn <= 0
            nSum += nIn Mod 10
            nIn = nIn \ 10
        Loop
        Return nSum
    End Function
End Class
