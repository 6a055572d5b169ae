' Keeps a catalog of mobile operators as one shared, in-memory DataTable that maps an integer code
' to an operator name, so every instance and caller sees the same table. CargarOperadores builds
' it lazily: the first call creates the two-column schema and adds the rows, and later calls find
' the field already set and return without touching it. The codes are unique but not contiguous,
' and the table has no primary key, so lookups have to go by the Codigo value rather than by row
' position.
Partial Public Class OperatorCatalog
	Inherits CapaUtil.zMantenimiento

	' Mobile operators by code, built once by CargarOperadores.
	Private Shared tablaOperadores As System.Data.DataTable

	Private Shared Sub CargarOperadores()
		' The Nothing check makes the build happen once per process; a second call does not
		' duplicate the rows, because rows are only ever added inside this branch.
		If tablaOperadores Is Nothing Then
			tablaOperadores = New System.Data.DataTable("Operadores")
			' Column order matters: each row below is filled by index, so 0 must stay Codigo
			' (Int32) and 1 must stay Nombre.
			tablaOperadores.Columns.Add(New System.Data.DataColumn("Codigo", GetType(Int32)))
			tablaOperadores.Columns.Add(New System.Data.DataColumn("Nombre", GetType(String)))

			' One variable is reused for every entry; each NewRow gives a fresh row with the
			' table's schema, and it only becomes part of the table once Rows.Add is called.
			Dim Fila As System.Data.DataRow

			Fila = tablaOperadores.NewRow
			Fila(0) = 1 : Fila(1) = "MOVISTAR" : tablaOperadores.Rows.Add(Fila)
			Fila = tablaOperadores.NewRow
			Fila(0) = 2 : Fila(1) = "VODAFONE" : tablaOperadores.Rows.Add(Fila)
			Fila = tablaOperadores.NewRow
			Fila(0) = 3 : Fila(1) = "ORANGE" : tablaOperadores.Rows.Add(Fila)
			Fila = tablaOperadores.NewRow
			' Codes jump from 3 to 32, so a row's position is not its code: code 32 sits at
			' zero-based row 3.
			Fila(0) = 32 : Fila(1) = "YOIGO" : tablaOperadores.Rows.Add(Fila)
			Fila = tablaOperadores.NewRow
			Fila(0) = 33 : Fila(1) = "CARREFOUR" : tablaOperadores.Rows.Add(Fila)
			Fila = tablaOperadores.NewRow
			' Codes 50 to 63 are all names with the same "MOV-" prefix, stored as plain strings
			' like every other entry.
			Fila(0) = 50 : Fila(1) = "MOV-COLOMBIA" : tablaOperadores.Rows.Add(Fila)
			Fila = tablaOperadores.NewRow
			Fila(0) = 51 : Fila(1) = "MOV-ECUADOR" : tablaOperadores.Rows.Add(Fila)
			Fila = tablaOperadores.NewRow
			Fila(0) = 54 : Fila(1) = "LEBARA_ON" : tablaOperadores.Rows.Add(Fila)
			Fila = tablaOperadores.NewRow
			Fila(0) = 56 : Fila(1) = "MASMOVIL_ON" : tablaOperadores.Rows.Add(Fila)
			Fila = tablaOperadores.NewRow
			Fila(0) = 58 : Fila(1) = "EUSKALTEL" : tablaOperadores.Rows.Add(Fila)
			Fila = tablaOperadores.NewRow
			Fila(0) = 59 : Fila(1) = "MOV-GUATEMALA" : tablaOperadores.Rows.Add(Fila)
			Fila = tablaOperadores.NewRow
			Fila(0) = 60 : Fila(1) = "MOV-NICARAGUA" : tablaOperadores.Rows.Add(Fila)
			Fila = tablaOperadores.NewRow
			Fila(0) = 61 : Fila(1) = "MOV-PANAMA" : tablaOperadores.Rows.Add(Fila)
			Fila = tablaOperadores.NewRow
			Fila(0) = 62 : Fila(1) = "MOV-ELSALVADOR" : tablaOperadores.Rows.Add(Fila)
			Fila = tablaOperadores.NewRow
			Fila(0) = 63 : Fila(1) = "MOV-MEXICO" : tablaOperadores.Rows.Add(Fila)

			' A second run starts here at 67. Codes 82, 87, 103 and 107 are skipped inside it, and
			' after 116 the codes jump to 123.
			Fila = tablaOperadores.NewRow
			Fila(0) = 67 : Fila(1) = "GLOBE" : tablaOperadores.Rows.Add(Fila)
			Fila = tablaOperadores.NewRow
			Fila(0) = 68 : Fila(1) = "SMART" : tablaOperadores.Rows.Add(Fila)
			Fila = tablaOperadores.NewRow
			Fila(0) = 69 : Fila(1) = "SUN" : tablaOperadores.Rows.Add(Fila)
			Fila = tablaOperadores.NewRow
			Fila(0) = 70 : Fila(1) = "INDOSAT" : tablaOperadores.Rows.Add(Fila)
			Fila = tablaOperadores.NewRow
			Fila(0) = 71 : Fila(1) = "TELKOMSEL" : tablaOperadores.Rows.Add(Fila)
			Fila = tablaOperadores.NewRow
			Fila(0) = 72 : Fila(1) = "XL" : tablaOperadores.Rows.Add(Fila)
			Fila = tablaOperadores.NewRow
			Fila(0) = 73 : Fila(1) = "AXIS" : tablaOperadores.Rows.Add(Fila)
			Fila = tablaOperadores.NewRow
			Fila(0) = 74 : Fila(1) = "DIALOG" : tablaOperadores.Rows.Add(Fila)
			Fila = tablaOperadores.NewRow
			Fila(0) = 75 : Fila(1) = "TIGO" : tablaOperadores.Rows.Add(Fila)
			Fila = tablaOperadores.NewRow
			Fila(0) = 76 : Fila(1) = "SUNTEL" : tablaOperadores.Rows.Add(Fila)
			Fila = tablaOperadores.NewRow
			Fila(0) = 77 : Fila(1) = "VINAPHONE" : tablaOperadores.Rows.Add(Fila)
			Fila = tablaOperadores.NewRow
			Fila(0) = 78 : Fila(1) = "S-FONE" : tablaOperadores.Rows.Add(Fila)
			Fila = tablaOperadores.NewRow
			Fila(0) = 79 : Fila(1) = "CHINAMOBILE" : tablaOperadores.Rows.Add(Fila)
			Fila = tablaOperadores.NewRow
			Fila(0) = 80 : Fila(1) = "MTS" : tablaOperadores.Rows.Add(Fila)
			Fila = tablaOperadores.NewRow
			Fila(0) = 81 : Fila(1) = "MEGAFON" : tablaOperadores.Rows.Add(Fila)
			Fila = tablaOperadores.NewRow
			Fila(0) = 83 : Fila(1) = "SMARTS" : tablaOperadores.Rows.Add(Fila)
			Fila = tablaOperadores.NewRow
			' The name is stored with its trailing underscore, so an exact name comparison has to
			' include it.
			Fila(0) = 84 : Fila(1) = "TELE2_" : tablaOperadores.Rows.Add(Fila)
			Fila = tablaOperadores.NewRow
			Fila(0) = 85 : Fila(1) = "IDEAS-AIRTEL" : tablaOperadores.Rows.Add(Fila)
			Fila = tablaOperadores.NewRow
			Fila(0) = 86 : Fila(1) = "VOLGATELECOM" : tablaOperadores.Rows.Add(Fila)
			Fila = tablaOperadores.NewRow
			Fila(0) = 88 : Fila(1) = "AIRCEL" : tablaOperadores.Rows.Add(Fila)
			Fila = tablaOperadores.NewRow
			Fila(0) = 89 : Fila(1) = "TATA" : tablaOperadores.Rows.Add(Fila)
			Fila = tablaOperadores.NewRow
			Fila(0) = 90 : Fila(1) = "GSM" : tablaOperadores.Rows.Add(Fila)
			Fila = tablaOperadores.NewRow
			Fila(0) = 91 : Fila(1) = "NEOGSM" : tablaOperadores.Rows.Add(Fila)
			Fila = tablaOperadores.NewRow
			Fila(0) = 92 : Fila(1) = "BEELINE" : tablaOperadores.Rows.Add(Fila)
			Fila = tablaOperadores.NewRow
			Fila(0) = 93 : Fila(1) = "UMNIAH" : tablaOperadores.Rows.Add(Fila)
			Fila = tablaOperadores.NewRow
			Fila(0) = 94 : Fila(1) = "ORANGECAMEROON" : tablaOperadores.Rows.Add(Fila)
			Fila = tablaOperadores.NewRow
			Fila(0) = 95 : Fila(1) = "DIGIMOBIL" : tablaOperadores.Rows.Add(Fila)
			Fila = tablaOperadores.NewRow
			Fila(0) = 96 : Fila(1) = "UFONE" : tablaOperadores.Rows.Add(Fila)
			Fila = tablaOperadores.NewRow
			Fila(0) = 97 : Fila(1) = "WARIDTELECOM" : tablaOperadores.Rows.Add(Fila)
			Fila = tablaOperadores.NewRow
			Fila(0) = 98 : Fila(1) = "MOBILINK" : tablaOperadores.Rows.Add(Fila)
			Fila = tablaOperadores.NewRow
			Fila(0) = 99 : Fila(1) = "INSTA" : tablaOperadores.Rows.Add(Fila)
			Fila = tablaOperadores.NewRow
			Fila(0) = 100 : Fila(1) = "ZONG" : tablaOperadores.Rows.Add(Fila)
			Fila = tablaOperadores.NewRow
			Fila(0) = 101 : Fila(1) = "TELENOR" : tablaOperadores.Rows.Add(Fila)
			Fila = tablaOperadores.NewRow
			Fila(0) = 102 : Fila(1) = "PTDCALLINGCARD" : tablaOperadores.Rows.Add(Fila)
			Fila = tablaOperadores.NewRow
			Fila(0) = 104 : Fila(1) = "VODAFONETURKEY" : tablaOperadores.Rows.Add(Fila)
			Fila = tablaOperadores.NewRow
			Fila(0) = 105 : Fila(1) = "TIGOLAOS" : tablaOperadores.Rows.Add(Fila)
			Fila = tablaOperadores.NewRow
			Fila(0) = 106 : Fila(1) = "NSS" : tablaOperadores.Rows.Add(Fila)
			Fila = tablaOperadores.NewRow
			Fila(0) = 108 : Fila(1) = "SIMYO" : tablaOperadores.Rows.Add(Fila)
			Fila = tablaOperadores.NewRow
			Fila(0) = 109 : Fila(1) = "BLAU" : tablaOperadores.Rows.Add(Fila)
			Fila = tablaOperadores.NewRow
			Fila(0) = 110 : Fila(1) = "XLMOVIL" : tablaOperadores.Rows.Add(Fila)
			Fila = tablaOperadores.NewRow
			Fila(0) = 111 : Fila(1) = "TALKOUT" : tablaOperadores.Rows.Add(Fila)
			Fila = tablaOperadores.NewRow
			Fila(0) = 112 : Fila(1) = "MUNDIMOVIL" : tablaOperadores.Rows.Add(Fila)
			Fila = tablaOperadores.NewRow
			Fila(0) = 113 : Fila(1) = "CLM" : tablaOperadores.Rows.Add(Fila)
			Fila = tablaOperadores.NewRow
			Fila(0) = 114 : Fila(1) = "HONGDA" : tablaOperadores.Rows.Add(Fila)
			Fila = tablaOperadores.NewRow
			Fila(0) = 115 : Fila(1) = "VUELINGMOVIL" : tablaOperadores.Rows.Add(Fila)
			Fila = tablaOperadores.NewRow
			Fila(0) = 116 : Fila(1) = "HABLAFACIL" : tablaOperadores.Rows.Add(Fila)
			Fila = tablaOperadores.NewRow
			Fila(0) = 123 : Fila(1) = "HITSMOBILE" : tablaOperadores.Rows.Add(Fila)
			Fila = tablaOperadores.NewRow
			Fila(0) = 125 : Fila(1) = "LLAMAYA_ON" : tablaOperadores.Rows.Add(Fila)
			Fila = tablaOperadores.NewRow
			Fila(0) = 127 : Fila(1) = "ORBITEL_ON" : tablaOperadores.Rows.Add(Fila)
			Fila = tablaOperadores.NewRow
			' This name contains a space, unlike most entries, which matters for any comparison on
			' Nombre.
			Fila(0) = 130 : Fila(1) = "LYCA MOBILE" : tablaOperadores.Rows.Add(Fila)
			Fila = tablaOperadores.NewRow
			Fila(0) = 131 : Fila(1) = "ORTEL" : tablaOperadores.Rows.Add(Fila)
			Fila = tablaOperadores.NewRow
			Fila(0) = 132 : Fila(1) = "ORANGE DOMINICANA" : tablaOperadores.Rows.Add(Fila)
			Fila = tablaOperadores.NewRow
			Fila(0) = 133 : Fila(1) = "ORANGE RUMANIA" : tablaOperadores.Rows.Add(Fila)
			Fila = tablaOperadores.NewRow
			Fila(0) = 134 : Fila(1) = "UNEFONEMEXICO" : tablaOperadores.Rows.Add(Fila)
			Fila = tablaOperadores.NewRow
			' This is the last and highest code, giving 70 rows in all. No PrimaryKey is set, so
			' Rows.Find cannot be used; a lookup such as Select("Codigo = 139") works instead.
			Fila(0) = 139 : Fila(1) = "TUENTI" : tablaOperadores.Rows.Add(Fila)

		End If
	End Sub

End Class
