''' <summary>
''' Loads the special reports named in the configuration XML into a report selector. The loading
''' method is Private Shared, so only code inside this class can call it, and it needs no instance.
''' </summary>
Public Class SpecialListingLoader
#Region "TIPOS LISTADOS ESPECIALES"
    ''' <summary>
    ''' Numbering starts at 1, and each later member is one more than the one before it. So Listing2
    ''' = 2, Listing50 = 50 and Listing100 = 100. No member has the value 0, so a
    ''' default-initialised variable of this type matches none of the named members.
    ''' </summary>
    Public Enum SpecialListingId
        ''' <summary>
        ''' Only the first value is given explicitly, so every later value depends on its position.
        ''' Inserting a member right after Listing1 would make Listing2 = 3 and shift every value
        ''' after it by one.
        ''' </summary>
        Listing1 = 1
        ''' <summary>
        ''' Listing2 has no value of its own, so it takes Listing1 + 1 = 2. Giving any later member
        ''' an explicit value would restart the counting from that member, and every member below it
        ''' would follow the new number.
        ''' </summary>
        Listing2
        Listing3
        Listing4
        Listing5
        ''' <summary>
        ''' Listing6 is 6 because it is the sixth line counted from Listing1.
        ''' </summary>
        Listing6
        Listing7
        Listing8
        Listing9
        Listing10
        ''' <summary>
        ''' The order of the lines sets the values. Swapping the Listing10 and Listing11 lines would
        ''' give Listing11 = 10 and Listing10 = 11, and it would still compile without any error.
        ''' </summary>
        Listing11
        Listing12
        Listing13
        Listing14
        Listing15
        Listing16
        Listing17
        Listing18
        Listing19
        ''' <summary>
        ''' Listing20 is 20 only because the 19 members above it run without a gap.
        ''' </summary>
        Listing20
        Listing21
        Listing22
        Listing23
        Listing24
        Listing25
        Listing26
        Listing27
        Listing28
        Listing29
        ''' <summary>
        ''' There is no As clause, so the underlying type is Integer. Values 1 to 100 fit easily,
        ''' and CInt(Listing30) gives 30.
        ''' </summary>
        Listing30
        Listing31
        Listing32
        Listing33
        Listing34
        Listing35
        Listing36
        Listing37
        Listing38
        Listing39
        ''' <summary>
        ''' Listing40 = 40. Code that stores CInt of a member and later converts it back gets the
        ''' same member only while no line above has been added or removed.
        ''' </summary>
        Listing40
        Listing41
        Listing42
        Listing43
        Listing44
        Listing45
        Listing46
        Listing47
        Listing48
        Listing49
        ''' <summary>
        ''' CType from an Integer does not check the range. CType(150, SpecialListingId) runs and
        ''' holds a value that no member names, and [Enum].IsDefined returns False for it, where for
        ''' 50 it returns True.
        ''' </summary>
        Listing50
        Listing51
        Listing52
        Listing53
        Listing54
        Listing55
        Listing56
        Listing57
        Listing58
        Listing59
        ''' <summary>
        ''' Removing any one member above this line, for example Listing40, would lower every later
        ''' value by one. Listing60 would become 59.
        ''' </summary>
        Listing60
        Listing61
        Listing62
        Listing63
        Listing64
        Listing65
        Listing66
        Listing67
        Listing68
        Listing69
        ''' <summary>
        ''' [Enum].Parse with "Listing70" returns the member whose value is 70. The name and the
        ''' number agree only while the list keeps this unbroken order.
        ''' </summary>
        Listing70
        Listing71
        Listing72
        Listing73
        Listing74
        Listing75
        Listing76
        Listing77
        Listing78
        Listing79
        ''' <summary>
        ''' ToString on this member gives "Listing80" and CInt gives 80. The digits in each name
        ''' equal its value only because of the positions, not because of any explicit assignment.
        ''' </summary>
        Listing80
        Listing81
        Listing82
        Listing83
        Listing84
        Listing85
        Listing86
        Listing87
        Listing88
        Listing89
        ''' <summary>
        ''' Listing90 is the 90th line from Listing1. Counting the members is therefore the way to
        ''' check a value here.
        ''' </summary>
        Listing90
        Listing91
        Listing92
        Listing93
        Listing94
        Listing95
        Listing96
        Listing97
        Listing98
        ''' <summary>
        ''' Listing99 = 99, and the only member after it is Listing100.
        ''' </summary>
        Listing99
        ''' <summary>
        ''' Listing100 = 100 is the highest member. Values above 100 have no name in this
        ''' enumeration.
        ''' </summary>
        Listing100
    End Enum

    ''' <summary>
    ''' Adds one selector entry for each configuration row whose file name matches a Case below, in
    ''' the order the rows appear in the file. A row whose file name matches no Case is skipped
    ''' without any error. If the configuration file does not exist, the selector is left as it was
    ''' and no error is raised. Entries are added to whatever the selector already holds, and
    ''' nothing here clears it first. The selector reference itself is never reassigned in this
    ''' method.
    ''' </summary>
    Private Shared Sub LoadSpecialListings(ByRef pSelListados As CapaUtil.zClsSelectorListados)
        'RESUMEN: Cargar todos los listados especiales
        'PARAMETROS: Selector de listados

        'Declaraciones
        Dim dsListadosEspeciales As New CapaDatos.DsConfigListadosEspeciales
        ' Overwritten from each row before it is used, so no value carries over from one row to
        ' the next.
        Dim sNombreListado As String = ""
        ' Read from every row, including rows whose file name matches no Case. In those rows the
        ' value is simply not used.
        Dim sTituloListado As String = ""
        ' The file name is appended to the special reports folder after a backslash. The folder
        ' value is therefore expected without a trailing separator; with one, the path contains
        ' two separators in a row.
        Dim sRutaConfigListados = ""

        'RUTA FICHERO XML CONFIG. LISTADOS ESPECIALES
        sRutaConfigListados = CapaUtil.zClsAplicacion.Rutas.ListadosEspeciales & "\CONFIG_LISTADOS_ESPECIALES.XML"

        'COMPRUEBA SI EXISTE EL FICHERO XML DE CONFIGURACION DE LISTADOS ESPECIALES
        If CapaUtil.zClsAplicacion.RemoteFileSystem.FileExists(sRutaConfigListados) Then
            ' The whole configuration file is read into memory, and the dataset is filled from
            ' that stream rather than from the path. This read only happens after the existence
            ' check above has passed.
            Dim msXml As IO.MemoryStream = CapaUtil.zClsAplicacion.RemoteFileSystem.FileToMemoryStream(sRutaConfigListados)
            ' There is no error handling here, so malformed XML raises an exception out of this
            ' method before any entry is added to the selector.
            dsListadosEspeciales.ReadXml(msXml)

            ' Rows are visited in the order ReadXml loaded them, which sets the order of the
            ' selector entries. If the file has no Lineas_Listados rows, the loop does nothing and
            ' the selector is unchanged.
            For Each dr As CapaDatos.DsConfigListadosEspeciales.Lineas_ListadosRow In dsListadosEspeciales.Lineas_Listados

                'AGREGA AL SELECTOR DE LISTADOS
                sNombreListado = dr.Nombre_Listado
                ' The title is passed to the selector exactly as read. It is not checked here for
                ' being empty or for repeating another row's title.
                sTituloListado = dr.Titulo_Listado

                ' Matching compares the whole file name string, including the ".rpt" extension. A
                ' name that differs in any character, or that carries a folder path, falls through
                ' every Case. There is no Case Else, so such a row adds nothing and reports
                ' nothing.
                Select Case sNombreListado

                    ' Names 1 to 21 map to the report kind 1000 + that number. For
                    ' example, "CrListadoEspecial7.rpt" maps to Kind1007 and
                    ' "CrListadoEspecial21.rpt" to Kind1021.
                    Case "CrListadoEspecial1.rpt"

                        ' Each matched row makes its own CreateReport call. A file name listed in
                        ' two rows therefore produces two selector entries, each with its own
                        ' title. The CType cast raises InvalidCastException if the factory returns
                        ' an object that is not a zClsListado.
                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1001), CapaUtil.zClsListado), sTituloListado)

                    ' The comparison is whole-string equality, not prefix matching.
                    ' "CrListadoEspecial2.rpt", "CrListadoEspecial21.rpt" and
                    ' "CrListadoEspecial1322.rpt" are different strings, so a row lands in at most
                    ' one Case even where the digits overlap.
                    Case "CrListadoEspecial2.rpt"

                        ' Each kind name is "Kind10" followed by the report number padded to at
                        ' least two digits. Here 2 becomes "02", which gives Kind1002. The same
                        ' rule gives Kind1045 for 45 and Kind10123 for 123.
                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1002), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial3.rpt"

                        ' The factory call is evaluated as an argument before Add runs. If
                        ' creating the Kind1003 report throws, nothing is added for this row.
                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1003), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial4.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1004), CapaUtil.zClsListado), sTituloListado)

                    ' For report numbers 1 to 9 the file name holds the bare digit, while the kind
                    ' name pads it: 5 appears as "5" in the file name and as "05" in Kind1005.
                    Case "CrListadoEspecial5.rpt"

                        ' A row whose Nombre_Listado is "CrListadoEspecial5.rpt" and whose
                        ' Titulo_Listado is T yields one selector entry: a Kind1005 report
                        ' labelled T.
                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1005), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial6.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1006), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial7.rpt"

                        ' Add takes two arguments, the report object cast to zClsListado and the
                        ' title from the current row. The order of the entries follows the order
                        ' of the rows, not the order of the Cases.
                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1007), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial8.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1008), CapaUtil.zClsListado), sTituloListado)

                    ' No name with a leading zero is listed. "CrListadoEspecial09.rpt" matches no
                    ' Case, even though the kind for report 9 is spelled Kind1009.
                    Case "CrListadoEspecial9.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1009), CapaUtil.zClsListado), sTituloListado)

                    ' Two-digit names without the "13" run from here up to 21. Report 10 is
                    ' written as "10" in the name and gives Kind1010.
                    Case "CrListadoEspecial10.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1010), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial11.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1011), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial12.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1012), CapaUtil.zClsListado), sTituloListado)

                    ' Here "13" is report 13 itself and maps to Kind1013. It has nothing to do
                    ' with the "13" written before report numbers from 22 up, because the full
                    ' strings differ in length and content.
                    Case "CrListadoEspecial13.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1013), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial14.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1014), CapaUtil.zClsListado), sTituloListado)

                    ' Report 15 follows the same rule: "15" after "CrListadoEspecial" in the file
                    ' name, "Kind10" + "15" for the kind.
                    Case "CrListadoEspecial15.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1015), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial16.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1016), CapaUtil.zClsListado), sTituloListado)

                    ' Select Case runs the first Case whose string equals the name and then leaves
                    ' the block. No two Case strings here are equal, so moving this block
                    ' elsewhere in the list would not change which row it matches.
                    Case "CrListadoEspecial17.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1017), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial18.rpt"

                        ' If CreateReport or Add throws while handling a row with this name, the
                        ' entries already added for earlier rows stay in the selector. Later rows
                        ' are never read, because nothing in this method catches the exception.
                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1018), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial19.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1019), CapaUtil.zClsListado), sTituloListado)

                    ' Report 20 maps to Kind1020. Only this unprefixed spelling is listed for it,
                    ' so "CrListadoEspecial1320.rpt" matches no Case.
                    Case "CrListadoEspecial20.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1020), CapaUtil.zClsListado), sTituloListado)

                    ' The unprefixed range ends at 21. The "13" form is accepted only from 22
                    ' upward, so "CrListadoEspecial1321.rpt" matches no Case and the row is
                    ' skipped.
                    Case "CrListadoEspecial21.rpt"

                        ' 21 already has two digits, so no padding is needed: "Kind10" + "21" is
                        ' Kind1021.
                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1021), CapaUtil.zClsListado), sTituloListado)

                    ' From report kind 22 onward, the file name has "13" written before the report
                    ' number. "CrListadoEspecial1322.rpt" maps to Kind1022 and
                    ' "CrListadoEspecial1345.rpt" to Kind1045. A row naming
                    ' "CrListadoEspecial22.rpt" therefore matches no Case and is skipped.
                    Case "CrListadoEspecial1322.rpt"

                        ' Removing "CrListadoEspecial13" from the front of
                        ' "CrListadoEspecial1322.rpt" and ".rpt" from the end leaves 22, and
                        ' "Kind10" + "22" gives Kind1022.
                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1022), CapaUtil.zClsListado), sTituloListado)

                    ' Report 23 is written only as "1323". A row that names
                    ' "CrListadoEspecial23.rpt" gets no entry, while "CrListadoEspecial1323.rpt"
                    ' gets a Kind1023 report.
                    Case "CrListadoEspecial1323.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1023), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial1324.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1024), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial1325.rpt"

                        ' "1325" yields report 25 and so Kind1025. The file-name digits differ
                        ' from the kind name by the extra "13" and the missing "10".
                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1025), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial1326.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1026), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial1327.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1027), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial1328.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1028), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial1329.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1029), CapaUtil.zClsListado), sTituloListado)

                    ' "CrListadoEspecial1330.rpt" is listed but "CrListadoEspecial30.rpt" is not,
                    ' so only the prefixed spelling produces the Kind1030 entry.
                    Case "CrListadoEspecial1330.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1030), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial1331.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1031), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial1332.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1032), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial1333.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1033), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial1334.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1034), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial1335.rpt"

                        ' Like every branch, this one creates a report only when its name matches.
                        ' Rows for other names never call CreateReport with Kind1035.
                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1035), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial1336.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1036), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial1337.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1037), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial1338.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1038), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial1339.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1039), CapaUtil.zClsListado), sTituloListado)

                    ' The name ends "1340". After the leading "13" comes 40, so the branch below
                    ' creates Kind1040.
                    Case "CrListadoEspecial1340.rpt"

                        ' Kind1040 is "Kind10" followed by "40". The "10" in the kind name and the
                        ' "13" in the file name are fixed parts and never hold the report number.
                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1040), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial1341.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1041), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial1342.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1042), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial1343.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1043), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial1344.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1044), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial1345.rpt"

                        ' Report 45 uses the same two fixed parts as the other prefixed names, and
                        ' no other check is applied to the row before the report is created.
                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1045), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial1346.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1046), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial1347.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1047), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial1348.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1048), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial1349.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1049), CapaUtil.zClsListado), sTituloListado)

                    ' "1350" is read as "13" + "50", so this branch handles report 50 and creates
                    ' Kind1050.
                    Case "CrListadoEspecial1350.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1050), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial1351.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1051), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial1352.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1052), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial1353.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1053), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial1354.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1054), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial1355.rpt"

                        ' The row's title reaches Add unchanged. The same Kind1055 report kind can
                        ' appear under different titles when several rows name this file.
                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1055), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial1356.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1056), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial1357.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1057), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial1358.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1058), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial1359.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1059), CapaUtil.zClsListado), sTituloListado)

                    ' Report 60 is spelled "1360" in the configuration row and Kind1060 in the
                    ' factory call.
                    Case "CrListadoEspecial1360.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1060), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial1361.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1061), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial1362.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1062), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial1363.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1063), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial1364.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1064), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial1365.rpt"

                        ' Report 65: file name digits "1365", kind name Kind1065.
                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1065), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial1366.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1066), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial1367.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1067), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial1368.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1068), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial1369.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1069), CapaUtil.zClsListado), sTituloListado)

                    ' "1370" is read as "13" + "70", so this branch handles report 70 and
                    ' Kind1070.
                    Case "CrListadoEspecial1370.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1070), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial1371.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1071), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial1372.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1072), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial1373.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1073), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial1374.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1074), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial1375.rpt"

                        ' Report 75 is added with whatever title its row carries, including an
                        ' empty one, since the title is not inspected before Add.
                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1075), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial1376.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1076), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial1377.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1077), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial1378.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1078), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial1379.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1079), CapaUtil.zClsListado), sTituloListado)

                    ' "1380" gives report 80, and the branch below creates Kind1080.
                    Case "CrListadoEspecial1380.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1080), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial1381.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1081), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial1382.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1082), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial1383.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1083), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial1384.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1084), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial1385.rpt"

                        ' Report 85: "CrListadoEspecial1385.rpt" leads to Kind1085. The row must
                        ' use exactly this spelling.
                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1085), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial1386.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1086), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial1387.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1087), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial1389.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1089), CapaUtil.zClsListado), sTituloListado)

                    ' "1390" is read as "13" + "90", so this branch creates Kind1090.
                    Case "CrListadoEspecial1390.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1090), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial1391.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1091), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial1392.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1092), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial1393.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1093), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial1394.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1094), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial1395.rpt"

                        ' Report 95 follows the same mapping: "1395" in the name, Kind1095 in the
                        ' call.
                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1095), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial1396.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1096), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial1397.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1097), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial1398.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1098), CapaUtil.zClsListado), sTituloListado)

                    ' "1399" is the largest two-digit report number in the prefixed form. Report
                    ' 100 needs three digits, so the next name grows by one character.
                    Case "CrListadoEspecial1399.rpt"

                        ' Kind1099 is the last kind spelled "Kind10" plus two digits. From report
                        ' 100 on, the number has three digits and the kind names become five
                        ' digits after "Kind", as in Kind10100.
                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind1099), CapaUtil.zClsListado), sTituloListado)

                    ' From report kind 100 upward, the same "13" comes before a three-digit
                    ' number. "CrListadoEspecial13100.rpt" maps to Kind10100 and
                    ' "CrListadoEspecial13160.rpt" to Kind10160.
                    Case "CrListadoEspecial13100.rpt"

                        ' No padding applies here: "Kind10" + "100" gives Kind10100. The
                        ' three-digit names run without a gap from "13100" to "13160", which makes
                        ' 61 Cases in this range.
                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind10100), CapaUtil.zClsListado), sTituloListado)

                    ' The three-digit names keep the "13" as well. "CrListadoEspecial101.rpt"
                    ' matches no Case, while "CrListadoEspecial13101.rpt" gives Kind10101.
                    Case "CrListadoEspecial13101.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind10101), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial13102.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind10102), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial13103.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind10103), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial13104.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind10104), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial13105.rpt"

                        ' Report 105: "13" + "105" in the file name, "Kind10" + "105" = Kind10105
                        ' in the call.
                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind10105), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial13106.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind10106), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial13107.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind10107), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial13108.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind10108), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial13109.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind10109), CapaUtil.zClsListado), sTituloListado)

                    ' "13110" is split as "13" and "110", so this branch handles report 110 and
                    ' creates Kind10110.
                    Case "CrListadoEspecial13110.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind10110), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial13111.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind10111), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial13112.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind10112), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial13113.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind10113), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial13114.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind10114), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial13115.rpt"

                        ' Report 115 maps to Kind10115. One matching row adds exactly one entry.
                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind10115), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial13116.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind10116), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial13117.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind10117), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial13118.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind10118), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial13119.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind10119), CapaUtil.zClsListado), sTituloListado)

                    ' "13120" is read as "13" + "120", so the branch below creates Kind10120.
                    Case "CrListadoEspecial13120.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind10120), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial13121.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind10121), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial13122.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind10122), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial13123.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind10123), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial13124.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind10124), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial13125.rpt"

                        ' Report 125: "CrListadoEspecial13125.rpt" leads to Kind10125, with the
                        ' row's own title.
                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind10125), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial13126.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind10126), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial13127.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind10127), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial13128.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind10128), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial13129.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind10129), CapaUtil.zClsListado), sTituloListado)

                    ' "13130" gives report 130, and the branch below creates Kind10130.
                    Case "CrListadoEspecial13130.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind10130), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial13131.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind10131), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial13132.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind10132), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial13133.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind10133), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial13134.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind10134), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial13135.rpt"

                        ' Report 135 is added at the position of its row in the file. A row for
                        ' 135 that comes before a row for 102 therefore appears first in the
                        ' selector.
                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind10135), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial13136.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind10136), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial13137.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind10137), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial13138.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind10138), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial13139.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind10139), CapaUtil.zClsListado), sTituloListado)

                    ' "13140" is read as "13" + "140", so this branch creates Kind10140.
                    Case "CrListadoEspecial13140.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind10140), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial13141.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind10141), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial13142.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind10142), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial13143.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind10143), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial13144.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind10144), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial13145.rpt"

                        ' Report 145: "13145" in the name, Kind10145 in the factory call.
                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind10145), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial13146.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind10146), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial13147.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind10147), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial13148.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind10148), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial13149.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind10149), CapaUtil.zClsListado), sTituloListado)

                    ' "13150" gives report 150, and the branch below creates Kind10150.
                    Case "CrListadoEspecial13150.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind10150), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial13151.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind10151), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial13152.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind10152), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial13153.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind10153), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial13154.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind10154), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial13155.rpt"

                        ' Report 155 maps to Kind10155. The name is compared in full, so
                        ' "CrListadoEspecial13155.RPT.bak" or any other variant falls through.
                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind10155), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial13156.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind10156), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial13157.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind10157), CapaUtil.zClsListado), sTituloListado)

                    Case "CrListadoEspecial13158.rpt"

                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind10158), CapaUtil.zClsListado), sTituloListado)

                    ' "13159" is read as "13" + "159", so this is the second-to-last mapped name
                    ' and creates Kind10159.
                    Case "CrListadoEspecial13159.rpt"

                        ' Kind10159 is "Kind10" followed by "159". The same split applies to the
                        ' final Case below.
                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind10159), CapaUtil.zClsListado), sTituloListado)

                    ' "CrListadoEspecial13161.rpt" or any higher number matches no Case, so a row
                    ' naming it is read but adds nothing.
                    Case "CrListadoEspecial13160.rpt"

                        ' This is the last mapped name, and report kind 160 is the highest one
                        ' this method creates. A new special report needs both its own Case here
                        ' and a row in the configuration file, or it never appears in the
                        ' selector.
                        pSelListados.Add(CType(ReportFactory.CreateReport(ReportFactory.ReportKind.Kind10160), CapaUtil.zClsListado), sTituloListado)

                End Select
            Next
        End If
    End Sub
#End Region
End Class
