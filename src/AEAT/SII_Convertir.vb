' Translates between the application's own enums, integers and strings and the types of
' AEAT.SuministroFactEmitidas that describe issued invoices, and formats text, amounts and dates
' in the shapes those records take. Several conversions come in pairs: one Modo... or ...ToInteger
' function goes toward the service or stored value, and a partner comes back. Every Select Case
' here ends in a Case Else that returns a fixed member instead of throwing, so an unmapped value
' quietly becomes that member. The DameLista... functions return integer-keyed texts whose keys
' equal the numeric values of the matching enums, so a chosen key can be cast back to the enum and
' passed to the converters. Country lookups go to Paises, and InformacionContraparte combines the
' document-type and country helpers into one summary line for an invoice row.
Imports System.Globalization
Imports ControlFiscal

''' <summary>
''' Every member is Shared or a nested enum and the class declares no fields, so no instance is
''' needed and calls share no state and can come in any order.
''' </summary>
Public Class SII_Convertir

    ''' <summary>
    ''' The members take implicit values 0 and 1, which are the same integers that
    ''' CertificadoDigitalToInteger writes and CertificadoDigitalToEnum reads.
    ''' </summary>
    Public Enum TipoCertificadoDigital
        Normal
        Sello
    End Enum
    ''' <summary>
    ''' Any value outside the enum, such as one made by casting an arbitrary integer, falls to Case
    ''' Else and becomes 0, the code for Normal.
    ''' </summary>
    Public Shared Function CertificadoDigitalToInteger(CD As TipoCertificadoDigital) As Integer
        Select Case CD
            Case TipoCertificadoDigital.Normal : Return 0
            Case TipoCertificadoDigital.Sello : Return 1
            Case Else
                Return 0
        End Select
    End Function
    ''' <summary>
    ''' This is the inverse of CertificadoDigitalToInteger. Unknown integers such as 2 or -1 come
    ''' back as Normal, so a missing or out-of-range stored value reads as Normal.
    ''' </summary>
    Public Shared Function CertificadoDigitalToEnum(CD As Integer) As TipoCertificadoDigital
        Select Case CD
            Case 0 : Return TipoCertificadoDigital.Normal
            Case 1 : Return TipoCertificadoDigital.Sello
            Case Else
                Return TipoCertificadoDigital.Normal
        End Select
    End Function
    ''' <summary>
    ''' Keys 0 and 1 match what CertificadoDigitalToEnum accepts, so the key of a chosen entry can
    ''' be passed straight to it.
    ''' </summary>
    Public Shared Function DameListaTiposCertificado() As List(Of KeyValuePair(Of Integer, String))
        Dim Lista As New List(Of KeyValuePair(Of Integer, String))

        _AddItemLista(Lista, 0, "Certificado Normal")
        _AddItemLista(Lista, 1, "Certificado de Sello")

        Return Lista
    End Function

    '########################################################################################################################
    '########################################################################################################################
    '########################################################################################################################
    Public Shared Function CadenaMaxlength(sIn As String, MaxLength As Integer) As String
        ' Nothing becomes an empty string, so the result is never Nothing and callers can chain
        ' this onto unset fields without checking.
        If sIn Is Nothing Then Return ""
        ' When used together with CadenaCodificada, each "&" grows by four characters after
        ' encoding, and cutting after encoding can split an entity such as "&amp;".
        If sIn.Length > MaxLength Then
            ' The cut counts UTF-16 code units, so "ABCDEF" with MaxLength 4 gives "ABCD".
            ' MaxLength must not be negative, because a negative value passes the comparison and
            ' Substring then throws ArgumentOutOfRangeException.
            sIn = sIn.Substring(0, MaxLength)
        End If
        Return sIn
    End Function
    ''' <summary>
    ''' Like CadenaMaxlength, this maps Nothing to "" so the two can be chained without a null check
    ''' in between. For example, "A&amp;B&lt;C" becomes "A&amp;amp;B&amp;lt;C".
    ''' </summary>
    Public Shared Function CadenaCodificada(sIn As String) As String
        If sIn Is Nothing Then Return ""
        ' "&" must be replaced first; done after "<", the "&" inside "&lt;" would become
        ' "&amp;lt;". Only these two characters are escaped, since quotes and ">" may stand
        ' literally in XML element text.
        Return sIn.Replace("&", "&amp;").Replace("<", "&lt;")
    End Function
    '########################################################################################################################
    '########################################################################################################################
    '########################################################################################################################
    Public Shared Function NumeroToString(valor As Decimal, numDec As Integer) As String
        ' Negative decimal counts are clamped to 0 because Math.Round rejects them. Math.Round
        ' also accepts no more than 28 decimals, so callers must stay at or below that.
        numDec = Math.Max(0, numDec)
        ' This builds a custom format with exactly numDec zeros after the point, so trailing zeros
        ' are kept and at least one integer digit always appears. For example, numDec 2 gives
        ' "0.00", so 5 prints as "5.00" and 0.5 as "0.50".
        Dim minimo As String = "0." & New String("0"c, numDec)
        ' Rounding first with AwayFromZero fixes the midpoint rule, so 2.345 with 2 decimals
        ' becomes 2.35 and -2.345 becomes -2.35. String.Format uses the current culture, which may
        ' write a comma as the decimal separator. The format has no group separator, so that comma
        ' is the only one possible, and Replace turns it into a point, as in "2,35" to "2.35".
        Return String.Format("{0:" & minimo & "}", Math.Round(valor, numDec, MidpointRounding.AwayFromZero)).Replace(",", ".")
    End Function
    ''' <summary>
    ''' Returns ValorSiError (0 unless given) both for Nothing or "" and for text that does not
    ''' parse. Whitespace-only text reaches the parser, fails there and gets the same default.
    ''' </summary>
    Public Shared Function NumeroFromString(sNum As String, Optional ValorSiError As Decimal = 0) As Decimal
        Dim Valor As Decimal
        If sNum Is Nothing OrElse sNum = "" Then Return ValorSiError
        ' Either "." or "," is accepted as the decimal mark because _TryParseBdp normalizes both,
        ' so "12.5" and "12,5" both give 12.5 whatever the current culture.
        If _TryParseBdp(sNum, Valor) Then
            Return Valor
        Else
            Return ValorSiError
        End If
    End Function
    ''' <summary>
    ''' Every "." and "," is rewritten to the current culture's decimal separator before parsing
    ''' with that culture, so the caller's choice of mark stops mattering. Text holding both marks,
    ''' such as "1.234,5", ends up with two decimal separators and fails to parse, which
    ''' NumeroFromString turns into ValorSiError.
    ''' </summary>
    Private Shared Function _TryParseBdp(sNum As String, ByRef Result As Decimal) As Boolean
        If Not sNum Is Nothing AndAlso sNum <> "" Then
            ' The separator is read on each call, so a change to the thread's CurrentCulture
            ' affects the next parse.
            Dim sDec As String = CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator
            sNum = sNum.Replace(".", sDec)
            sNum = sNum.Replace(",", sDec)
        End If
        ' Decimal.TryParse sets Result to 0 when it fails, including for Nothing, so the guard
        ' above only skips the replacements and does not change the outcome for empty input.
        Return Decimal.TryParse(sNum, Result)
    End Function

    '########################################################################################################################
    '########################################################################################################################
    '########################################################################################################################
    Public Shared Function FechaToString(Fecha As Date) As String
        ' Writes a two-digit day, two-digit month and four-digit year separated by hyphens, which
        ' is the layout FechaFromString reads back. The time of day is dropped.
        Return Fecha.ToString("dd-MM-yyyy")
    End Function
    ''' <summary>
    ''' Requires exactly that layout. Any other text throws FormatException and Nothing throws
    ''' ArgumentNullException, so callers must validate or catch. The parsed value has
    ''' DateTimeKind.Unspecified.
    ''' </summary>
    Public Shared Function FechaFromString(sFecha As String) As Date
        Return Date.ParseExact(sFecha, "dd-MM-yyyy", CultureInfo.InvariantCulture)
    End Function
    ''' <summary>
    ''' Uses the same day layout followed by a space and a 24-hour time with seconds. A value
    ''' without the time part throws rather than defaulting to midnight.
    ''' </summary>
    Public Shared Function FechaHoraFromString(sFechaHora As String) As Date
        Return Date.ParseExact(sFechaHora, "dd-MM-yyyy HH:mm:ss", CultureInfo.InvariantCulture)
    End Function
    ''' <summary>
    ''' Returns a fixed earliest date marked as UTC. DateTime comparisons look only at ticks, not at
    ''' Kind, so comparing it with the Unspecified dates parsed above still orders them correctly.
    ''' </summary>
    Public Shared Function FechaMinimaSQL() As Date
        Return New Date(1900, 1, 1, 0, 0, 0, DateTimeKind.Utc)
    End Function

    '########################################################################################################################
    '########################################################################################################################
    '########################################################################################################################
    Public Shared Function Ejercicio(Fecha As Date) As String
        ' Es el año solamente, 4 digitos
        Return Fecha.Year.ToString
    End Function
    ''' <summary>
    ''' Fecha.Month is always 1 to 12, so this overload never returns Item0A.
    ''' </summary>
    Public Shared Function Periodo(Fecha As Date) As AEAT.SuministroFactEmitidas.TipoPeriodoType
        Return Periodo(Fecha.Month)
    End Function
    ''' <summary>
    ''' Months 1 to 12 map to the items with the same two digits. 0 maps to Item0A, and so does
    ''' anything outside 0 to 12, such as 13 or -1, so callers get no exception for an invalid
    ''' month.
    ''' </summary>
    Public Shared Function Periodo(mes As Integer) As AEAT.SuministroFactEmitidas.TipoPeriodoType
        ' Solamente se acepta el MES
        Select Case mes
            Case 0 : Return AEAT.SuministroFactEmitidas.TipoPeriodoType.Item0A
            Case 1 : Return AEAT.SuministroFactEmitidas.TipoPeriodoType.Item01
            Case 2 : Return AEAT.SuministroFactEmitidas.TipoPeriodoType.Item02
            Case 3 : Return AEAT.SuministroFactEmitidas.TipoPeriodoType.Item03
            Case 4 : Return AEAT.SuministroFactEmitidas.TipoPeriodoType.Item04
            Case 5 : Return AEAT.SuministroFactEmitidas.TipoPeriodoType.Item05
            Case 6 : Return AEAT.SuministroFactEmitidas.TipoPeriodoType.Item06
            Case 7 : Return AEAT.SuministroFactEmitidas.TipoPeriodoType.Item07
            Case 8 : Return AEAT.SuministroFactEmitidas.TipoPeriodoType.Item08
            Case 9 : Return AEAT.SuministroFactEmitidas.TipoPeriodoType.Item09
            Case 10 : Return AEAT.SuministroFactEmitidas.TipoPeriodoType.Item10
            Case 11 : Return AEAT.SuministroFactEmitidas.TipoPeriodoType.Item11
            Case 12 : Return AEAT.SuministroFactEmitidas.TipoPeriodoType.Item12
            Case Else
                Return AEAT.SuministroFactEmitidas.TipoPeriodoType.Item0A
        End Select
    End Function

    '########################################################################################################################
    '########################################################################################################################
    '########################################################################################################################
    Public Enum TipoRegimen
        '01 Régimen general
        T01_RegimenGeneral = 1
        '02 Exportación
        T02_Exportacion = 2
        ' 03 Operaciones a las que se aplique el Régimen especial de bienes usados, objetos de arte, antigüedades y objetos de colección.
        T03_BienesUsadosArteColeccion = 3
        ' 04 Régimen especial del oro de inversión.
        T04_OroInversion = 4
        '05 Régimen especial de las agencias de viajes.
        T05_AgenciasViaje = 5
        '06 Régimen especial grupo de entidades en IVA avanzado
        T06_EntidadesEnIVA_Avanzado = 6
        '07 Régimen especial del criterio de caja
        T07_CriterioCaja = 7
        '08 Operaciones sujetas al IPSI/IGIC (Impuesto sobre la Producción, los Servicios y la Importación / Impuesto General Indirecto Canario. Ceuta y Melilla)
        T08_IPSI_IGIC = 8
        '09 Facturación de las agencias de viajes que actúan como mediadoras en nombre y por cuenta ajena (D.A.4ª RD1619/2012)[VIAJES]
        T09_AgenciasViaje2 = 9
        '10 Cobros por cuenta de terceros de honorarios profesionales o de derechos derivados de la propiedad industrial, de autor u otros por cuenta de sus socios, asociados o colegiados efectuados por sociedades, asociaciones, colegios profesionales u otras entidades que realicen estas funciones de cobro.
        T10_Honorarios = 10
        '11 Operación de arrendamiento de local de negocio con retención
        T11_ArrendamientoLocalNegocioConRetencion = 11
        '12 Operación de arrendamiento de local de negocio sin retención
        T12_ArrendamientoLocalNegocioSinRetencion = 12
        '13 Operación de arrendamiento de local de negocio con y sin retención
        T13_ArrendamientoLocalNegocioConSinRetencion = 13
        '14 Factura emitida con anterioridad a la puesta en funcionamiento del SII (F3 sustituidas) (Cuando la Fecha Expedición Factura sea anterior a la de inicio de los envíos en el SII y el ClaveRegimenEspecialOTrascendencia tome el valor «14»).
        T14_PendienteDevengo1 = 14
        '15 Factura emitida con anterioridad a la puesta en funcionamiento del SII donde se ha aplicado la regla de inversión del sujeto pasivo (Cuando la Fecha Expedición Factura sea anterior a la de inicio de los envíos en el SII y el ClaveRegimenEspecialOTrascendencia tome el valor «15»).
        T15_PendienteDevengo2 = 15
        '16 Periodos anteriores al primer semestre de 2017 en el REBU (Cuando la Fecha Expedición Factura sea anterior al 1-1-2017 y el Código ClaveRegimenEspecialOTrascendencia tome el valor «16»).
        T16_PrimerSemestre2017 = 16
    End Enum
    ''' <summary>
    ''' Each regime maps by its number, from T01 to Item01 through T16 to Item16.
    ''' </summary>
    Public Shared Function ModoRegimenSII(TR As TipoRegimen) As AEAT.SuministroFactEmitidas.IdOperacionesTrascendenciaTributariaType
        Select Case TR
            Case TipoRegimen.T01_RegimenGeneral : Return AEAT.SuministroFactEmitidas.IdOperacionesTrascendenciaTributariaType.Item01
            Case TipoRegimen.T02_Exportacion : Return AEAT.SuministroFactEmitidas.IdOperacionesTrascendenciaTributariaType.Item02
            Case TipoRegimen.T03_BienesUsadosArteColeccion : Return AEAT.SuministroFactEmitidas.IdOperacionesTrascendenciaTributariaType.Item03
            Case TipoRegimen.T04_OroInversion : Return AEAT.SuministroFactEmitidas.IdOperacionesTrascendenciaTributariaType.Item04
            Case TipoRegimen.T05_AgenciasViaje : Return AEAT.SuministroFactEmitidas.IdOperacionesTrascendenciaTributariaType.Item05
            Case TipoRegimen.T06_EntidadesEnIVA_Avanzado : Return AEAT.SuministroFactEmitidas.IdOperacionesTrascendenciaTributariaType.Item06
            Case TipoRegimen.T07_CriterioCaja : Return AEAT.SuministroFactEmitidas.IdOperacionesTrascendenciaTributariaType.Item07
            Case TipoRegimen.T08_IPSI_IGIC : Return AEAT.SuministroFactEmitidas.IdOperacionesTrascendenciaTributariaType.Item08
            Case TipoRegimen.T09_AgenciasViaje2 : Return AEAT.SuministroFactEmitidas.IdOperacionesTrascendenciaTributariaType.Item09
            Case TipoRegimen.T10_Honorarios : Return AEAT.SuministroFactEmitidas.IdOperacionesTrascendenciaTributariaType.Item10
            Case TipoRegimen.T11_ArrendamientoLocalNegocioConRetencion : Return AEAT.SuministroFactEmitidas.IdOperacionesTrascendenciaTributariaType.Item11
            Case TipoRegimen.T12_ArrendamientoLocalNegocioSinRetencion : Return AEAT.SuministroFactEmitidas.IdOperacionesTrascendenciaTributariaType.Item12
            Case TipoRegimen.T13_ArrendamientoLocalNegocioConSinRetencion : Return AEAT.SuministroFactEmitidas.IdOperacionesTrascendenciaTributariaType.Item13
            Case TipoRegimen.T14_PendienteDevengo1 : Return AEAT.SuministroFactEmitidas.IdOperacionesTrascendenciaTributariaType.Item14
            Case TipoRegimen.T15_PendienteDevengo2 : Return AEAT.SuministroFactEmitidas.IdOperacionesTrascendenciaTributariaType.Item15
            Case TipoRegimen.T16_PrimerSemestre2017 : Return AEAT.SuministroFactEmitidas.IdOperacionesTrascendenciaTributariaType.Item16
            ' TipoRegimen has no member with value 0, so an uninitialized variable, or any
            ' undefined integer cast to the enum, lands here and goes out as Item01.
            Case Else
                Return AEAT.SuministroFactEmitidas.IdOperacionesTrascendenciaTributariaType.Item01
        End Select
    End Function
    ''' <summary>
    ''' This is the inverse of ModoRegimenSII, so for the sixteen defined regimes a round trip
    ''' returns the starting value. Any service code outside Item01 to Item16 reads as
    ''' T01_RegimenGeneral.
    ''' </summary>
    Public Shared Function ModoRegimenBDP(TR As AEAT.SuministroFactEmitidas.IdOperacionesTrascendenciaTributariaType) As TipoRegimen
        Select Case TR
            Case AEAT.SuministroFactEmitidas.IdOperacionesTrascendenciaTributariaType.Item01 : Return TipoRegimen.T01_RegimenGeneral
            Case AEAT.SuministroFactEmitidas.IdOperacionesTrascendenciaTributariaType.Item02 : Return TipoRegimen.T02_Exportacion
            Case AEAT.SuministroFactEmitidas.IdOperacionesTrascendenciaTributariaType.Item03 : Return TipoRegimen.T03_BienesUsadosArteColeccion
            Case AEAT.SuministroFactEmitidas.IdOperacionesTrascendenciaTributariaType.Item04 : Return TipoRegimen.T04_OroInversion
            Case AEAT.SuministroFactEmitidas.IdOperacionesTrascendenciaTributariaType.Item05 : Return TipoRegimen.T05_AgenciasViaje
            Case AEAT.SuministroFactEmitidas.IdOperacionesTrascendenciaTributariaType.Item06 : Return TipoRegimen.T06_EntidadesEnIVA_Avanzado
            Case AEAT.SuministroFactEmitidas.IdOperacionesTrascendenciaTributariaType.Item07 : Return TipoRegimen.T07_CriterioCaja
            Case AEAT.SuministroFactEmitidas.IdOperacionesTrascendenciaTributariaType.Item08 : Return TipoRegimen.T08_IPSI_IGIC
            Case AEAT.SuministroFactEmitidas.IdOperacionesTrascendenciaTributariaType.Item09 : Return TipoRegimen.T09_AgenciasViaje2
            Case AEAT.SuministroFactEmitidas.IdOperacionesTrascendenciaTributariaType.Item10 : Return TipoRegimen.T10_Honorarios
            Case AEAT.SuministroFactEmitidas.IdOperacionesTrascendenciaTributariaType.Item11 : Return TipoRegimen.T11_ArrendamientoLocalNegocioConRetencion
            Case AEAT.SuministroFactEmitidas.IdOperacionesTrascendenciaTributariaType.Item12 : Return TipoRegimen.T12_ArrendamientoLocalNegocioSinRetencion
            Case AEAT.SuministroFactEmitidas.IdOperacionesTrascendenciaTributariaType.Item13 : Return TipoRegimen.T13_ArrendamientoLocalNegocioConSinRetencion
            Case AEAT.SuministroFactEmitidas.IdOperacionesTrascendenciaTributariaType.Item14 : Return TipoRegimen.T14_PendienteDevengo1
            Case AEAT.SuministroFactEmitidas.IdOperacionesTrascendenciaTributariaType.Item15 : Return TipoRegimen.T15_PendienteDevengo2
            Case AEAT.SuministroFactEmitidas.IdOperacionesTrascendenciaTributariaType.Item16 : Return TipoRegimen.T16_PrimerSemestre2017
            Case Else
                Return TipoRegimen.T01_RegimenGeneral
        End Select
    End Function
    ''' <summary>
    ''' Keys 1 to 16 are the numeric values of TipoRegimen, and each text starts with the two digits
    ''' of the matching Item member. A key can therefore be cast to TipoRegimen and checked with
    ''' RegimenSII_Soportado before use.
    ''' </summary>
    Public Shared Function DameListaRegimen() As List(Of KeyValuePair(Of Integer, String))
        Dim lst As New List(Of KeyValuePair(Of Integer, String))
        _AddItemLista(lst, 1, "01 Régimen General")
        _AddItemLista(lst, 2, "02 Exportación")
        _AddItemLista(lst, 3, "03 Bienes Usados, Arte, Coleccion")
        _AddItemLista(lst, 4, "04 Oro Inversión")
        _AddItemLista(lst, 5, "05 Agencias de Viajes")
        _AddItemLista(lst, 6, "06 Entidades IVA Avanzado")
        _AddItemLista(lst, 7, "07 Criterio de Caja")
        _AddItemLista(lst, 8, "08 IPSI IGIC")
        _AddItemLista(lst, 9, "09 Agencias de Viajes 2")
        _AddItemLista(lst, 10, "10 Honorarios")
        _AddItemLista(lst, 11, "11 Arrendamiento Local Negocio Con Retención")
        _AddItemLista(lst, 12, "12 Arrendamiento Local Negocio Sin Retencion")
        _AddItemLista(lst, 13, "13 Arrendamiento Local Negocio Con Sin Retencion")
        _AddItemLista(lst, 14, "14 Pendiente Devengo 1")
        _AddItemLista(lst, 15, "15 Pendiente Devengo 2")
        _AddItemLista(lst, 16, "16 Primer Semestre 2017")
        Return lst
    End Function
    ''' <summary>
    ''' Keys equal the numeric values of TipoDocumento; the texts carry the service's codes.
    ''' </summary>
    Public Shared Function DameListaTipoDocumento() As List(Of KeyValuePair(Of Integer, String))
        ' Each enum argument widens to its Integer value, so the first nine keys are 0 to 8 and
        ' the last is 99.
        Dim lst As New List(Of KeyValuePair(Of Integer, String))
        _AddItemLista(lst, TipoDocumento.F1_Factura, "F1 Factura")
        _AddItemLista(lst, TipoDocumento.F2_FacturaSimplificada, "F2 Factura Simplificada")
        _AddItemLista(lst, TipoDocumento.F3_SubsFraSimplificadaFacturadasYDeclaradas, "F3 Sustitutiva de Simplificadas")
        _AddItemLista(lst, TipoDocumento.F4_AsientoResumenFacturas, "F4 Asiento Resumen de Facturas")
        _AddItemLista(lst, TipoDocumento.R1_FacturaRectificativaArt80_1_2, "R1 Rectificativa Art. 80.1 y 80.2")
        _AddItemLista(lst, TipoDocumento.R2_FacturaRectificativaArt80_3, "R2 Rectificativa Art. 80.3")
        _AddItemLista(lst, TipoDocumento.R3_FacturaRectificativaArt80_4, "R3 Rectificativa Art. 80.4")
        _AddItemLista(lst, TipoDocumento.R4_FacturaRectificativaResto, "R4 Rectificativa Resto")
        _AddItemLista(lst, TipoDocumento.R5_FacturaRectificativaFrasSimplificadas, "R5 Rectificativa de Simplificadas")
        ' This entry shares the "F1" prefix with the plain invoice because ModoDocumento sends
        ' both as F1, so only the key, 99, tells them apart.
        _AddItemLista(lst, TipoDocumento.F1_FacturaSimplificadaCUALIFICADA, "F1 Factura Simplificada Cualificada")
        Return lst
    End Function

    ''' <summary>
    ''' Keys equal the numeric values of TipoEstadoRegistro; the texts are ModoEstadoRegistroTexto's.
    ''' </summary>
    Public Shared Function DameListaEstadoRegistro() As List(Of KeyValuePair(Of Integer, String))
        Dim lst As New List(Of KeyValuePair(Of Integer, String))
        ' Enum.GetValues yields the members in ascending value order, so NoProcesado comes first
        ' and carries the empty text that ModoEstadoRegistroTexto gives it.
        For Each valor As TipoEstadoRegistro In [Enum].GetValues(GetType(TipoEstadoRegistro))
            _AddItemLista(lst, valor, ModoEstadoRegistroTexto(valor))
        Next
        Return lst
    End Function

    ''' <summary>
    ''' Every DameLista... builder uses this helper. It appends in call order, so each list keeps
    ''' the order of the calls and is not sorted.
    ''' </summary>
    Private Shared Sub _AddItemLista(Lista As List(Of KeyValuePair(Of Integer, String)), Valor As Integer, Texto As String)
        Lista.Add(New KeyValuePair(Of Integer, String)(Valor, Texto))
    End Sub
    ''' <summary>
    ''' Returns True only for T01_RegimenGeneral and T16_PrimerSemestre2017. Every other regime, and
    ''' any undefined value, gives False.
    ''' </summary>
    Public Shared Function RegimenSII_Soportado(TR As TipoRegimen) As Boolean
        Select Case TR
            Case TipoRegimen.T01_RegimenGeneral : Return True
            Case TipoRegimen.T02_Exportacion : Return False
            Case TipoRegimen.T03_BienesUsadosArteColeccion : Return False
            Case TipoRegimen.T04_OroInversion : Return False
            Case TipoRegimen.T05_AgenciasViaje : Return False
            Case TipoRegimen.T06_EntidadesEnIVA_Avanzado : Return False
            Case TipoRegimen.T07_CriterioCaja : Return False
            Case TipoRegimen.T08_IPSI_IGIC : Return False
            Case TipoRegimen.T09_AgenciasViaje2 : Return False
            Case TipoRegimen.T10_Honorarios : Return False
            Case TipoRegimen.T11_ArrendamientoLocalNegocioConRetencion : Return False
            Case TipoRegimen.T12_ArrendamientoLocalNegocioSinRetencion : Return False
            Case TipoRegimen.T13_ArrendamientoLocalNegocioConSinRetencion : Return False
            Case TipoRegimen.T14_PendienteDevengo1 : Return False
            Case TipoRegimen.T15_PendienteDevengo2 : Return False
            Case TipoRegimen.T16_PrimerSemestre2017 : Return True
            Case Else
                Return False
        End Select
    End Function

    '########################################################################################################################
    '########################################################################################################################
    '########################################################################################################################
    Public Enum TipoDocumento
        ''' <summary>
        ''' These members take implicit values 0 to 8 in declaration order, and
        ''' DameListaTipoDocumento uses those integers as keys, so reordering or inserting members
        ''' shifts the keys.
        ''' </summary>
        F1_Factura
        F2_FacturaSimplificada
        F3_SubsFraSimplificadaFacturadasYDeclaradas
        F4_AsientoResumenFacturas
        R1_FacturaRectificativaArt80_1_2
        R2_FacturaRectificativaArt80_3
        R3_FacturaRectificativaArt80_4
        R4_FacturaRectificativaResto
        R5_FacturaRectificativaFrasSimplificadas
        ''' <summary>
        ''' The explicit 99 keeps this member out of the implicit 0 to 8 run. A member declared
        ''' after it would get 100.
        ''' </summary>
        F1_FacturaSimplificadaCUALIFICADA = 99  ' Con Contraparte/Cliente rellena (identificada), si no, es F2.
    End Enum
    ''' <summary>
    ''' Both F1_Factura and F1_FacturaSimplificadaCUALIFICADA become F1, so the qualified
    ''' distinction is lost here and must travel separately, as the flag of the reverse overload.
    ''' Undefined values also give F1.
    ''' </summary>
    Public Shared Function ModoDocumento(FR As TipoDocumento) As AEAT.SuministroFactEmitidas.ClaveTipoFacturaType
        Select Case FR
            Case TipoDocumento.F1_Factura : Return AEAT.SuministroFactEmitidas.ClaveTipoFacturaType.F1
            Case TipoDocumento.F2_FacturaSimplificada : Return AEAT.SuministroFactEmitidas.ClaveTipoFacturaType.F2
            Case TipoDocumento.F3_SubsFraSimplificadaFacturadasYDeclaradas : Return AEAT.SuministroFactEmitidas.ClaveTipoFacturaType.F3
            Case TipoDocumento.F4_AsientoResumenFacturas : Return AEAT.SuministroFactEmitidas.ClaveTipoFacturaType.F4
            Case TipoDocumento.R1_FacturaRectificativaArt80_1_2 : Return AEAT.SuministroFactEmitidas.ClaveTipoFacturaType.R1
            Case TipoDocumento.R2_FacturaRectificativaArt80_3 : Return AEAT.SuministroFactEmitidas.ClaveTipoFacturaType.R2
            Case TipoDocumento.R3_FacturaRectificativaArt80_4 : Return AEAT.SuministroFactEmitidas.ClaveTipoFacturaType.R3
            Case TipoDocumento.R4_FacturaRectificativaResto : Return AEAT.SuministroFactEmitidas.ClaveTipoFacturaType.R4
            Case TipoDocumento.R5_FacturaRectificativaFrasSimplificadas : Return AEAT.SuministroFactEmitidas.ClaveTipoFacturaType.R5
            Case TipoDocumento.F1_FacturaSimplificadaCUALIFICADA : Return AEAT.SuministroFactEmitidas.ClaveTipoFacturaType.F1
            Case Else
                Return AEAT.SuministroFactEmitidas.ClaveTipoFacturaType.F1
        End Select
    End Function
    ''' <summary>
    ''' Returns True for R1 to R5 only. F1_FacturaSimplificadaCUALIFICADA has no case of its own,
    ''' falls to Case Else and returns False.
    ''' </summary>
    Public Shared Function DocumentoRectificativo(FR As TipoDocumento) As Boolean
        Select Case FR
            Case TipoDocumento.F1_Factura : Return False
            Case TipoDocumento.F2_FacturaSimplificada : Return False
            Case TipoDocumento.F3_SubsFraSimplificadaFacturadasYDeclaradas : Return False
            Case TipoDocumento.F4_AsientoResumenFacturas : Return False
            Case TipoDocumento.R1_FacturaRectificativaArt80_1_2 : Return True
            Case TipoDocumento.R2_FacturaRectificativaArt80_3 : Return True
            Case TipoDocumento.R3_FacturaRectificativaArt80_4 : Return True
            Case TipoDocumento.R4_FacturaRectificativaResto : Return True
            Case TipoDocumento.R5_FacturaRectificativaFrasSimplificadas : Return True
            Case Else
                Return False
        End Select
    End Function
    ''' <summary>
    ''' EsFacturaSimplificadaCualificada is needed because F1 alone cannot say which of the two F1
    ''' members produced it. The flag is ignored for every other code, and unlisted codes give
    ''' F1_Factura.
    ''' </summary>
    Public Shared Function ModoDocumento(FR As AEAT.SuministroFactEmitidas.ClaveTipoFacturaType, EsFacturaSimplificadaCualificada As Boolean) As TipoDocumento
        Select Case FR
            Case AEAT.SuministroFactEmitidas.ClaveTipoFacturaType.F1
                If EsFacturaSimplificadaCualificada Then
                    Return TipoDocumento.F1_FacturaSimplificadaCUALIFICADA
                Else
                    Return TipoDocumento.F1_Factura
                End If
            Case AEAT.SuministroFactEmitidas.ClaveTipoFacturaType.F2 : Return TipoDocumento.F2_FacturaSimplificada
            Case AEAT.SuministroFactEmitidas.ClaveTipoFacturaType.F3 : Return TipoDocumento.F3_SubsFraSimplificadaFacturadasYDeclaradas
            Case AEAT.SuministroFactEmitidas.ClaveTipoFacturaType.F4 : Return TipoDocumento.F4_AsientoResumenFacturas
            Case AEAT.SuministroFactEmitidas.ClaveTipoFacturaType.R1 : Return TipoDocumento.R1_FacturaRectificativaArt80_1_2
            Case AEAT.SuministroFactEmitidas.ClaveTipoFacturaType.R2 : Return TipoDocumento.R2_FacturaRectificativaArt80_3
            Case AEAT.SuministroFactEmitidas.ClaveTipoFacturaType.R3 : Return TipoDocumento.R3_FacturaRectificativaArt80_4
            Case AEAT.SuministroFactEmitidas.ClaveTipoFacturaType.R4 : Return TipoDocumento.R4_FacturaRectificativaResto
            Case AEAT.SuministroFactEmitidas.ClaveTipoFacturaType.R5 : Return TipoDocumento.R5_FacturaRectificativaFrasSimplificadas
            Case Else
                Return TipoDocumento.F1_Factura
        End Select
    End Function

    '########################################################################################################################
    '########################################################################################################################
    '########################################################################################################################
    Public Enum TipoComunicacion
        ''' <summary>
        ''' These take implicit values 0 to 2, and the name prefixes carry the service codes A0, A1
        ''' and A4 that ModoComunicacion returns.
        ''' </summary>
        A0_Altas
        A1_ModificacionFras
        A4_ModificacionFrasRegimenViajeros
    End Enum
    ''' <summary>
    ''' A0 is also the result for any undefined value, so a zero or out-of-range integer cast to
    ''' TipoComunicacion is sent as a new registration.
    ''' </summary>
    Public Shared Function ModoComunicacion(Tipo As TipoComunicacion) As AEAT.SuministroFactEmitidas.ClaveTipoComunicacionType
        Select Case Tipo
            Case TipoComunicacion.A0_Altas : Return AEAT.SuministroFactEmitidas.ClaveTipoComunicacionType.A0
            Case TipoComunicacion.A1_ModificacionFras : Return AEAT.SuministroFactEmitidas.ClaveTipoComunicacionType.A1
            Case TipoComunicacion.A4_ModificacionFrasRegimenViajeros : Return AEAT.SuministroFactEmitidas.ClaveTipoComunicacionType.A4
            Case Else
                Return AEAT.SuministroFactEmitidas.ClaveTipoComunicacionType.A0
        End Select
    End Function

    '########################################################################################################################
    '########################################################################################################################
    '########################################################################################################################
    Public Enum TipoMedioPago
        ''' <summary>
        ''' Implicit values run 0 to 3 in this order, while the T prefixes count from 1. The integer
        ''' is therefore one less than the number in the name: T03_IncobradoImpagado is 2.
        ''' </summary>
        T01_Transferencia
        T02_Cheque
        T03_IncobradoImpagado
        T04_OtrosMedios
    End Enum

    '########################################################################################################################
    '########################################################################################################################
    '########################################################################################################################
    Public Enum TipoSujetaNoExenta
        ''' <summary>
        ''' Implicit values are 0 and 1, so a default TipoSujetaNoExenta is S1_SujetaNoExenta.
        ''' </summary>
        S1_SujetaNoExenta
        S2_SujetaNoExentaInvSujPasivo
    End Enum
    ''' <summary>
    ''' S2 is returned only for S2_SujetaNoExentaInvSujPasivo. Undefined values get S1.
    ''' </summary>
    Public Shared Function ModoSujetaNoExenta(valor As TipoSujetaNoExenta) As AEAT.SuministroFactEmitidas.TipoOperacionSujetaNoExentaType
        Select Case valor
            Case TipoSujetaNoExenta.S1_SujetaNoExenta : Return AEAT.SuministroFactEmitidas.TipoOperacionSujetaNoExentaType.S1
            Case TipoSujetaNoExenta.S2_SujetaNoExentaInvSujPasivo : Return AEAT.SuministroFactEmitidas.TipoOperacionSujetaNoExentaType.S2
            Case Else
                Return AEAT.SuministroFactEmitidas.TipoOperacionSujetaNoExentaType.S1
        End Select
    End Function

    '########################################################################################################################
    '########################################################################################################################
    '########################################################################################################################
    Public Enum TipoEstadoRegistro
        ''' <summary>
        ''' NoProcesado has value 0, so a freshly declared TipoEstadoRegistro reads as not
        ''' processed. It is also the one state that neither enum-based ModoEstadoRegistro overload
        ''' ever returns.
        ''' </summary>
        NoProcesado     ' Envio a la cola pero aun no procesado por el servidor
        Correcto
        AceptadoConErrores
        Incorrecto
        Anulada
    End Enum
    ''' <summary>
    ''' Only Correcta, AceptadaConErrores and Anulada have their own cases. Any other member of the
    ''' service type maps to Incorrecto.
    ''' </summary>
    Public Shared Function ModoEstadoRegistro(valor As AEAT.SuministroFactEmitidas.EstadoRegistroSIIType1) As TipoEstadoRegistro
        Select Case valor
            Case AEAT.SuministroFactEmitidas.EstadoRegistroSIIType1.Correcta : Return TipoEstadoRegistro.Correcto
            Case AEAT.SuministroFactEmitidas.EstadoRegistroSIIType1.AceptadaConErrores : Return TipoEstadoRegistro.AceptadoConErrores
            Case AEAT.SuministroFactEmitidas.EstadoRegistroSIIType1.Anulada : Return TipoEstadoRegistro.Anulada
            Case Else
                Return TipoEstadoRegistro.Incorrecto
        End Select
    End Function
    ''' <summary>
    ''' This service type has no Anulada case here, so only Correcto, AceptadoConErrores and
    ''' Incorrecto can result, with Incorrecto also covering any other member.
    ''' </summary>
    Public Shared Function ModoEstadoRegistro(valor As AEAT.SuministroFactEmitidas.EstadoRegistroType) As TipoEstadoRegistro
        Select Case valor
            Case AEAT.SuministroFactEmitidas.EstadoRegistroType.Correcto : Return TipoEstadoRegistro.Correcto
            Case AEAT.SuministroFactEmitidas.EstadoRegistroType.AceptadoConErrores : Return TipoEstadoRegistro.AceptadoConErrores
            Case AEAT.SuministroFactEmitidas.EstadoRegistroType.Incorrecto : Return TipoEstadoRegistro.Incorrecto
            Case Else
                Return TipoEstadoRegistro.Incorrecto
        End Select
    End Function
    ''' <summary>
    ''' Produces the texts that ModoEstadoRegistro(String) reads back. Each non-empty text matches
    ''' one of its cases after upper-casing, and NoProcesado's empty text maps back to NoProcesado,
    ''' so every state survives the round trip.
    ''' </summary>
    Public Shared Function ModoEstadoRegistroTexto(valor As TipoEstadoRegistro) As String
        Select Case valor
            Case TipoEstadoRegistro.NoProcesado : Return ""
            Case TipoEstadoRegistro.Correcto : Return "Correcto"
            Case TipoEstadoRegistro.AceptadoConErrores : Return "AceptadoConErrores"
            Case TipoEstadoRegistro.Incorrecto : Return "Incorrecto"
            Case TipoEstadoRegistro.Anulada : Return "Anulada"
            Case Else
                Return ""
        End Select
    End Function
    ''' <summary>
    ''' Case and surrounding spaces are ignored, and both masculine and feminine spellings are
    ''' accepted, so " correcta " gives Correcto. Unlike the enum overloads, an unrecognized text
    ''' gives NoProcesado, not Incorrecto.
    ''' </summary>
    Public Shared Function ModoEstadoRegistro(sValor As String) As TipoEstadoRegistro
        ' Trim and ToUpper are skipped for Nothing, since calling them on a Nothing string would
        ' throw NullReferenceException.
        If sValor IsNot Nothing Then sValor = sValor.Trim.ToUpper
        Select Case sValor
            ' In Visual Basic a Nothing string compares equal to "", so a Nothing sValor, left
            ' untouched above, lands on this case.
            Case Nothing, ""
                Return TipoEstadoRegistro.NoProcesado
            Case "CORRECTO", "CORRECTA"
                Return TipoEstadoRegistro.Correcto
            Case "ACEPTADOCONERRORES", "ACEPTADACONERRORES"
                Return TipoEstadoRegistro.AceptadoConErrores
            Case "INCORRECTO", "INCORRECTA"
                Return TipoEstadoRegistro.Incorrecto
            Case "ANULADO", "ANULADA"
                Return TipoEstadoRegistro.Anulada
            Case Else
                Return TipoEstadoRegistro.NoProcesado
        End Select
    End Function

    '########################################################################################################################
    '########################################################################################################################
    '########################################################################################################################
    Public Enum TipoFiltroLineas
        ''' <summary>
        ''' Ignorar has value 0, so it is the default for an uninitialized TipoFiltroLineas.
        ''' </summary>
        Ignorar
        AltasSII
        ModificacionesSII
        NuevasFacturasAgrupables
        FacturasAgrupablesYaProcesadas
    End Enum
    ''' <summary>
    ''' Only A0 and A1 select a filter. A4 and undefined values give Ignorar, and
    ''' NuevasFacturasAgrupables and FacturasAgrupablesYaProcesadas are never returned here.
    ''' </summary>
    Public Shared Function ModoFiltroLineas(Tipo As TipoComunicacion) As TipoFiltroLineas
        Select Case Tipo
            Case TipoComunicacion.A0_Altas : Return TipoFiltroLineas.AltasSII
            Case TipoComunicacion.A1_ModificacionFras : Return TipoFiltroLineas.ModificacionesSII
            Case TipoComunicacion.A4_ModificacionFrasRegimenViajeros : Return TipoFiltroLineas.Ignorar
            Case Else
                Return TipoFiltroLineas.Ignorar
        End Select
    End Function

    '########################################################################################################################
    '########################################################################################################################
    '########################################################################################################################
    Public Enum TipoDocClienteSII
        ''' <summary>
        ''' These numbers are the plain integers that GetDescripcionTipoDocumentoCliente and
        ''' GetTipoEspecialDocumentoCliente receive, so the values must stay in step with those
        ''' Select Case lists.
        ''' </summary>
        No_Especificado = 0         ' "Desconocido"
        NIF = 1                     ' "NIF"
        ID_UnionEuropea = 2         ' "ID Europa"
        Pasaporte = 3               ' "Pasaporte"
        ID_PaisResidencia = 4       ' "ID PaisResidencia"
        CertificadoResidencia = 5   ' "Certificado Residencia"
        OtroDocumento = 6           ' "Otro Doc"
        NIF_NoCensado = 7           ' "NIF No Censado"
    End Enum

    '########################################################################################################################
    '########################################################################################################################
    '########################################################################################################################
    Public Shared Function InformacionContraparte(dr As DsSII.SII_FacturasEmitidasRow) As String
        ' Returns an empty string when there is no row or the counterparty NIF is empty or
        ' whitespace, so an invoice without an identified counterparty gets no summary.
        If dr Is Nothing OrElse String.IsNullOrWhiteSpace(dr.ContraparteNIF) Then Return ""
        Dim sTexto As String
        ' The text holds four fields separated by " | ": NIF, name, the document-type description
        ' and the country name looked up from the numeric country code. For example, a row with
        ' TipoDocumento_Cliente 3 shows "Pasaporte" in the third place.
        sTexto = String.Format("{0} | {1} | {2} | {3}",
                          dr.ContraparteNIF,
                          dr.ContraparteRazon,
                          SII_Convertir.GetDescripcionTipoDocumentoCliente(dr.TipoDocumento_Cliente),
                          SII_Convertir.GetNombrePais_DesdeIsoNumerico(dr.CodigoPaisResidencia_Cliente)
                 )
        ' The marker is appended after the four fields with three spaces in front, so it is always
        ' the last part of the text.
        If dr.NIF_NoCensado Then sTexto &= "   [NIF NO CENSADO]"
        Return sTexto
    End Function

    '########################################################################################################################
    '########################################################################################################################
    '########################################################################################################################
    Public Shared Function GetCodigoIso2C_DesdeIsoNumerico(codigoNumerico As Integer) As String
        ' Each Paises call in this group gets 724 as its second argument, the same value for all
        ' three lookups.
        Return Paises.GetCodigoIso2C_DesdeIsoNumerico(codigoNumerico, 724)
    End Function

    Public Shared Function GetNombrePais_DesdeIsoNumerico(codigoNumerico As Integer) As String
        Return Paises.GetNombrePais_DesdeIsoNumerico(codigoNumerico, 724)
    End Function

    ''' <summary>
    ''' The numeric code is first turned into a two-letter code, which is then parsed as the name of
    ''' a CountryType2 member.
    ''' </summary>
    Public Shared Function GetCountryType2_DesdeIsoNumerico(codigoNumerico As Integer) As AEAT.SuministroFactEmitidas.CountryType2
        Dim Iso2C As String = Paises.GetCodigoIso2C_DesdeIsoNumerico(codigoNumerico, 724)
        Try
            ' Enum.Parse here is case-sensitive and throws when the text is Nothing, empty or
            ' names no member. Those cases reach the Catch.
            Return CType([Enum].Parse(GetType(AEAT.SuministroFactEmitidas.CountryType2), Iso2C), AEAT.SuministroFactEmitidas.CountryType2)
        Catch ex As Exception
            Return AEAT.SuministroFactEmitidas.CountryType2.ES
        End Try
    End Function

    ''' <summary>
    ''' ToList materializes whatever sequence Paises returns into a new list, so the caller can add,
    ''' remove or sort without touching Paises.
    ''' </summary>
    Public Shared Function ListaPaisesOrdenadaPorNombre() As List(Of System.ValueTuple(Of Integer, String))
        Return Paises.ListaPaisesOrdenadaPorNombre().ToList
    End Function

    '########################################################################################################################
    '########################################################################################################################
    '########################################################################################################################
    Public Shared Function GetDescripcionTipoDocumentoCliente(tipoDocCliente As Integer) As String
        ' Codes 1 to 7 follow TipoDocClienteSII. Zero and any other value read as "N.I.F.", which
        ' is spelled differently from the "NIF" returned for 1.
        Select Case tipoDocCliente
            Case 1 : Return "NIF"
            Case 2 : Return "ID Unión Europea"
            Case 3 : Return "Pasaporte"
            Case 4 : Return "ID en País de Residencia"
            Case 5 : Return "Certificado Residencia"
            Case 6 : Return "Otro Documento"
            Case 7 : Return "NIF NO CENSADO"
            Case Else
                Return "N.I.F."
        End Select
    End Function

    ''' <summary>
    ''' Codes 2 to 7 map to the Item member with the same two digits. Codes 1 and 0 have no case
    ''' and, like any other value, fall to Item07, the same result as code 7.
    ''' </summary>
    Public Shared Function GetTipoEspecialDocumentoCliente(tipoDocCliente As Integer) As AEAT.SuministroFactEmitidas.PersonaFisicaJuridicaIDTypeType
        Select Case tipoDocCliente
            Case 2 : Return AEAT.SuministroFactEmitidas.PersonaFisicaJuridicaIDTypeType.Item02
            Case 3 : Return AEAT.SuministroFactEmitidas.PersonaFisicaJuridicaIDTypeType.Item03
            Case 4 : Return AEAT.SuministroFactEmitidas.PersonaFisicaJuridicaIDTypeType.Item04
            Case 5 : Return AEAT.SuministroFactEmitidas.PersonaFisicaJuridicaIDTypeType.Item05
            Case 6 : Return AEAT.SuministroFactEmitidas.PersonaFisicaJuridicaIDTypeType.Item06
            Case 7 : Return AEAT.SuministroFactEmitidas.PersonaFisicaJuridicaIDTypeType.Item07
            Case Else
                Return AEAT.SuministroFactEmitidas.PersonaFisicaJuridicaIDTypeType.Item07
        End Select
    End Function

End Class
