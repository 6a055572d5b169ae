' Builds a cash register summary for a range of locales and dates by running a fixed sequence of
' grouped queries and appending every result row to one DtEspecial41 table. The sections run in
' order: cash entries, sales units (plain lines, then the base and auxiliary halves of combined
' lines), cash outflows by concept, products of one department, cancellations with and without
' receipt, and invitations. All queries share one WHERE clause built from the locale range and
' date parameters. Two counters span all sections: a running line number and a group number (Tipo)
' that advances whenever a new group starts. The last argument of each added row marks its
' section, 1 to 7. The filled table and a full Locales table are then bound to the listing and its
' sub-listing.
Imports CapaDatos.DsLocales
Imports CapaDatosProcesos.DsListadosEspeciales

Partial Class SalesReports

   ''' <summary>
   ''' Report listing driven by the named parameters LocalIni, LocalFin, FechaIni, FechaFin and
   ''' Departamento, read through ParametroDec and ParametroSQL.
   ''' </summary>
   Public Class CashRegisterReport2
      Inherits ParameterListing

      Protected Overrides Sub GenerarDatos()

         Dim sqlTablas As String = ""
         Dim sqlCampos As String
         Dim sqlCondi As String
         Dim sqlOrden As String
         ' Accumulates the rows of every section. The order in which rows are added is the order
         ' of the line numbers.
         Dim Dita As New DtEspecial41DataTable
         Dim dtTerminal As New DataTable
         Dim dtUnidadesMov As New DataTable
         Dim dtMovCajas As New DataTable
         Dim dtEntradaPLU As New DataTable
         Dim dtAnulasTito As New DataTable
         Dim dtAnulasNoTito As New DataTable
         Dim dtOPERINVI As New DataTable
         Dim drTerminal As DataRow, drUnidMovEntrada As DataRow, drMovPorTipo As DataRow, drMovPlus As DataRow
         Dim drAnulasTito As DataRow, drAnulasNoTito As DataRow, drOPERINVI As DataRow
         ' Holds the local code that ObtenerCodigoLocal derives from each result's terminal. Rows
         ' are stored by this code, not by the raw terminal.
         Dim ndxTerminal As Decimal
         ' Running line number that is shared by all sections and only ever incremented.
         Dim ndxLinTerum As Decimal = 0
         Dim lsFamilia As String = ""
         Dim lsSQLWhereTipo As String
         Dim lsSQLWhere As String
         Dim tArqueo As New CapaUtil.zTableAdapter
         Dim tDocuLin As New CapaUtil.zTableAdapter
         Dim tMovCajas As New CapaUtil.zTableAdapter
         Dim tDocuLinVent As New CapaUtil.zTableAdapter
         Dim tAnul As New CapaUtil.zTableAdapter
         Dim tAnulNoTito As New CapaUtil.zTableAdapter
         Dim tOPerInvi As New CapaUtil.zTableAdapter
         ' Group number that is passed as Tipo. It starts at 0, so the first section gets group 1.
         Dim ndxTipoMov As Decimal = 0
         ' Holds the previous row's family, so a change of family can be detected. The department
         ' section reuses it to hold the previous PLU.
         Dim ndxCodFamil As Decimal = -1D, lbDepart As Boolean
         ' Group chosen for each row of the two combined-line passes. Its value carries over from
         ' one row to the next.
         Dim s1 As Decimal = -1D
         Dim lsNomArti As String
         Dim lsNomDepart As String = ""
         Dim lsLocales As String = ""
         Dim DtsLoc As LocalesDataTable
         Dim drMovdescuento As DtEspecial41Row

         ' Filter over the terminals that belong to locals between LocalIni and LocalFin.
         lsLocales = TerminalMaintenanceValidator.FiltroLocalesTerminales(ParametroDec("LocalIni"), ParametroDec("LocalFin"), "")

         ' An empty terminal list would leave "()" in the SQL. In that case it is replaced with a
         ' condition on terminal 0, so the WHERE stays well formed.
         If lsLocales.Trim = "()" Then lsLocales = " (Terminal = 0) "

         ' Base condition that every section extends with its own conditions.
         lsSQLWhere = lsLocales & "AND " & "Fecha" & " >= " & ParametroSQL("FechaIni") & " AND " & "Fecha" & " <= " & ParametroSQL("FechaFin")
         '-- ENTRADAS CAJA
         sqlCampos = "Terminal, SUM(Total_Entradas) as Total"
         sqlOrden = "Terminal"
         sqlCondi = lsSQLWhere
         tArqueo.FillMasivo(dtTerminal, sqlCampos, "Caja_Arqueo", sqlCondi, "Terminal", False, True, sqlOrden)
         ' Incremented once for the whole section, so the entry totals of all terminals share one
         ' group.
         ndxTipoMov += 1
         For Each drTerminal In dtTerminal.Select
            ndxTerminal = TerminalMaintenanceValidator.ObtenerCodigoLocal(drTerminal("Terminal"))
            ndxLinTerum += 1
            Dita.AddDtEspecial41Row(ndxTerminal, ndxLinTerum, "TOTAL DE CAJA (Entradas)", 0, drTerminal("Total"), 0, ndxTipoMov, 1)
         Next

         '-- ENTRADAS UNIDADES
         sqlCampos = "Documentos_Lineas.Descripcion, SUM(Documentos_Lineas.Unidades) AS Uni, SUM(Documentos_Lineas.Total_Real_Linea) AS Total, Articulos.CodFamilia, Documentos_Lineas.PLU, Documentos_Lineas.Terminal"
         sqlTablas = "Documentos_Lineas LEFT OUTER JOIN Articulos ON Documentos_Lineas.PLU = Articulos.Codigo"
         ' Non-positive PLU_Aux_Combinado selects plain lines, and only lines with Num_Albaran
         ' equal to zero are counted.
         sqlCondi = lsSQLWhere & " AND (PLU_Aux_Combinado <=0) AND (Num_Albaran =0)"
         sqlOrden = "Documentos_Lineas.PLU, Documentos_Lineas.Descripcion, Articulos.CodFamilia, Documentos_Lineas.Terminal"
         ' Rows come ordered by PLU first. The family test below therefore opens a group each time
         ' the family differs from the previous row, not once per distinct family. For example,
         ' PLUs with families 3, 5, 3 produce three groups.
         tDocuLin.FillMasivo(dtUnidadesMov, sqlCampos, sqlTablas, sqlCondi, "CodFamilia", False, True, sqlOrden)

         For Each drUnidMovEntrada In dtUnidadesMov.Select

            ndxTerminal = TerminalMaintenanceValidator.ObtenerCodigoLocal(drUnidMovEntrada("Terminal"))
            lsFamilia = FamilyLookup.GetDescription(drUnidMovEntrada("CodFamilia"))
            If CDec(drUnidMovEntrada("CodFamilia")) <> ndxCodFamil Then ndxTipoMov += 1
            ndxLinTerum += 1
            ndxCodFamil = drUnidMovEntrada("CodFamilia")

            Dita.AddDtEspecial41Row(ndxTerminal, ndxLinTerum, lsFamilia, drUnidMovEntrada("Uni"), drUnidMovEntrada("Total"), drUnidMovEntrada("CodFamilia"), ndxTipoMov, 2)

         Next
         ' Combined lines are counted twice: here as their base article with the base share of the
         ' total, and in the next pass as their auxiliary article.
         sqlCampos = "Documentos_Lineas.Descripcion_Base, SUM(Documentos_Lineas.Unidades) AS Uni, SUM(Documentos_Lineas.Total_Base_Comb_Real_Linea) AS Total, Articulos.CodFamilia, Documentos_Lineas.PLU, Documentos_Lineas.Terminal"
         sqlTablas = "Documentos_Lineas LEFT OUTER JOIN Articulos ON Documentos_Lineas.PLU = Articulos.Codigo"
         sqlCondi = lsSQLWhere & " AND (PLU_Aux_Combinado >0) AND (Num_Albaran =0)"
         sqlOrden = "Documentos_Lineas.PLU, Documentos_Lineas.Descripcion_Base, Articulos.CodFamilia, Documentos_Lineas.Terminal"
         tDocuLin.FillMasivo(dtUnidadesMov, sqlCampos, sqlTablas, sqlCondi, "CodFamilia", False, True, sqlOrden)

         For Each drUnidMovEntrada In dtUnidadesMov.Select
            ndxTerminal = TerminalMaintenanceValidator.ObtenerCodigoLocal(drUnidMovEntrada("Terminal"))
            lsFamilia = FamilyLookup.GetDescription(drUnidMovEntrada("CodFamilia"))
            lbDepart = False
            ' Reuses the Tipo of any row already added with the same family, so the base half of a
            ' combined line joins the group of that family's plain sales.
            For Each drMovdescuento In Dita.Select("Familia = " & CDec(drUnidMovEntrada("CodFamilia")))
               s1 = drMovdescuento.Tipo
               lbDepart = True
               Exit For
            Next
            ' A new group is opened only when the family is not yet in the table and differs from
            ' the previous row. Otherwise s1 keeps its current value. For example, with ndxTipoMov
            ' at 5, an unseen family 7 after family 3 gets group 6.
            If lbDepart = False AndAlso CDec(drUnidMovEntrada("CodFamilia")) <> ndxCodFamil Then
               s1 = ndxTipoMov + 1
               ndxTipoMov += 1
            End If
            ndxLinTerum += 1
            ndxCodFamil = drUnidMovEntrada("CodFamilia")
            Dita.AddDtEspecial41Row(ndxTerminal, ndxLinTerum, lsFamilia, drUnidMovEntrada("Uni"), drUnidMovEntrada("Total"), drUnidMovEntrada("CodFamilia"), s1, 2)
         Next
         sqlCampos = "Documentos_Lineas.Descripcion_Auxiliar, SUM(Documentos_Lineas.Unidades) AS Uni, SUM(Documentos_Lineas.Total_Aux_Comb_Real_Linea) AS Total, Articulos.CodFamilia, Documentos_Lineas.PLU_Aux_Combinado, Documentos_Lineas.Terminal"
         ' Joins on the auxiliary PLU, so the family is the auxiliary article's own family.
         sqlTablas = "Documentos_Lineas LEFT OUTER JOIN Articulos ON Documentos_Lineas.PLU_Aux_Combinado = Articulos.Codigo"
         sqlCondi = lsSQLWhere & " AND (PLU_Aux_Combinado >0) AND (Num_Albaran =0)"
         sqlOrden = "Documentos_Lineas.PLU_Aux_Combinado, Documentos_Lineas.Descripcion_Auxiliar, Articulos.CodFamilia, Documentos_Lineas.Terminal"
         tDocuLin.FillMasivo(dtUnidadesMov, sqlCampos, sqlTablas, sqlCondi, "CodFamilia", False, True, sqlOrden)
         For Each drUnidMovEntrada In dtUnidadesMov.Select
            ndxTerminal = TerminalMaintenanceValidator.ObtenerCodigoLocal(drUnidMovEntrada("Terminal"))
            lsFamilia = FamilyLookup.GetDescription(drUnidMovEntrada("CodFamilia"))
            lbDepart = False
            ' The same lookup now also finds families that were added by the base pass.
            For Each drMovdescuento In Dita.Select("Familia = " & CDec(drUnidMovEntrada("CodFamilia")))
               s1 = drMovdescuento.Tipo
               lbDepart = True
               Exit For
            Next
            If lbDepart = False AndAlso CDec(drUnidMovEntrada("CodFamilia")) <> ndxCodFamil Then
               s1 = ndxTipoMov + 1
               ndxTipoMov += 1
            End If
            ndxLinTerum = ndxLinTerum + 1
            ndxCodFamil = drUnidMovEntrada("CodFamilia")
            Dita.AddDtEspecial41Row(ndxTerminal, ndxLinTerum, lsFamilia, drUnidMovEntrada("Uni"), drUnidMovEntrada("Total"), drUnidMovEntrada("CodFamilia"), s1, 2)

         Next
         '--- MOVIMIENTO DE CAJA POR TIPOS  (Entradas y Salidas)
         sqlCampos = "Terminal, Concepto, COUNT(Num_Concepto) As Numero, SUM(Importe_Salida) AS Total"
         sqlOrden = "Terminal, Concepto"
         ' Selects outflow lines (Entrada_Salida = 2) with concept numbers below 100. For each
         ' terminal and concept it counts them and sums Importe_Salida.
         lsSQLWhereTipo = " AND " & " (Entrada_Salida = 2) AND (Num_Concepto < 100)"
         sqlCondi = lsSQLWhere & lsSQLWhereTipo
         tMovCajas.FillMasivo(dtMovCajas, sqlCampos, "Caja_Lineas", sqlCondi, "Terminal", False, True, sqlOrden)

         For Each drMovPorTipo In dtMovCajas.Select
            ndxTerminal = TerminalMaintenanceValidator.ObtenerCodigoLocal(drMovPorTipo("Terminal"))
            ndxLinTerum += 1
            ' Every terminal and concept pair gets its own group.
            ndxTipoMov += 1
            Dita.AddDtEspecial41Row(ndxTerminal, ndxLinTerum, drMovPorTipo("Concepto"), drMovPorTipo("Numero"), drMovPorTipo("Total"), 0, ndxTipoMov, 3)
         Next
         '------MOVIMIENTO DE UNIDAD
         sqlCampos = "Terminal, PLU, SUM(Unidades) AS Uni, SUM(Total_Real_Linea) AS Total"
         sqlOrden = "Terminal, PLU"
         ' Unlike the sales passes, this section filters only by department and does not test
         ' Num_Albaran or the combined PLU.
         lsSQLWhereTipo = " AND " & " (Departamento = " & ParametroSQL("Departamento") & ")"
         sqlCondi = lsSQLWhere & lsSQLWhereTipo
         ' The department name is passed to the report as NombreDepar further down.
         lsNomDepart = DepartmentLookup.ObtenerDescripcion(ParametroDec("Departamento"), True)
         ' Reset to -1 so that the first PLU row opens a new group.
         ndxCodFamil = -1D
         tDocuLinVent.FillMasivo(dtEntradaPLU, sqlCampos, "Documentos_Lineas", sqlCondi, "PLU", False, True, sqlOrden)

         For Each drMovPlus In dtEntradaPLU.Select
            ndxTerminal = TerminalMaintenanceValidator.ObtenerCodigoLocal(drMovPlus("Terminal"))
            lsNomArti = ArticuloMantenimiento.ObtenerDescripcionPLU(drMovPlus("PLU"))
            ' Rows are ordered by terminal, then PLU. The same PLU sold on two terminals is
            ' therefore not adjacent and gets two groups. For example, PLU 10 on terminals 1 and 2
            ' gives two groups.
            If CDec(drMovPlus("PLU")) <> ndxCodFamil Then ndxTipoMov += 1
            ndxLinTerum += 1
            ndxCodFamil = drMovPlus("PLU")
            Dita.AddDtEspecial41Row(ndxTerminal, ndxLinTerum, lsNomArti, drMovPlus("Uni"), drMovPlus("Total"), 0, ndxTipoMov, 4)
         Next
         '-----ANULACIONES CON TICKET
         sqlCampos = "Terminal, SUM(Unidades) AS Uni, SUM(Total_Linea) AS Total"
         sqlOrden = "Terminal"
         ' Cancellations whose receipt was issued. The flag is compared with the literal 'True'.
         lsSQLWhereTipo = " AND " & " (Comprobante_Emitido = 'True')"
         sqlCondi = lsSQLWhere & lsSQLWhereTipo

         tAnul.FillMasivo(dtAnulasTito, sqlCampos, "Anulaciones", sqlCondi, "Terminal", False, True, sqlOrden)
         ' One group covers all terminals in this section, as it does in the next two sections.
         ndxTipoMov += 1
         For Each drAnulasTito In dtAnulasTito.Select
            ndxTerminal = TerminalMaintenanceValidator.ObtenerCodigoLocal(drAnulasTito("Terminal"))
            ndxLinTerum += 1
            Dita.AddDtEspecial41Row(ndxTerminal, ndxLinTerum, "ANULACIONES CON EMISIÓN DE COMPROBANTE", drAnulasTito("Uni"), drAnulasTito("Total"), 0, ndxTipoMov, 5)
         Next
         '-----ANULACIONES SIN TICKET
         sqlCampos = "Terminal, SUM(Unidades) AS Uni, SUM(Total_Linea) AS Total"
         sqlOrden = "Terminal"
         ' Complementary set: cancellations with the flag 'False'.
         lsSQLWhereTipo = " AND " & " (Comprobante_Emitido = 'False')"
         sqlCondi = lsSQLWhere & lsSQLWhereTipo

         tAnulNoTito.FillMasivo(dtAnulasNoTito, sqlCampos, "Anulaciones", sqlCondi, "Terminal", False, True, sqlOrden)
         ndxTipoMov += 1

         For Each drAnulasNoTito In dtAnulasNoTito.Select
            ndxTerminal = TerminalMaintenanceValidator.ObtenerCodigoLocal(drAnulasNoTito("Terminal"))
            ndxLinTerum += 1
            Dita.AddDtEspecial41Row(ndxTerminal, ndxLinTerum, "ANULACIONES SIN EMISIÓN DE COMPROBANTE", drAnulasNoTito("Uni"), drAnulasNoTito("Total"), 0, ndxTipoMov, 6)
         Next
         '------------------------------------- INVITACIONES
         sqlCampos = "Terminal, SUM(Unidades) AS Uni, SUM(Precio_teorico_Venta * Unidades) AS Total"
         sqlOrden = "Terminal"
         lsSQLWhereTipo = " AND " & " (Invitacion = 'True')"
         sqlCondi = lsSQLWhere & lsSQLWhereTipo

         tOPerInvi.FillMasivo(dtOPERINVI, sqlCampos, "Documentos_Lineas", sqlCondi, "Terminal", False, True, sqlOrden)
         ndxTipoMov += 1
         For Each drOPERINVI In dtOPERINVI.Select
            ndxTerminal = TerminalMaintenanceValidator.ObtenerCodigoLocal(drOPERINVI("Terminal"))
            ndxLinTerum += 1
            Dita.AddDtEspecial41Row(ndxTerminal, ndxLinTerum, "INVITACIONES", drOPERINVI("Uni"), drOPERINVI("Total"), 0, ndxTipoMov, 7)
         Next
         ' Title and department name are passed as report parameters.
         AsignarParametro("xTitulo", Me.TituloListado, True)
         AsignarParametro("NombreDepar", lsNomDepart, True)

         DtsLoc = New LocalesDataTable
         ' Loads every locale with no condition, for the xLocales sub-listing.
         Me.Ta.Fill(DtsLoc, "*", "Locales", "", "", False, True, "")
         ' Binds the accumulated rows as the main data, after all seven sections have been added.
         EnlazarListado(Dita)
         EnlazarSublistado("xLocales", DtsLoc)

      End Sub

   End Class

End Class
