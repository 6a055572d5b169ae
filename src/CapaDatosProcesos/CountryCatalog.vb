' Keeps a fixed catalogue of countries and territories, each as a numeric code, an upper-case
' Spanish name and a two-letter code, which GetCountries produces lazily. The class also exposes
' two shared typed tables from the imported dataset namespace, one for the chart of accounts and
' one for journal entries. It also defines two flat structures whose fields mirror a
' chart-of-accounts record and a journal line. The shared tables belong to the type, so whatever
' assigns them is seen by every caller. Nothing shown assigns them, so they stay Nothing until
' other code does. The country list, tables and structures do not depend on each other, so no call
' order is required.
Imports CapaDatos.DsTraspasoSage200

''' <summary>
''' GetCountries is an instance method and needs an object, while the two tables are reached through
''' the class name.
''' </summary>
Public Class CountryCatalog
    ''' <summary>
    ''' Public and Shared, so any code can replace or read it at any time. It holds Nothing until
    ''' assigned, so readers must check before touching its rows.
    ''' </summary>
    Public Shared AccountPlanTable As PlanContableDataTable
    ''' <summary>
    ''' Same sharing rules as AccountPlanTable: there is one instance for the whole process, and it
    ''' is Nothing until some caller sets it.
    ''' </summary>
    Public Shared JournalTable As DtDiarioDataTable
    Private _itemCount As Integer

    ''' <summary>
    ''' A value type of twenty string fields, so each assignment copies every field and changes to a
    ''' copy never reach the original. Fields that are never set stay Nothing.
    ''' </summary>
    Public Structure AccountPlanRow
        Public Code As String
        Public Name As String
        Public Level As String
        Public Parent As String
        Public AccountType As String
        Public Group As String
        ''' <summary>
        ''' Balance, like every field in this structure, is text. Any arithmetic needs the caller to
        ''' parse it, and the parse culture decides how decimal and thousands separators are read.
        ''' </summary>
        Public Balance As String
        Public Currency As String
        Public Tax As String
        Public Note As String
        Public Status As String
        Public Department As String
        Public Cost As String
        Public Account As String
        Public SubAccount As String
        Public Sign As String
        Public Flag As String
        Public Origin As String
        Public Reference As String
        Public Extra As String
    End Structure

    ''' <summary>
    ''' A journal line held as a value type. All fields are strings except four Date fields. The
    ''' whole structure is copied on each assignment or ByVal pass, so edits must be made on the
    ''' variable that is later stored.
    ''' </summary>
    Public Structure JournalEntryRow
        Public EntryNumber As String
        Public EntryType As String
        ''' <summary>
        ''' EntryDate, DueDate and ValueDate are Date values, which cannot be Nothing. When unset
        ''' they hold the default Date value, so a missing date can only be detected by comparing
        ''' against that default.
        ''' </summary>
        Public EntryDate As Date
        Public DueDate As Date
        Public ValueDate As Date
        Public Concept As String
        Public Account As String
        Public SubAccount As String
        Public Document As String
        Public DocumentType As String
        Public DocumentNumber As String
        Public Counterpart As String
        Public CounterpartTaxId As String
        Public Currency As String
        Public ExchangeRate As String
        ''' <summary>
        ''' Amounts are kept as text, so debit and credit totals must be parsed before sums or
        ''' balance checks. A blank or non-numeric string will make a strict parse fail.
        ''' </summary>
        Public DebitAmount As String
        Public CreditAmount As String
        Public BaseAmount As String
        Public TaxRate As String
        Public TaxAmount As String
        Public TaxCode As String
        Public CostCenter As String
        Public Project As String
        Public Department As String
        Public Channel As String
        Public Branch As String
        Public Series As String
        Public Batch As String
        Public Reference As String
        Public Memo As String
        Public Comment As String
        Public Origin As String
        Public Status As String
        Public Approval As String
        Public Posting As String
        Public ClosingFlag As String
        Public Reversal As String
        Public ReversalOf As String
        Public Quantity As String
        Public UnitPrice As String
        Public Discount As String
        Public Surcharge As String
        Public Withholding As String
        Public PaymentMethod As String
        Public PaymentTerms As String
        Public BankAccount As String
        Public BankReference As String
        Public Cheque As String
        ''' <summary>
        ''' ChequeDate is text, unlike the Date-typed fields. It can be Nothing and must be parsed
        ''' before it can be compared with them.
        ''' </summary>
        Public ChequeDate As String
        Public Attachment As String
        Public Creator As String
        Public CreatedBy As String
        Public ModifiedBy As String
        Public Location As String
        Public Unit As String
        Public Weight As String
        Public Volume As String
        Public Line As String
        Public Category As String
        ''' <summary>
        ''' ModifiedDate is the fourth Date field and follows the same default-value rule as
        ''' EntryDate.
        ''' </summary>
        Public ModifiedDate As Date
        Public Tag As String
        Public Remarks As String
        Public Source As String
        Public Destination As String
        Public Priority As String
        Public Revision As String
        Public Checksum As String
    End Structure

    ''' <summary>
    ''' Because this is an iterator, no tuple is built until the result is enumerated, and every new
    ''' enumeration replays the list from the first entry. Callers that search it often can
    ''' materialize it once, for example into a dictionary keyed by Item3. The tuple elements are
    ''' unnamed, so callers read Item1 for the numeric code, Item2 for the name and Item3 for the
    ''' two-letter code.
    ''' </summary>
    Public Iterator Function GetCountries() As IEnumerable(Of (Integer, String, String))
        ' Example: enumerating until Item3 equals "ES" stops at the seventh tuple, giving Item1
        ' 108 and Item2 "ESPAÑA". Codes skip values (105 is absent), so a tuple's position cannot
        ' be computed from its numeric code.
        Yield (101, "ALBANIA", "AL")
        Yield (102, "AUSTRIA", "AT")
        Yield (103, "BÉLGICA", "BE")
        Yield (104, "BULGARIA", "BG")
        Yield (106, "CHIPRE", "CY")
        Yield (107, "DINAMARCA", "DK")
        Yield (108, "ESPAÑA", "ES")
        Yield (109, "FINLANDIA", "FI")
        Yield (110, "FRANCIA", "FR")
        Yield (111, "GRECIA", "GR")
        Yield (112, "HUNGRÍA", "HU")
        Yield (113, "IRLANDA", "IE")
        Yield (114, "ISLANDIA", "IS")
        Yield (115, "ITALIA", "IT")
        Yield (116, "LIECHTENSTEIN", "LI")
        Yield (117, "LUXEMBURGO", "LU")
        Yield (118, "MALTA", "MT")
        Yield (119, "MÓNACO", "MC")
        Yield (120, "NORUEGA", "NO")
        Yield (121, "PAÍSES BAJOS", "NL")
        Yield (122, "POLONIA", "PL")
        Yield (123, "PORTUGAL", "PT")
        ' This name ends with a space, so an exact comparison with a trimmed name will not match
        ' it.
        Yield (124, "ANDORRA", "AD")
        Yield (125, "R.U.GRAN BRETAÑA IRLANDA ", "GB")
        Yield (126, "ALEMANIA", "DE")
        Yield (128, "RUMANÍA", "RO")
        Yield (129, "SAN MARINO", "SM")
        Yield (130, "VATICANO, CIUDAD DEL", "VA")
        Yield (131, "SUECIA", "SE")
        Yield (132, "SUIZA", "CH")
        Yield (135, "UCRANIA", "UA")
        Yield (136, "LETONIA", "LV")
        Yield (137, "MOLDAVIA", "MD")
        Yield (138, "BIELORRUSIA (BELARÚS)", "BY")
        Yield (139, "GEORGIA", "GE")
        Yield (141, "ESTONIA", "EE")
        Yield (142, "LITUANIA", "LT")
        Yield (143, "CHEQUIA", "CZ")
        Yield (144, "ESLOVAQUIA", "SK")
        Yield (145, "BOSNIA Y HERZEGOVINA", "BA")
        Yield (146, "CROACIA", "HR")
        Yield (148, "ARMENIA", "AM")
        Yield (154, "RUSIA (FEDERACIÓN DE)", "RU")
        Yield (156, "MACEDONIA", "MK")
        Yield (157, "SERBIA", "RS")
        Yield (158, "MONTENEGRO", "ME")
        Yield (170, "GUERNESEY", "GG")
        Yield (171, "SVALBARD Y JAN MAYEN", "SJ")
        Yield (172, "ISLAS FEROE", "FO")
        Yield (173, "ISLA DE MAN", "IM")
        Yield (174, "GIBRALTAR", "GI")
        Yield (176, "JERSEY", "JE")
        Yield (177, "ISLAS ALAND", "AX")
        ' Names are upper-case Spanish with accents. Matching input that lacks accents or uses
        ' other casing needs an accent-insensitive or culture-aware comparison.
        Yield (201, "BURKINA FASO", "BF")
        Yield (202, "ANGOLA", "AO")
        Yield (203, "ARGELIA", "DZ")
        Yield (204, "BENÍN", "BJ")
        Yield (205, "BOTSWANA", "BW")
        Yield (206, "BURUNDI", "BI")
        Yield (207, "CABO VERDE", "CV")
        Yield (208, "CAMERÚN", "CM")
        Yield (209, "COMORAS", "KM")
        Yield (210, "CONGO", "CG")
        Yield (211, "COSTA DE MARFIL", "CI")
        Yield (212, "YIBUTI", "DJ")
        Yield (213, "EGIPTO", "EG")
        Yield (214, "ETIOPÍA", "ET")
        Yield (215, "GABÓN", "GA")
        Yield (216, "GAMBIA", "GM")
        Yield (217, "GHANA", "GH")
        Yield (218, "GUINEA", "GN")
        Yield (219, "GUINEA-BISSAU", "GW")
        Yield (220, "GUINEA ECUATORIAL", "GQ")
        Yield (221, "KENIA", "KE")
        Yield (222, "LESOTHO", "LS")
        Yield (223, "LIBERIA", "LR")
        Yield (224, "LIBIA", "LY")
        Yield (225, "MADAGASCAR", "MG")
        Yield (226, "MALAWI", "MW")
        Yield (227, "MALI", "ML")
        Yield (228, "MARRUECOS", "MA")
        Yield (229, "MAURICIO", "MU")
        Yield (230, "MAURITANIA", "MR")
        Yield (231, "MOZAMBIQUE", "MZ")
        Yield (232, "NAMIBIA", "NA")
        Yield (233, "NÍGER", "NE")
        Yield (234, "NIGERIA", "NG")
        Yield (235, "REPÚBLICA CENTROAFRICANA", "CF")
        Yield (236, "SUDÁFRICA", "ZA")
        Yield (237, "RUANDA", "RW")
        Yield (238, "SANTO TOMÉ Y PRÍNCIPE", "ST")
        Yield (239, "SENEGAL", "SN")
        Yield (240, "SEYCHELLES", "SC")
        Yield (241, "SIERRA LEONA", "SL")
        Yield (242, "SOMALIA", "SO")
        Yield (243, "SUDÁN", "SD")
        Yield (244, "SWAZILANDIA", "SZ")
        Yield (245, "TANZANIA", "TZ")
        Yield (246, "CHAD", "TD")
        Yield (247, "TOGO", "TG")
        Yield (248, "TÚNEZ", "TN")
        Yield (249, "UGANDA", "UG")
        Yield (250, "REP.DEM.CONGO (ZAIRE)", "CD")
        Yield (251, "ZAMBIA", "ZM")
        Yield (252, "ZIMBABWE", "ZW")
        Yield (253, "ERITREA", "ER")
        Yield (254, "SUDÁN DEL SUR", "SS")
        Yield (260, "SANTA HELENA", "SH")
        Yield (261, "REUNIÓN", "RE")
        Yield (262, "MAYOTTE", "YT")
        Yield (263, "SAHARA OCCIDENTAL", "EH")
        Yield (301, "CANADÁ", "CA")
        Yield (302, "ESTADOS UNIDOS DE AMÉRICA", "US")
        Yield (303, "MÉXICO", "MX")
        Yield (310, "ANTIGUA Y BARBUDA", "AG")
        Yield (311, "BAHAMAS", "BS")
        Yield (312, "BARBADOS", "BB")
        Yield (313, "BELICE", "BZ")
        Yield (314, "COSTA RICA", "CR")
        Yield (315, "CUBA", "CU")
        Yield (316, "DOMINICA", "DM")
        Yield (317, "EL SALVADOR", "SV")
        Yield (318, "GRANADA", "GD")
        Yield (319, "GUATEMALA", "GT")
        Yield (320, "HAITI", "HT")
        Yield (321, "HONDURAS", "HN")
        Yield (322, "JAMAICA", "JM")
        Yield (323, "NICARAGUA", "NI")
        Yield (324, "PANAMÁ", "PA")
        Yield (325, "SAN VICENTE Y GRANADINAS", "VC")
        Yield (326, "REPÚBLICA DOMINICANA", "DO")
        Yield (327, "TRINIDAD Y TOBAGO", "TT")
        Yield (328, "SANTA LUCÍA", "LC")
        Yield (329, "SAN CRISTÓBAL Y NIEVES", "KN")
        Yield (340, "ARGENTINA", "AR")
        Yield (341, "BOLIVIA", "BO")
        Yield (342, "BRASIL", "BR")
        Yield (343, "COLOMBIA", "CO")
        Yield (344, "CHILE", "CL")
        Yield (345, "ECUADOR (Inc.GALAPAGOS)", "EC")
        Yield (346, "GUYANA", "GY")
        Yield (347, "PARAGUAY", "PY")
        Yield (348, "PERÚ", "PE")
        Yield (349, "SURINAM", "SR")
        Yield (350, "URUGUAY", "UY")
        Yield (351, "VENEZUELA", "VE")
        ' Territories are listed alongside sovereign states with the same tuple shape, so nothing
        ' in a tuple marks an entry as a dependency.
        Yield (357, "OCEANO ÍNDICO T.BRITANICO", "IO")
        Yield (370, "SAN PEDRO Y MIQUELÓN", "PM")
        Yield (371, "GROENLANDIA", "GL")
        Yield (380, "ISLAS CAIMÁN", "KY")
        Yield (381, "ISLAS TURCAS Y CAICOS", "TC")
        Yield (382, "ISLAS VÍRGENES EE.UU", "VI")
        Yield (383, "GUADALUPE", "GP")
        Yield (384, "PAÍSES BAJOS CARIBE", "BQ")
        Yield (385, "SAN MARTÍN", "MF")
        Yield (386, "ARUBA", "AW")
        Yield (387, "MONTSERRAT", "MS")
        Yield (388, "ANGUILA", "AI")
        Yield (389, "SAN BARTOLOMÉ", "BL")
        Yield (390, "MARTINICA", "MQ")
        Yield (391, "PUERTO RICO", "PR")
        Yield (392, "BERMUDAS", "BM")
        Yield (393, "ISLAS VÍRGENES BRITÁNICAS", "VG")
        Yield (394, "GUAYANA FRANCESA", "GF")
        Yield (395, "ISLAS MALVINAS (FALKLAND)", "FK")
        Yield (401, "AFGANISTÁN", "AF")
        Yield (402, "ARABIA SAUDÍ", "SA")
        Yield (403, "BAHRÉIN", "BH")
        Yield (404, "BANGLADESH", "BD")
        Yield (405, "MYANMAR", "MM")
        Yield (407, "CHINA", "CN")
        Yield (408, "EMIRATOS ÁRABES UNIDOS", "AE")
        Yield (409, "FILIPINAS", "PH")
        Yield (410, "INDIA", "IN")
        Yield (411, "INDONESIA", "ID")
        Yield (412, "IRAQ", "IQ")
        Yield (413, "IRÁN", "IR")
        Yield (414, "ISRAEL", "IL")
        Yield (415, "JAPÓN", "JP")
        Yield (416, "JORDANIA", "JO")
        Yield (417, "CAMBOYA", "KH")
        Yield (418, "KUWAIT", "KW")
        Yield (419, "LAOS (LAO)", "LA")
        Yield (420, "LÍBANO", "LB")
        Yield (421, "MALASIA", "MY")
        Yield (422, "MALDIVAS", "MV")
        Yield (423, "MONGOLIA", "MN")
        Yield (424, "NEPAL", "NP")
        Yield (425, "OMÁN", "OM")
        Yield (426, "PAKISTÁN", "PK")
        Yield (427, "QATAR", "QA")
        Yield (430, "COREA DEL SUR", "KR")
        Yield (431, "COREA DEL NORTE", "KP")
        Yield (432, "SINGAPUR", "SG")
        Yield (433, "SIRIA (REPÚBLICA ÁRABE)", "SY")
        Yield (434, "SRI LANKA", "LK")
        Yield (435, "TAILANDIA", "TH")
        Yield (436, "TURQUÍA", "TR")
        Yield (437, "VIETNAM", "VN")
        Yield (438, "TAIWÁN", "TW")
        Yield (439, "BRUNÉI DARUSSALAM", "BN")
        Yield (440, "ISLAS MARSHALL", "MH")
        Yield (441, "YEMEN", "YE")
        Yield (442, "AZERBAIYÁN", "AZ")
        Yield (443, "KAZAJSTÁN", "KZ")
        Yield (444, "KIRGUISTÁN", "KG")
        Yield (445, "TAYIKISTÁN", "TJ")
        Yield (446, "TURKMENISTÁN", "TM")
        Yield (447, "UZBEKISTÁN", "UZ")
        Yield (448, "ISLAS MARIANAS DEL NORTE", "MP")
        Yield (449, "PALESTINA", "PS")
        Yield (450, "HONG-KONG", "HK")
        Yield (453, "BUTÁN", "BT")
        Yield (454, "GUAM", "GU")
        Yield (455, "MACAO", "MO")
        Yield (501, "AUSTRALIA", "AU")
        Yield (502, "FIYI", "FJ")
        Yield (504, "NUEVA ZELANDA", "NZ")
        Yield (505, "PAPÚA NUEVA GUINEA", "PG")
        Yield (506, "ISLAS SALOMÓN", "SB")
        Yield (507, "SAMOA OCCIDENTAL", "WS")
        Yield (508, "TONGA", "TO")
        Yield (509, "VANUATU", "VU")
        Yield (511, "MICRONESIA", "FM")
        Yield (512, "TUVALU", "TV")
        Yield (513, "ISLAS COOK", "CK")
        Yield (515, "NAURU", "NR")
        Yield (516, "PALAU", "PW")
        Yield (517, "TIMOR LESTE", "TL")
        Yield (520, "POLINESIA FRANCESA", "PF")
        Yield (521, "ISLA NORFOLK", "NF")
        Yield (522, "KIRIBATI", "KI")
        Yield (523, "NIUE", "NU")
        Yield (524, "ISLA PITCAIRN", "PN")
        Yield (525, "TOKELAU", "TK")
        Yield (526, "NUEVA CALEDONIA", "NC")
        Yield (527, "ISLAS WALLIS Y FUTUNA", "WF")
        Yield (528, "SAMOA AMERICANA", "AS")
        Yield (531, "CURAÇAO", "CW")
        ' Item1 rises through the whole list, this entry included, so a binary search by numeric
        ' code works on a materialized copy. This code sits apart from the 100-series block where
        ' the other European names appear.
        Yield (604, "ESLOVENIA", "SI")
        ' From here on, several two-letter codes start with X, and QU follows below. These fall in
        ' the ISO 3166 user-assigned ranges rather than being assigned country codes, so they will
        ' not validate against a standard ISO country list.
        Yield (802, "OCEANIA AUSTRALIANA", "XE")
        Yield (808, "OCEANIA AMERICANA", "XF")
        Yield (814, "OCEANIA NEOZELANDESA", "XZ")
        Yield (832, "ISLAS ALEJADAS DE EEUU", "UM")
        Yield (833, "ISLA DE COCOS (KEELING)", "CC")
        Yield (834, "ISLA NAVIDAD", "CX")
        Yield (835, "ISLAS HEARD Y McDONALD", "HM")
        Yield (890, "REGIONES POLARES", "XH")
        Yield (891, "ANTÁRTIDA", "AQ")
        Yield (892, "ISLA BOUVET", "BV")
        Yield (893, "GEORGIA DEL SUR", "GS")
        Yield (958, "OTROS PAÍSES", "QU")
        Yield (959, "TIERRAS AUSTR. FRANCESAS", "TF")
        ' The closing entries name institutions and groupings rather than countries. Code that
        ' treats every tuple as a country must allow for them.
        Yield (961, "BANCO CENTRAL EUROPEO", "XB")
        Yield (962, "INSTITUCIONES DE LA U.E", "XU")
        Yield (963, "OTROS ORG.INTERNACIONALES", "XN")
        ' This is the last tuple yielded. After it the iterator ends, and the enumerator's
        ' MoveNext returns False.
        Yield (964, "LUXEMBURGO,CONV.DOBLE IMP", "XG")
    End Function
End Class
