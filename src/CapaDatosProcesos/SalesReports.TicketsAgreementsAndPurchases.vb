' Builds two listings for the SalesReports class, each by overriding GenerarDatos, filling a
' General1DataTable and binding it with EnlazarListado. TicketsAndAgreementsReport reads every
' season sorted by start date. It puts the chosen season and up to three earlier ones into slots 1
' to 4, and slot 5 catches every other season. It then loads ticket sales and delivery-note sales
' filtered by the report parameters and places each row's units and total in the column of its
' season's slot. PurchasesReport runs three grouped queries (purchase delivery-note lines, ticket
' lines and sales delivery-note lines) and appends their totals to one table, purchases in one
' column and sales in the next. In both reports a running Contador numbers every appended row
' across all passes.
Imports CapaDatos
Imports CapaDatos_Gestion
Imports CapaUtil


Partial Public Class SalesReports
    ''' <summary>
    ''' Spreads ticket and delivery-note sales over five season columns so the selected season can
    ''' be compared with the seasons before it.
    ''' </summary>
    Public Class TicketsAndAgreementsReport
        Inherits ParameterListing

        Protected Overrides Sub GenerarDatos()
            Dim Ta1 As CapaUtil.zTableAdapter = New CapaUtil.zTableAdapter()
            Dim Ta2 As CapaUtil.zTableAdapter = New CapaUtil.zTableAdapter()
            Dim dt0 As CapaDatos.DsDocumentos.VistaVentasTicketsTyCDataTable = New CapaDatos.DsDocumentos.VistaVentasTicketsTyCDataTable()
            Dim dt0A As CapaDatos_Gestion.DsAlbaranesGestion.VistaVentasalbaranesTyCDataTable = New CapaDatos_Gestion.DsAlbaranesGestion.VistaVentasalbaranesTyCDataTable()
            Dim row0 As CapaDatos.DsDocumentos.VistaVentasTicketsTyCRow
            Dim row0A As CapaDatos_Gestion.DsAlbaranesGestion.VistaVentasalbaranesTyCRow
            Dim dt As CapaDatosProcesos.DsInformes.General1DataTable = New CapaDatosProcesos.DsInformes.General1DataTable()
            Dim Cadena As String
            Dim Contador As Decimal = 0
            ' Indexes run 0 to 5. Only 1 to 5 reach the output: 1 to 4 are named seasons and 5 is
            ' every other season. Index 0 is reset but never filled.
            Dim Unidades(5) As Decimal
            Dim Total(5) As Decimal

            ' A value of "1" means the active season was chosen. Any other value is taken as a
            ' season code and compared with Temporadas.Codigo.
            Dim VTemporada As String = CStr(Parametro("Temporada")).ToUpper()
            Dim DtTemporadas As CapaDatos.DsTemporadas.TemporadasDataTable = New CapaDatos.DsTemporadas.TemporadasDataTable()
            Dim DrTemporadas As CapaDatos.DsTemporadas.TemporadasRow
            Ta.FillMasivo(DtTemporadas, "*", "Temporadas", "", "", False, True, "")
            Dim EsTemporadaActiva As Boolean 'True si el usuario selecciona la Temporada Activa
            Dim Temporada() As Date 'Fechas iniciales de las temporadas
            Dim TemporadaF() As Date 'Fechas finales de las temporadas
            Dim CodTemporada() As String 'Codigos de las temporadas
            ' Cont ends as the last index of the season arrays. It stays -1 when the season list
            ' is not built, so later loops over 0 to Cont do not run.
            Dim Cont As Integer = -1
            Dim TFechaSelecionada As Date

            ' The slot arrays are sized 0 to 5 so their indexes match those of Unidades and Total.
            Dim limit As Integer = 5
            Dim FechaInicial(limit) As DateTime
            Dim FechaFinal(limit) As DateTime
            Dim VtTemporadas(limit) As String

            ' Slots 1 to 4 start with the minimum date and an empty code. They keep these values
            ' unless a selected season and its predecessors fill them below.
            For Invert = 1 To 4
                FechaInicial(Invert) = zSQL.FechaMinima()
                FechaFinal(Invert) = zSQL.FechaMinima()
                VtTemporadas(Invert) = ""
            Next

            '5:Otras temporadas
            FechaInicial(5) = zSQL.FechaMinima()
            ' Slot 5 covers the whole date range and carries a translated label. Rows whose season
            ' code matches none of slots 1 to 4 are put here.
            FechaFinal(5) = zSQL.FechaMaxima()
            VtTemporadas(5) = Traducs.Traducs.Traduc(12155)

            ' For the active season the season arrays are never built, so slots 1 to 4 keep their
            ' defaults.
            If VTemporada = "1" Then
                EsTemporadaActiva = True
            Else
                EsTemporadaActiva = False
                ' Sorting by Fecha_Inicial puts each season just after the one before it, so index
                ' n-1 is always the previous season. The arrays grow by one entry per row; the
                ' first ReDim creates them.
                For Each DrTemporadas In DtTemporadas.Select("", "Fecha_Inicial")
                    Cont += 1
                    If Cont = 0 Then
                        ReDim Temporada(0)
                        ReDim TemporadaF(0)
                        ReDim CodTemporada(0)
                    Else
                        ReDim Preserve Temporada(Cont)
                        ReDim Preserve TemporadaF(Cont)
                        ReDim Preserve CodTemporada(Cont)
                    End If
                    Temporada(Cont) = DrTemporadas.Fecha_Inicial
                    TemporadaF(Cont) = DrTemporadas.Fecha_Final
                    CodTemporada(Cont) = DrTemporadas.Codigo
                    ' Only the start date of the matching season is kept. Its position is found
                    ' again in the loop below. If no code matches, TFechaSelecionada keeps the
                    ' default Date value.
                    If DrTemporadas.Codigo = VTemporada Then
                        TFechaSelecionada = DrTemporadas.Fecha_Inicial
                    End If
                Next
            End If

            ' Defaults to 0, so when no start date matches, the earliest season is treated as the
            ' selected one.
            Dim PosTemporadaSel As Integer
            ' The search is by start date, so when two seasons share a start date the first one in
            ' sorted order wins.
            For Invert = 0 To Cont
                If Temporada(Invert) = TFechaSelecionada Then
                    PosTemporadaSel = Invert
                    Exit For
                End If
            Next


            ' With three or more earlier seasons, slots 1 to 4 get the selected season and the
            ' three before it. Example: sorted seasons A, B, C, D, E with D selected (position 3)
            ' give slot 1 = D, slot 2 = C, slot 3 = B, slot 4 = A.
            If PosTemporadaSel >= 3 Then
                FechaInicial(1) = Temporada(PosTemporadaSel)
                FechaFinal(1) = TemporadaF(PosTemporadaSel)
                VtTemporadas(1) = CodTemporada(PosTemporadaSel)

                FechaInicial(2) = Temporada(PosTemporadaSel - 1)
                FechaFinal(2) = TemporadaF(PosTemporadaSel - 1)
                VtTemporadas(2) = CodTemporada(PosTemporadaSel - 1)

                FechaInicial(3) = Temporada(PosTemporadaSel - 2)
                FechaFinal(3) = TemporadaF(PosTemporadaSel - 2)
                VtTemporadas(3) = CodTemporada(PosTemporadaSel - 2)

                FechaInicial(4) = Temporada(PosTemporadaSel - 3)
                FechaFinal(4) = TemporadaF(PosTemporadaSel - 3)
                VtTemporadas(4) = CodTemporada(PosTemporadaSel - 3)

            Else
                ' With fewer than three earlier seasons, slots are filled only down to index 0.
                ' Example: selected at position 1 fills slots 1 and 2, and slots 3 and 4 keep
                ' their defaults. For the active season nothing is filled.
                If EsTemporadaActiva = False Then
                    FechaInicial(1) = Temporada(PosTemporadaSel)
                    FechaFinal(1) = TemporadaF(PosTemporadaSel)
                    VtTemporadas(1) = CodTemporada(PosTemporadaSel)
                    If PosTemporadaSel - 1 >= 0 Then

                        FechaInicial(2) = Temporada(PosTemporadaSel - 1)
                        FechaFinal(2) = TemporadaF(PosTemporadaSel - 1)
                        VtTemporadas(2) = CodTemporada(PosTemporadaSel - 1)
                    End If
                    If PosTemporadaSel - 2 >= 0 Then
                        FechaInicial(3) = Temporada(PosTemporadaSel - 2)
                        FechaFinal(3) = TemporadaF(PosTemporadaSel - 2)
                        VtTemporadas(3) = CodTemporada(PosTemporadaSel - 2)
                    End If
                    If PosTemporadaSel - 3 >= 0 Then
                        FechaInicial(4) = Temporada(PosTemporadaSel - 3)
                        FechaFinal(4) = TemporadaF(PosTemporadaSel - 3)
                        VtTemporadas(4) = CodTemporada(PosTemporadaSel - 3)
                    End If
                End If
            End If

            ' Ticket filter: family, subfamily, default supplier, date and terminal ranges come
            ' from the report parameters. Temporada_Activa is compared with the raw selection,
            ' with single quotes doubled so the value stays one SQL literal.
            Cadena = "CodFamilia >= " & ParametroSQL("FamiliaInicial") & " AND CodFamilia <= " & ParametroSQL("FamiliaFinal") & " AND " & "CodSubfamilia >= " & ParametroSQL("SubFamiliaInicial") & " AND CodSubfamilia <= " & ParametroSQL("SubFamiliaFinal") & " AND " & "Proveedor_Por_Defecto >= " & ParametroSQL("ProvInicial") & " AND Proveedor_Por_Defecto <= " & ParametroSQL("ProvFinal") & " AND " & "Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND " & "Temporada_Activa =  '" & VTemporada.Replace("'", "''") & "' AND " & "Terminal >= " & ParametroSQL("TermInicial") & " AND Terminal <= " & ParametroSQL("TermFinal")
            Dim exitora As Boolean = False

            '----- Ventas de TICKETS de Temporada y Colecciones 
            Ta1.FillMasivo(dt0, "*", "VistaVentasTicketsTyC", Cadena, "", False, True, "")



            ' Each view row becomes one output row. The arrays are cleared first so values from
            ' the previous row are not carried over.
            For Each row0 In dt0

                For Invert = 0 To 5
                    Unidades(Invert) = 0
                    Total(Invert) = 0
                Next

                exitora = False
                ' The first slot whose code equals the row's season takes the row. Example: with
                ' slots D, C, B, A a row of season B lands in Unidades(3) and Total(3). Slot 5's
                ' label is also compared, but a miss falls into slot 5 anyway.
                For Invert = 1 To 5
                    If row0.Temporada = VtTemporadas(Invert) Then
                        Unidades(Invert) = row0.Unidades
                        Total(Invert) = row0.Total_Con_Rec_Dto
                        exitora = True
                        Exit For
                    End If
                Next

                If exitora = False Then
                    Unidades(5) = row0.Unidades
                    Total(5) = row0.Total_Con_Rec_Dto
                End If


                ' Contador is not reset between the ticket and delivery-note loops, so row numbers
                ' keep running through the whole table.
                Contador += 1
                Dim DescProv As String
                ' Null supplier, family and subfamily descriptions become empty strings before the
                ' row is added.
                If row0.IsNombreNull = True Then
                    DescProv = ""
                Else
                    DescProv = row0.Nombre
                End If

                Dim DescFam As String
                If row0.IsExpr1Null = True Then
                    DescFam = ""
                Else
                    DescFam = row0.Expr1
                End If

                Dim DescSub As String
                If row0.IsExpr2Null = True Then
                    DescSub = ""
                Else
                    DescSub = row0.Expr2
                End If


                ' Column order: counter, date, product code, family, supplier, two zeros, units
                ' for slots 1 to 5, subfamily as Int32, five zeros, totals for slots 1 to 5, then
                ' descriptions. The remaining fields are left blank or zero.
                dt.AddGeneral1Row(Contador, row0.Fecha, row0.PLU, row0.CodFamilia, row0.Proveedor_Por_Defecto, 0, 0, Unidades(1), Unidades(2), Unidades(3), Unidades(4), Unidades(5), Convert.ToInt32(row0.CodSubfamilia), 0, 0, 0, 0, 0, Total(1), Total(2), Total(3), Total(4), Total(5), DescFam, DescProv, "", DescSub, "", "", "", "", "", 0, 0, 0, 0, 0)
            Next

            ' Delivery-note filter: same ranges as the ticket filter, except it uses
            ' Temporada_Actual instead of Temporada_Activa and a series range instead of the
            ' terminal range.
            Cadena = "CodFamilia >= " & ParametroSQL("FamiliaInicial") & " AND CodFamilia <= " & ParametroSQL("FamiliaFinal") & " AND " & "CodSubfamilia >= " & ParametroSQL("SubFamiliaInicial") & " AND CodSubfamilia <= " & ParametroSQL("SubFamiliaFinal") & " AND " & "Proveedor_Por_Defecto >= " & ParametroSQL("ProvInicial") & " AND Proveedor_Por_Defecto <= " & ParametroSQL("ProvFinal") & " AND " & "Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND " & "Temporada_Actual = '" & VTemporada.Replace("'", "''") & "' AND " & "Serie >= " & ParametroSQL("SerieInicial") & " AND Serie <= " & ParametroSQL("SerieFinal")


            '--- Ventas de ALBARANES de COLECCIONES y TEMPORADA            
            Ta2.FillMasivo(dt0A, "*", "VistaVentasalbaranesTyC", Cadena, "", False, True, "")


            ' Uses the same slot mapping as the ticket loop, with Total in place of
            ' Total_Con_Rec_Dto and Articulo as the product code.
            For Each row0A In dt0A

                For Invert = 0 To 5
                    Unidades(Invert) = 0
                    Total(Invert) = 0
                Next

                exitora = False
                For Invert = 1 To 5
                    If row0A.Temporada = VtTemporadas(Invert) Then
                        Unidades(Invert) = row0A.Unidades
                        Total(Invert) = row0A.Total
                        exitora = True
                        Exit For
                    End If
                Next

                If exitora = False Then
                    Unidades(5) = row0A.Unidades
                    Total(5) = row0A.Total
                End If


                Contador += 1
                Dim DescProv As String
                If row0A.IsNombreNull = True Then
                    DescProv = ""
                Else
                    DescProv = row0A.Nombre
                End If

                Dim DescFam As String
                If row0A.IsExpr1Null = True Then
                    DescFam = ""
                Else
                    DescFam = row0A.Expr1
                End If

                Dim DescSub As String
                If row0A.IsExpr2Null = True Then
                    DescSub = ""
                Else
                    DescSub = row0A.Expr2
                End If


                dt.AddGeneral1Row(Contador, row0A.Fecha, row0A.Articulo, row0A.CodFamilia, row0A.Proveedor_Por_Defecto, 0, 0, Unidades(1), Unidades(2), Unidades(3), Unidades(4), Unidades(5), Convert.ToInt32(row0A.CodSubfamilia), 0, 0, 0, 0, 0, Total(1), Total(2), Total(3), Total(4), Total(5), DescFam, DescProv, "", DescSub, "", "", "", "", "", 0, 0, 0, 0, 0)
            Next


            'Para Usar T1, T2 en el TextObject
            AsignarParametro("T1", VtTemporadas(2), True)
            ' T1 to T3 receive slots 2 to 4, the seasons before the selected one. Slot 1 is not
            ' passed. For the active season these are empty strings.
            AsignarParametro("T2", VtTemporadas(3), True)
            AsignarParametro("T3", VtTemporadas(4), True)

            ' The table holds the ticket rows followed by the delivery-note rows.
            EnlazarListado(dt)
        End Sub
    End Class
    ''' <summary>
    ''' Puts grouped purchase totals and grouped sales totals per supplier, family and subfamily in
    ''' separate columns.
    ''' </summary>
    Public Class PurchasesReport
        Inherits ParameterListing

        Protected Overrides Sub GenerarDatos()

            Dim dt As CapaDatosProcesos.DsInformes.General1DataTable = New CapaDatosProcesos.DsInformes.General1DataTable()
            Dim Contador As Decimal = 0
            Dim Cadena As String
            Dim Dt0 As CapaDatosProcesos.DsListados.DtComprasTyCDataTable = New CapaDatosProcesos.DsListados.DtComprasTyCDataTable()
            Dim Row0 As CapaDatosProcesos.DsListados.DtComprasTyCRow
            Dim SubFamilia As String = ""
            Dim Familia As String = ""
            Dim NomProveedor As String = ""
            Dim CampoSELECT As String = ""
            Dim CampoFROM As String = ""
            Dim CampoGROUP As String = ""

            ' Purchases filter on the line's Cod_Proveedor and leave out inactive articles. The
            ' INNER JOINs below drop lines whose article, subfamily, family or supplier has no
            ' matching row.
            Cadena = "CodFamilia >= " & ParametroSQL("FamiliaInicial") & " AND CodFamilia <= " & ParametroSQL("FamiliaFinal") & " AND " & "CodSubfamilia >= " & ParametroSQL("SubFamiliaInicial") & " AND CodSubfamilia <= " & ParametroSQL("SubFamiliaFinal") & " AND " & "Cod_Proveedor >= " & ParametroSQL("ProvInicial") & " AND Cod_Proveedor <= " & ParametroSQL("ProvFinal") & " AND " & "Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND Articulo_Inactivo='False'"
            CampoSELECT = "SUM(AlbaranesC_Lineas.Uds) as Uds, SUM(AlbaranesC_Lineas.Total) as Total, AlbaranesC_Lineas.Cod_Proveedor, Articulos.CodFamilia, Articulos.CodSubfamilia, SubFamilias.Descripcion AS DescSubFam, Familias.Descripcion AS DescFam, Proveedores.Nombre"
            CampoFROM = "AlbaranesC_Lineas INNER JOIN Articulos ON AlbaranesC_Lineas.Cod_Articulo = Articulos.Codigo INNER JOIN SubFamilias ON Articulos.CodSubfamilia = SubFamilias.Codigo INNER JOIN Familias ON Articulos.CodFamilia = Familias.Codigo INNER JOIN Proveedores ON AlbaranesC_Lineas.Cod_Proveedor = Proveedores.Codigo"
            CampoGROUP = "AlbaranesC_Lineas.Cod_Proveedor, Articulos.CodFamilia, Articulos.CodSubfamilia, SubFamilias.Descripcion, Familias.Descripcion, Proveedores.Nombre"
            ' The aggregate is grouped by supplier, family, subfamily and their descriptions, so
            ' each result row is one such combination.
            Ta.FillMasivo(Dt0, CampoSELECT, CampoFROM, Cadena, "", False, True, CampoGROUP)


            For Each Row0 In Dt0
                Contador += 1

                If Row0.IsNombreNull = True Then
                    NomProveedor = ""
                Else
                    NomProveedor = Row0.Nombre
                End If

                If Row0.IsDescFamNull = True Then
                    Familia = ""
                Else
                    Familia = Row0.DescFam
                End If

                If Row0.IsDescSubFamNull = True Then
                    SubFamilia = ""
                Else
                    SubFamilia = Row0.DescSubFam
                End If
                ' Purchases go into the first units column and the first total column. The date is
                ' the minimum date and the product code is 0, because the rows are aggregates with
                ' no single date or article.
                dt.AddGeneral1Row(Contador, zSQL.FechaMinima, 0, Row0.CodFamilia, Row0.Cod_Proveedor, 0, 0, Row0.Uds, 0, 0, 0, 0, Convert.ToInt32(Row0.CodSubfamilia), 0, 0, 0, 0, 0, Row0.Total, 0, 0, 0, 0, Familia, NomProveedor, "", SubFamilia, "", "", "", "", "", 0, 0, 0, 0, 0)

            Next

            ' Ticket sales filter on the article's default supplier and the terminal range.
            ' Inactive articles are left out here too.
            Cadena = "CodFamilia >= " & ParametroSQL("FamiliaInicial") & " AND CodFamilia <= " & ParametroSQL("FamiliaFinal") & " AND " & "CodSubfamilia >= " & ParametroSQL("SubFamiliaInicial") & " AND CodSubfamilia <= " & ParametroSQL("SubFamiliaFinal") & " AND " & "Proveedor_Por_Defecto >= " & ParametroSQL("ProvInicial") & " AND Proveedor_Por_Defecto <= " & ParametroSQL("ProvFinal") & " AND " & "Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND " & "Terminal >= " & ParametroSQL("TermInicial") & " AND Terminal <= " & ParametroSQL("TermFinal") & " AND Articulo_Inactivo='False'"
            CampoSELECT = "SUM(Documentos_Lineas.Unidades) as Uds,  SUM(Documentos_Lineas.Total_Con_Rec_Dto) as Total,Articulos.Proveedor_Por_Defecto as Cod_Proveedor, Articulos.CodFamilia, Articulos.CodSubfamilia, SubFamilias.Descripcion AS DescSubFam,Familias.Descripcion AS DescFam, Proveedores.Nombre"
            ' The LEFT OUTER JOINs keep lines whose supplier, subfamily or family row is missing.
            ' Those rows come back with null descriptions, which the checks below turn into empty
            ' strings.
            CampoFROM = "Documentos_Lineas INNER JOIN Articulos ON Articulos.Codigo = Documentos_Lineas.PLU LEFT OUTER JOIN Proveedores ON Articulos.Proveedor_Por_Defecto = Proveedores.Codigo LEFT OUTER JOIN SubFamilias ON Articulos.CodSubfamilia = SubFamilias.Codigo LEFT OUTER JOIN Familias ON Articulos.CodFamilia = Familias.Codigo"
            CampoGROUP = "Articulos.CodFamilia, Articulos.CodSubfamilia, Articulos.Proveedor_Por_Defecto, Familias.Descripcion, SubFamilias.Descripcion , Proveedores.Nombre"
            ' Dt0 is the same table used for the purchase query.
            Ta.FillMasivo(Dt0, CampoSELECT, CampoFROM, Cadena, "", False, True, CampoGROUP)


            For Each Row0 In Dt0
                Contador += 1

                If Row0.IsNombreNull = True Then
                    NomProveedor = ""
                Else
                    NomProveedor = Row0.Nombre
                End If

                If Row0.IsDescFamNull = True Then
                    Familia = ""
                Else
                    Familia = Row0.DescFam
                End If

                If Row0.IsDescSubFamNull = True Then
                    SubFamilia = ""
                Else
                    SubFamilia = Row0.DescSubFam
                End If

                ' Sales go into the second units column and the second total column. So each
                ' appended row carries either purchase values or sales values, never both, and the
                ' report must add rows with the same key together.
                dt.AddGeneral1Row(Contador, zSQL.FechaMinima, 0, Row0.CodFamilia, Row0.Cod_Proveedor, 0, 0, 0, Row0.Uds, 0, 0, 0, Convert.ToInt32(Row0.CodSubfamilia), 0, 0, 0, 0, 0, 0, Row0.Total, 0, 0, 0, Familia, NomProveedor, "", SubFamilia, "", "", "", "", "", 0, 0, 0, 0, 0)
            Next

            ' Sales delivery notes use the series range instead of the terminal range. Their other
            ' filters match the ticket query.
            Cadena = "CodFamilia >= " & ParametroSQL("FamiliaInicial") & " AND CodFamilia <= " & ParametroSQL("FamiliaFinal") & " AND " & "CodSubfamilia >= " & ParametroSQL("SubFamiliaInicial") & " AND CodSubfamilia <= " & ParametroSQL("SubFamiliaFinal") & " AND " & "Proveedor_Por_Defecto >= " & ParametroSQL("ProvInicial") & " AND Proveedor_Por_Defecto <= " & ParametroSQL("ProvFinal") & " AND " & "Fecha >= " & ParametroSQL("FechaInicial") & " AND Fecha <= " & ParametroSQL("FechaFinal") & " AND " & "Serie >= " & ParametroSQL("SerieInicial") & " AND Serie <= " & ParametroSQL("SerieFinal") & " AND Articulo_Inactivo='False'"
            CampoSELECT = "sum(AlbaranesVenta_Lineas.Unidades) as Uds, sum(AlbaranesVenta_Lineas.Total) as Total, Articulos.Proveedor_Por_Defecto as Cod_Proveedor, Articulos.CodFamilia, Articulos.CodSubfamilia, SubFamilias.Descripcion AS DescSubFam,  Familias.Descripcion AS DescFam, Proveedores.Nombre"
            CampoFROM = "AlbaranesVenta_Lineas INNER JOIN Articulos ON AlbaranesVenta_Lineas.Articulo = Articulos.Codigo LEFT OUTER JOIN Proveedores ON Articulos.Proveedor_Por_Defecto = Proveedores.Codigo LEFT OUTER JOIN SubFamilias ON Articulos.CodSubfamilia = SubFamilias.Codigo LEFT OUTER JOIN Familias ON Articulos.CodFamilia = Familias.Codigo"
            CampoGROUP = "Articulos.CodFamilia, Articulos.CodSubfamilia, Articulos.Proveedor_Por_Defecto, Familias.Descripcion, SubFamilias.Descripcion, Proveedores.Nombre"
            Ta.FillMasivo(Dt0, CampoSELECT, CampoFROM, Cadena, "", False, True, CampoGROUP)

            Dim c3 As Integer

            For Each Row0 In Dt0
                Contador += 1

                If Row0.IsNombreNull = True Then
                    NomProveedor = ""
                Else
                    NomProveedor = Row0.Nombre
                End If

                If Row0.IsDescFamNull = True Then
                    Familia = ""
                Else
                    Familia = Row0.DescFam
                End If

                If Row0.IsDescSubFamNull = True Then
                    SubFamilia = ""
                Else
                    SubFamilia = Row0.DescSubFam
                End If
                ' The subfamily code is converted to Int32 before the row is added, as in the
                ' other passes.
                c3 = Convert.ToInt32(Row0.CodSubfamilia)
                ' Uses the same column placement as the ticket sales pass, so delivery-note and
                ' ticket sales end up in the same sales columns.
                dt.AddGeneral1Row(Contador, zSQL.FechaMinima, 0, Row0.CodFamilia, Row0.Cod_Proveedor, 0, 0, 0, Row0.Uds, 0, 0, 0, c3, 0, 0, 0, 0, 0, 0, Row0.Total, 0, 0, 0, Familia, NomProveedor, "", SubFamilia, "", "", "", "", "", 0, 0, 0, 0, 0)
            Next
            ' The table holds, in order, the purchase rows, the ticket sales rows and the
            ' delivery-note sales rows.
            EnlazarListado(dt)
        End Sub
    End Class
End Class
