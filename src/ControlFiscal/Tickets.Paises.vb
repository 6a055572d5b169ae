''' <summary>
''' Holds a fixed table of countries, each a tuple of ISO numeric code, two-letter code and Spanish
''' name, and answers lookups against it. A private iterator yields the table, and every public
''' shared function enumerates it again on each call, so nothing is cached and no call order is
''' needed. Two functions map a numeric code to the two-letter code or to the name, falling back to
''' a second numeric code when the first has no entry. Another returns the whole tuple for a
''' two-letter code, and the last lists number and name pairs sorted by name. The only shared value
''' is the constant for Spain's numeric code, which the table also uses for the Spain entry.
''' </summary>
Public Class Paises
    ''' <summary>
    ''' The table's Spain entry is built from this constant, so passing it as CodigoPorDefecto
    ''' resolves to the "ES" entry whenever CodigoValidar has no match of its own.
    ''' </summary>
    Public Const IsoNumericoEspaña As Integer = 724
    ''' <summary>
    ''' Devuelve el codigo iso de 2 Caracteres en SQL o PriviVia
    ''' Ejemlo de uso
    ''' Select @PriviviaIso2c = ControlFiscal.Paises.GetCodigoIso2C_DesdeIsoNumerico(CONVERT(int,@CodigoIsoNumericoSQL), 724)
    ''' </summary>
    ''' <param name="CodigoValidar">Codigo a Validar si se pone un 0 sera el por defecto.</param>
    ''' <param name="CodigoPorDefecto">Codigo por defecto por si el que se valida no existe</param>
    ''' <returns></returns>
    Public Shared Function GetCodigoIso2C_DesdeIsoNumerico(ByVal CodigoValidar As Integer, ByVal CodigoPorDefecto As Integer) As String
        ' Stays empty unless some entry matches CodigoPorDefecto, so an empty string is returned
        ' when neither code is in the table.
        Dim codigoIso2Defecto As String = ""
        ' Each call runs the iterator again and scans linearly in table order, which is not
        ' alphabetical.
        For Each pais In _ListaBasePaises()
            ' The requested code is tested first and returns at once, so a default found earlier
            ' in the scan never wins over it. Worked case: CodigoValidar 999 with CodigoPorDefecto
            ' 724 finds no 999, records "ES" when it reaches the Spain entry, and returns "ES"
            ' after the loop. CodigoValidar 0 follows the same path because no entry carries 0.
            If CodigoValidar = pais.Item1 Then
                Return pais.Item2
            ElseIf CodigoPorDefecto = pais.Item1 Then
                codigoIso2Defecto = pais.Item2
            End If
        Next
        ' Reached only when CodigoValidar had no entry, so the result is the default's code or the
        ' empty string.
        Return codigoIso2Defecto
    End Function

    ''' <summary>
    ''' Devuelve el nombre del pais en SQL o PriviVia
    ''' Ejemlo de uso
    ''' Select @PriviviaNombrePais = ControlFiscal.Paises.GetNombrePais_DesdeIsoNumerico(CONVERT(int,@CodigoIsoNumericoSQL), 724)
    ''' </summary>
    ''' <param name="CodigoValidar">Codigo a Validar si se pone un 0 sera el por defecto.</param>
    ''' <param name="CodigoPorDefecto">Codigo por defecto por si el que se valida no existe</param>
    ''' <returns></returns>
    Public Shared Function GetNombrePais_DesdeIsoNumerico(ByVal CodigoValidar As Integer, ByVal CodigoPorDefecto As Integer) As String
        ' Same scan and fallback rules as GetCodigoIso2C_DesdeIsoNumerico, but the name field is
        ' read instead of the two-letter code.
        Dim NombreDefecto As String = ""
        For Each pais In _ListaBasePaises()
            ' Example: CodigoValidar 250 returns "Francia" as soon as that entry is reached,
            ' without searching further for the default.
            If CodigoValidar = pais.Item1 Then
                Return pais.Item3
            ElseIf CodigoPorDefecto = pais.Item1 Then
                NombreDefecto = pais.Item3
            End If
        Next
        ' Empty when neither code exists, e.g. both arguments 0.
        Return NombreDefecto
    End Function

    ''' <summary>
    ''' Devuelve toda la informacion del pais partiendo del iso 2 caracteres, Convertio de SQL.
    ''' </summary>
    ''' <param name="Iso2Caracteres"></param>
    ''' <returns></returns>
    Public Shared Function DamePaisPorIso2Caracteres(ByVal Iso2Caracteres As String) As ValueTuple(Of Integer, String, String)
        ' When no entry matches, FirstOrDefault returns the default tuple, whose number is 0 and
        ' whose strings are Nothing. Because no entry uses 0, callers can test Item1 for 0 to
        ' detect a miss. The comparison is VB's = operator, so case sensitivity follows the
        ' project's Option Compare setting. A Nothing argument compares equal only to an empty
        ' code, so it finds no entry here.
        Return _ListaBasePaises().FirstOrDefault(Function(pais) pais.Item2 = Iso2Caracteres)
    End Function

    ''' <summary>
    ''' Deferred iterator: nothing runs until the caller enumerates it, and each enumeration
    ''' rebuilds and re-sorts the whole table. Only the numeric code and the name are returned. The
    ''' two-letter code is dropped.
    ''' </summary>
    Public Shared Iterator Function ListaPaisesOrdenadaPorNombre() As IEnumerable(Of ValueTuple(Of Integer, String))
        ' ToArray materializes the table before sorting. OrderBy uses the default string comparer,
        ' so the place of names with accented letters depends on the current culture. Because
        ' OrderBy is stable, any entries with equal names keep their table order.
        For Each pais In _ListaBasePaises.ToArray.OrderBy(Function(x) x.Item3)
            ' Builds a two-field tuple (numeric code, name) from each sorted entry.
            Yield (pais.Item1, pais.Item3)
        Next
    End Function

    ''' <summary>
    ''' Source of every lookup in the class. Each tuple is (numeric code, two-letter code, Spanish
    ''' name), as the note below says. Entries are not in alphabetical order, which affects only how
    ''' long the linear scans run, since the sorted list re-orders them. Accented letters are built
    ''' with ChrW calls instead of literal characters, so the file itself stays plain ASCII.
    ''' </summary>
    Private Shared Iterator Function _ListaBasePaises() As IEnumerable(Of ValueTuple(Of Integer, String, String))
        '(int num_iso,cod_iso2,nombre_pais)
        Yield (158, "TW", "Tai" & ChrW(225) & "n")
        ' Lookups stop at the first entry whose field matches, so if a code were ever repeated,
        ' only its earliest entry would be found.
        Yield (4, "AF", "Afganist" & ChrW(225) & "n")
        Yield (8, "AL", "Albania")
        Yield (12, "DZ", "Argelia")
        Yield (16, "AS", "Samoa Americana")
        Yield (20, "AD", "Andorra")
        Yield (24, "AO", "Angola")
        Yield (660, "AI", "Anguila")
        Yield (10, "AQ", "Ant" & ChrW(225) & "rtida")
        Yield (28, "AG", "Antigua y Barbuda")
        Yield (32, "AR", "Argentina")
        Yield (51, "AM", "Armenia")
        Yield (533, "AW", "Aruba")
        Yield (36, "AU", "Australia")
        Yield (40, "AT", "Austria")
        Yield (31, "AZ", "Azerbaiy" & ChrW(225) & "n")
        Yield (44, "BS", "Bahamas")
        Yield (48, "BH", "Bahrein")
        Yield (50, "BD", "Bangladesh")
        Yield (52, "BB", "Barbados")
        Yield (112, "BY", "Bel" & ChrW(225) & "rus")
        Yield (56, "BE", "B" & ChrW(233) & "lgica")
        Yield (84, "BZ", "Belice")
        Yield (204, "BJ", "Benin")
        Yield (60, "BM", "Bermuda")
        Yield (64, "BT", "Bhut" & ChrW(225) & "n")
        Yield (68, "BO", "Bolivia (Estado Plurinacional de)")
        Yield (535, "BQ", "Bonaire, San Eustaquio y Saba")
        Yield (70, "BA", "Bosnia y Herzegovina")
        Yield (72, "BW", "Botswana")
        Yield (74, "BV", "Isla Bouvet")
        Yield (76, "BR", "Brasil")
        Yield (86, "IO", "Territorio Brit" & ChrW(225) & "nico del Oc" & ChrW(233) & "ano " & ChrW(205) & "ndico")
        Yield (92, "VG", "Islas V" & ChrW(237) & "rgenes Brit" & ChrW(225) & "nicas")
        Yield (96, "BN", "Brunei Darussalam")
        Yield (100, "BG", "Bulgaria")
        Yield (854, "BF", "Burkina Faso")
        Yield (108, "BI", "Burundi")
        Yield (132, "CV", "Cabo Verde")
        Yield (116, "KH", "Camboya")
        Yield (120, "CM", "Camer" & ChrW(250) & "n")
        Yield (124, "CA", "Canad" & ChrW(225))
        Yield (136, "KY", "Islas Caim" & ChrW(225) & "n")
        Yield (140, "CF", "Rep" & ChrW(250) & "blica Centroafricana")
        Yield (148, "TD", "Chad")
        Yield (152, "CL", "Chile")
        Yield (156, "CN", "China")
        Yield (344, "HK", "China, regi" & ChrW(243) & "n administrativa especial de Hong Kong")
        Yield (446, "MO", "China, regi" & ChrW(243) & "n administrativa especial de Macao")
        Yield (162, "CX", "Isla de Navidad")
        Yield (166, "CC", "Islas Cocos (Keeling)")
        Yield (170, "CO", "Colombia")
        Yield (174, "KM", "Comoras")
        Yield (178, "CG", "Congo")
        Yield (184, "CK", "Islas Cook")
        Yield (188, "CR", "Costa Rica")
        Yield (191, "HR", "Croacia")
        Yield (192, "CU", "Cuba")
        Yield (531, "CW", "Cura" & ChrW(231) & "ao")
        Yield (196, "CY", "Chipre")
        Yield (203, "CZ", "Chequia")
        Yield (384, "CI", "C" & ChrW(244) & "te d'Ivoire")
        Yield (408, "KP", "Rep" & ChrW(250) & "blica Popular Democr" & ChrW(225) & "tica de Corea")
        Yield (180, "CD", "Rep" & ChrW(250) & "blica Democr" & ChrW(225) & "tica del Congo")
        Yield (208, "DK", "Dinamarca")
        Yield (262, "DJ", "Djibouti")
        Yield (212, "DM", "Dominica")
        Yield (214, "DO", "Rep" & ChrW(250) & "blica Dominicana")
        Yield (218, "EC", "Ecuador")
        Yield (818, "EG", "Egipto")
        Yield (222, "SV", "El Salvador")
        Yield (226, "GQ", "Guinea Ecuatorial")
        Yield (232, "ER", "Eritrea")
        Yield (233, "EE", "Estonia")
        Yield (748, "SZ", "Eswatini")
        Yield (231, "ET", "Etiop" & ChrW(237) & "a")
        Yield (238, "FK", "Islas Malvinas (Falkland)")
        Yield (234, "FO", "Islas Feroe")
        Yield (242, "FJ", "Fiji")
        Yield (246, "FI", "Finlandia")
        Yield (250, "FR", "Francia")
        Yield (254, "GF", "Guayana Francesa")
        Yield (258, "PF", "Polinesia Francesa")
        Yield (260, "TF", "Territorio de las Tierras Australes Francesas")
        Yield (266, "GA", "Gab" & ChrW(243) & "n")
        Yield (270, "GM", "Gambia")
        Yield (268, "GE", "Georgia")
        Yield (276, "DE", "Alemania")
        Yield (288, "GH", "Ghana")
        Yield (292, "GI", "Gibraltar")
        Yield (300, "GR", "Grecia")
        Yield (304, "GL", "Groenlandia")
        Yield (308, "GD", "Granada")
        Yield (312, "GP", "Guadalupe")
        Yield (316, "GU", "Guam")
        Yield (320, "GT", "Guatemala")
        Yield (831, "GG", "Guernsey")
        Yield (324, "GN", "Guinea")
        Yield (624, "GW", "Guinea-Bissau")
        Yield (328, "GY", "Guyana")
        Yield (332, "HT", "Hait" & ChrW(237))
        Yield (334, "HM", "Islas Heard y McDonald")
        Yield (336, "VA", "Santa Sede")
        Yield (340, "HN", "Honduras")
        Yield (348, "HU", "Hungr" & ChrW(237) & "a")
        Yield (352, "IS", "Islandia")
        Yield (356, "IN", "India")
        Yield (360, "ID", "Indonesia")
        Yield (364, "IR", "Ir" & ChrW(225) & "n (Rep" & ChrW(250) & "blica Isl" & ChrW(225) & "mica del)")
        Yield (368, "IQ", "Iraq")
        Yield (372, "IE", "Irlanda")
        Yield (833, "IM", "Isla de Man")
        Yield (376, "IL", "Israel")
        Yield (380, "IT", "Italia")
        Yield (388, "JM", "Jamaica")
        Yield (392, "JP", "Jap" & ChrW(243) & "n")
        Yield (832, "JE", "Jersey")
        Yield (400, "JO", "Jordania")
        Yield (398, "KZ", "Kazajst" & ChrW(225) & "n")
        Yield (404, "KE", "Kenya")
        Yield (296, "KI", "Kiribati")
        Yield (414, "KW", "Kuwait")
        Yield (417, "KG", "Kirguist" & ChrW(225) & "n")
        Yield (418, "LA", "Rep" & ChrW(250) & "blica Democr" & ChrW(225) & "tica Popular Lao")
        Yield (428, "LV", "Letonia")
        Yield (422, "LB", "L" & ChrW(237) & "bano")
        Yield (426, "LS", "Lesotho")
        Yield (430, "LR", "Liberia")
        Yield (434, "LY", "Libia")
        Yield (438, "LI", "Liechtenstein")
        Yield (440, "LT", "Lituania")
        Yield (442, "LU", "Luxemburgo")
        Yield (450, "MG", "Madagascar")
        Yield (454, "MW", "Malawi")
        Yield (458, "MY", "Malasia")
        Yield (462, "MV", "Maldivas")
        Yield (466, "ML", "Mal" & ChrW(237))
        Yield (470, "MT", "Malta")
        Yield (584, "MH", "Islas Marshall")
        Yield (474, "MQ", "Martinica")
        Yield (478, "MR", "Mauritania")
        Yield (480, "MU", "Mauricio")
        Yield (175, "YT", "Mayotte")
        Yield (484, "MX", "M" & ChrW(233) & "xico")
        Yield (583, "FM", "Micronesia (Estados Federados de)")
        Yield (492, "MC", "M" & ChrW(243) & "naco")
        Yield (496, "MN", "Mongolia")
        Yield (499, "ME", "Montenegro")
        Yield (500, "MS", "Montserrat")
        Yield (504, "MA", "Marruecos")
        Yield (508, "MZ", "Mozambique")
        Yield (104, "MM", "Myanmar")
        Yield (516, "NA", "Namibia")
        Yield (520, "NR", "Nauru")
        Yield (524, "NP", "Nepal")
        Yield (528, "NL", "Pa" & ChrW(237) & "ses Bajos")
        Yield (540, "NC", "Nueva Caledonia")
        Yield (554, "NZ", "Nueva Zelandia")
        Yield (558, "NI", "Nicaragua")
        Yield (562, "NE", "N" & ChrW(237) & "ger")
        Yield (566, "NG", "Nigeria")
        Yield (570, "NU", "Niue")
        Yield (574, "NF", "Islas Norfolk")
        Yield (580, "MP", "Islas Marianas Septentrionales")
        Yield (578, "NO", "Noruega")
        Yield (512, "OM", "Om" & ChrW(225) & "n")
        Yield (586, "PK", "Pakist" & ChrW(225) & "n")
        Yield (585, "PW", "Palau")
        Yield (591, "PA", "Panam" & ChrW(225))
        Yield (598, "PG", "Papua Nueva Guinea")
        Yield (600, "PY", "Paraguay")
        Yield (604, "PE", "Per" & ChrW(250))
        Yield (608, "PH", "Filipinas")
        Yield (612, "PN", "Pitcairn")
        Yield (616, "PL", "Polonia")
        Yield (620, "PT", "Portugal")
        Yield (630, "PR", "Puerto Rico")
        Yield (634, "QA", "Qatar")
        Yield (410, "KR", "Rep" & ChrW(250) & "blica de Corea")
        Yield (498, "MD", "Rep" & ChrW(250) & "blica de Moldova")
        Yield (642, "RO", "Rumania")
        Yield (643, "RU", "Federaci" & ChrW(243) & "n de Rusia")
        Yield (646, "RW", "Rwanda")
        Yield (638, "RE", "Reuni" & ChrW(243) & "n")
        Yield (652, "BL", "San Bartolom" & ChrW(233))
        Yield (654, "SH", "Santa Elena")
        Yield (659, "KN", "Saint Kitts y Nevis")
        Yield (662, "LC", "Santa Luc" & ChrW(237) & "a")
        Yield (663, "MF", "San Mart" & ChrW(237) & "n (parte francesa)")
        Yield (666, "PM", "Saint Pierre y Miquelon")
        Yield (670, "VC", "San Vicente y las Granadinas")
        Yield (882, "WS", "Samoa")
        Yield (674, "SM", "San Marino")
        Yield (678, "ST", "Santo Tom" & ChrW(233) & " y Pr" & ChrW(237) & "ncipe")
        Yield (682, "SA", "Arabia Saudita")
        Yield (686, "SN", "Senegal")
        Yield (688, "RS", "Serbia")
        Yield (690, "SC", "Seychelles")
        Yield (694, "SL", "Sierra Leona")
        Yield (702, "SG", "Singapur")
        Yield (534, "SX", "San Mart" & ChrW(237) & "n (parte holand" & ChrW(233) & "s)")
        Yield (703, "SK", "Eslovaquia")
        Yield (705, "SI", "Eslovenia")
        Yield (90, "SB", "Islas Salom" & ChrW(243) & "n")
        Yield (706, "SO", "Somalia")
        Yield (710, "ZA", "Sud" & ChrW(225) & "frica")
        Yield (239, "GS", "Georgia del Sur y las Islas Sandwich del Sur")
        Yield (728, "SS", "Sud" & ChrW(225) & "n del Sur")
        ' Uses the shared constant instead of a literal, so changing the constant moves Spain's
        ' numeric code both here and for callers that pass it as a default.
        Yield (IsoNumericoEspaña, "ES", "Espa" & ChrW(241) & "a")
        Yield (144, "LK", "Sri Lanka")
        Yield (275, "PS", "Estado de Palestina")
        Yield (729, "SD", "Sud" & ChrW(225) & "n")
        Yield (740, "SR", "Suriname")
        Yield (744, "SJ", "Islas Svalbard y Jan Mayen")
        Yield (752, "SE", "Suecia")
        Yield (756, "CH", "Suiza")
        Yield (760, "SY", "Rep" & ChrW(250) & "blica " & ChrW(193) & "rabe Siria")
        Yield (762, "TJ", "Tayikist" & ChrW(225) & "n")
        Yield (764, "TH", "Tailandia")
        Yield (807, "MK", "Macedonia")
        Yield (626, "TL", "Timor-Leste")
        Yield (768, "TG", "Togo")
        Yield (772, "TK", "Tokelau")
        Yield (776, "TO", "Tonga")
        Yield (780, "TT", "Trinidad y Tabago")
        Yield (788, "TN", "T" & ChrW(250) & "nez")
        Yield (792, "TR", "Turqu" & ChrW(237) & "a")
        Yield (795, "TM", "Turkmenist" & ChrW(225) & "n")
        Yield (796, "TC", "Islas Turcas y Caicos")
        Yield (798, "TV", "Tuvalu")
        Yield (800, "UG", "Uganda")
        Yield (804, "UA", "Ucrania")
        Yield (784, "AE", "Emiratos " & ChrW(193) & "rabes Unidos")
        Yield (826, "GB", "Reino Unido de Gran Breta" & ChrW(241) & "a e Irlanda del Norte")
        Yield (834, "TZ", "Rep" & ChrW(250) & "blica Unida de Tanzan" & ChrW(237) & "a")
        Yield (581, "UM", "Islas menores alejadas de Estados Unidos")
        Yield (850, "VI", "Islas V" & ChrW(237) & "rgenes de los Estados Unidos")
        Yield (840, "US", "Estados Unidos de Am" & ChrW(233) & "rica")
        Yield (858, "UY", "Uruguay")
        Yield (860, "UZ", "Uzbekist" & ChrW(225) & "n")
        Yield (548, "VU", "Vanuatu")
        Yield (862, "VE", "Venezuela (Rep" & ChrW(250) & "blica Bolivariana de)")
        Yield (704, "VN", "Viet Nam")
        Yield (876, "WF", "Islas Wallis y Futuna")
        Yield (732, "EH", "S" & ChrW(225) & "hara Occidental")
        Yield (887, "YE", "Yemen")
        Yield (894, "ZM", "Zambia")
        Yield (716, "ZW", "Zimbabwe")
        ' The ChrW call inserts the accented first letter of the name, following the same pattern
        ' as the other entries.
        Yield (248, "AX", "Islas " & ChrW(197) & "land")
        ' New countries are added by appending another Yield of the same three-field shape. Keep
        ' the numeric code non-zero, because 0 is both the not-found marker of
        ' DamePaisPorIso2Caracteres and the value callers pass to force the default in the numeric
        ' lookups.
        Yield (412, "XK", "Kosovo")
    End Function

End Class
