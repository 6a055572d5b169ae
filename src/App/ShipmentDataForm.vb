' Part of the shipment data form: it puts translated captions on the form's controls and turns the
' user's ticks in its check lists into data for a shipment. ApplyTranslations fills each list's
' items in a fixed order, and DameInt reads the checked indices of those same lists by position,
' so an item's place in a list decides what it selects. DameInt returns an integer flag array with
' one slot per selectable data type. It also adds the design files it finds on disk as rows to
' dtfiles and records in _HaHechoAlgunCambio whether anything was ticked. dtfiles must already
' exist with "Ruta" and "Rel" columns before DameInt runs.
Imports CapaUtil
Imports Traducs.Traducs

Partial Public Class ShipmentDataForm
    ''' <summary>
    ''' Reset to False at the start of each DameInt call. It becomes True when any item is checked
    ''' in the general, article, stock or management lists, or when at least one design mask is
    ''' collected.
    ''' </summary>
    Private _HaHechoAlgunCambio As Boolean
    Private _Seleccion As Integer()
    Private _Importes As Decimal()
    ''' <summary>
    ''' Receives one row per design file found by DameInt, with the full path in "Ruta" and an empty
    ''' "Rel". DameInt only adds rows and never clears the table, so calling it twice without
    ''' emptying the table adds the same files again.
    ''' </summary>
    Private dtfiles As DataTable

#Region " Ensamblado Principal "

    ''' <summary>
    ''' Este método se usa para traducir los mensajes que tienes en el código
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overridable Sub ApplyTranslations()
        ' Each Items(n) assignment below overwrites an item that must already be in the list, so
        ' each list needs at least as many items as the highest index used here.
        GeneralDataGroup.Text = Traduc(3)
        DataTabs.Tabs(0).Text = Traduc(3)
        DriverNoneButton.Text = Traduc(263)
        DriverManagementNoneButton.Text = Traduc(263)
        MatrixManagementNoneButton.Text = Traduc(263)
        ManagementNoneButton.Text = Traduc(263)
        ArticlesNoneButton.Text = Traduc(263)
        GeneralNoneButton.Text = Traduc(263)
        MatrixNoneButton.Text = Traduc(263)
        DriverAllButton.Text = Traduc(270)
        GeneralAllButton.Text = Traduc(270)
        DriverManagementAllButton.Text = Traduc(270)
        MatrixManagementAllButton.Text = Traduc(270)
        ManagementAllButton.Text = Traduc(270)
        ArticlesAllButton.Text = Traduc(270)
        MatrixAllButton.Text = Traduc(270)
        HelpButton.Text = Traduc(583)
        ExitButton.Text = Traduc(608)
        CheckButton.Text = Traduc(932)
        ShippingParamsGroup.Text = Traduc(1644)
        CommTabControl.Tabs(0).Text = Traduc(1644)
        Label3.Text = Traduc(1645)
        ArticlesGroup.Text = Traduc(1876)
        ManagementGroup.Text = Traduc(1879)
        DataTabs.Tabs(1).Text = Traduc(1879)
        ProcessingLabel.Text = Traduc(2150)
        SendButton.Text = Traduc(2160)
        DriverDesignsGroup.Text = Traduc(2259)
        DriverManagementGroup.Text = Traduc(2259)
        MatrixDesignsGroup.Text = Traduc(2260)
        MatrixManagementGroup.Text = Traduc(2260)
        Me.Text = Traduc(2261)
        ArticleOptionSet.Items(0).DisplayText = Traduc(1179)
        ArticleOptionSet.Items(1).DisplayText = Traduc(1838)
        ShippingOptions.Items(0).DisplayText = Traduc(807)
        ShippingOptions.Items(1).DisplayText = Traduc(1632)
        ' This caption is a format string, and the short tax name from the general parameters is
        ' put into it.
        GeneralDataList.Items(0) = String.Format(Traduc(8504), AppState.GeneralParams.Nombre_Impuesto_Corto)
        GeneralDataList.Items(1) = Traduc(1426)
        GeneralDataList.Items(2) = Traduc(1901)
        GeneralDataList.Items(3) = Traduc(1904)
        GeneralDataList.Items(4) = Traduc(237)
        GeneralDataList.Items(5) = Traduc(988)
        GeneralDataList.Items(6) = Traduc(1914)
        GeneralDataList.Items(7) = Traduc(8506)
        GeneralDataList.Items(8) = Traduc(8507)
        GeneralDataList.Items(9) = Traduc(1840)
        GeneralDataList.Items(10) = Traduc(1889)
        GeneralDataList.Items(11) = Traduc(14841)
        GeneralDataList.Items(12) = Traduc(15764)
        GeneralDataList.Items(13) = Traduc(19928)

        ArticleList.Items(0) = Traduc(229)
        ArticleList.Items(1) = Traduc(242)
        ArticleList.Items(2) = Traduc(1898)
        ' The "|---" prefix sets this entry apart visually as a sub-entry of the item above it.
        ArticleList.Items(3) = "|---" & Traduc(1907)
        ArticleList.Items(4) = Traduc(1567)
        ArticleList.Items(5) = Traduc(1897)
        ArticleList.Items(6) = Traduc(1249)
        ArticleList.Items(7) = Traduc(1226)
        ArticleList.Items(8) = Traduc(1717)
        ArticleList.Items(9) = Traduc(3354)
        ArticleList.Items(10) = Traduc(1913)
        ArticleList.Items(11) = PrimeraEnMayusculas(Traduc(14740))
        ' Index 12 gets one of two captions depending on the line stock management feature flag.
        ' DameInt maps index 12 to the same slot, 53, in both cases.
        If FeatureFlags.GestionStockLineas() Then
            ArticleList.Items(12) = Traduc(15281)
        Else
            ArticleList.Items(12) = Traduc(14842)
        End If
        ArticleList.Items(13) = Traduc(15224)
        ArticleList.Items(14) = Traduc(13697)
        ArticleList.Items(15) = Traduc(15609)

        StockList.Items(0) = Traduc(1887)
        StockList.Items(1) = Traduc(266)

        ArticleLinesList.Items(0) = Traduc(240)
        ArticleLinesList.Items(1) = Traduc(1841)
        ArticleLinesList.Items(2) = Traduc(1886)
        ArticleLinesList.Items(3) = Traduc(199)
        ArticleLinesList.Items(4) = Traduc(1893)
        ArticleLinesList.Items(5) = Traduc(1894)

        ' The matrix and driver design lists get identical captions because DameInt reads both by
        ' the same index positions: index 0 in either list selects ticket, invoice and delivery
        ' note designs, for matrix or for driver printing.
        MatrixDesignsList.Items(0) = Traduc(273)
        MatrixDesignsList.Items(1) = Traduc(8514)
        MatrixDesignsList.Items(2) = Traduc(1224)
        MatrixDesignsList.Items(3) = Traduc(8516)
        MatrixDesignsList.Items(4) = Traduc(16)
        MatrixDesignsList.Items(5) = Traduc(8517)

        DriverDesignsList.Items(0) = Traduc(273)
        DriverDesignsList.Items(1) = Traduc(8514)
        DriverDesignsList.Items(2) = Traduc(1224)
        DriverDesignsList.Items(3) = Traduc(8516)
        DriverDesignsList.Items(4) = Traduc(16)
        DriverDesignsList.Items(5) = Traduc(8517)


        ' The order here must match the Select Case in DameInt. For example, index 9 here is the
        ' entry that sets slot 28.
        ManagementList.Items(0) = Traduc(8518)
        ManagementList.Items(1) = Traduc(1895)
        ManagementList.Items(2) = Traduc(1896)
        ManagementList.Items(3) = Traduc(1903)
        ManagementList.Items(4) = Traduc(1906)
        ManagementList.Items(5) = Traduc(1908)
        ManagementList.Items(6) = Traduc(1910)
        ManagementList.Items(7) = Traduc(1911)
        ManagementList.Items(8) = Traduc(1912)
        ManagementList.Items(9) = Traduc(1915)
        ManagementList.Items(10) = Traduc(1916)

        MatrixManagementList.Items(0) = Traduc(2190)

        ' Index 4 of this list selects two design masks in DameInt, and index 5 selects one.
        DriverManagementList.Items(0) = Traduc(12424)
        DriverManagementList.Items(1) = Traduc(12421)
        DriverManagementList.Items(2) = Traduc(12422)
        DriverManagementList.Items(3) = Traduc(5589)
        DriverManagementList.Items(4) = Traduc(8519)
        DriverManagementList.Items(5) = Traduc(2190)


    End Sub

#End Region

    ''' <summary>
    ''' Builds the flag array from the checked list items and, as a side effect, fills dtfiles with
    ''' the matching design files.
    ''' </summary>
    Private Function DameInt() As Integer()

        ' The array has Maximo_Enumerador + 1 slots, all starting at 0. Every slot index set
        ' below, up to 58, must be no greater than Maximo_Enumerador, or the assignment throws.
        Dim Int(DisSerInt.Maximo_Enumerador) As Integer
        Dim i As Integer
        Dim chk As System.Windows.Forms.CheckedListBox.CheckedIndexCollection
        Dim valor As Integer
        Dim Salon As String = ""
        Dim Files As System.Collections.ObjectModel.ReadOnlyCollection(Of String)
        Dim file As String
        Dim total As Integer
        Dim fila As DataRow
        Dim opc As Integer
        Dim ListaTipos As List(Of zModImpresionDeclaracions.enumMascaraNombreDisenyo)
        Dim Str As String
        Dim listaF As Collections.ObjectModel.ReadOnlyCollection(Of String)
        _HaHechoAlgunCambio = False

        chk = GeneralDataList.CheckedIndices
        For i = 0 To chk.Count - 1
            opc = chk(i)

            ' General list positions map to slots that are not consecutive. Ticking items 0 and 7
            ' gives Int(0) = 1 and Int(17) = 1.
            Select Case opc
                Case 0 'Tablas IVA
                    Int(0) = 1
                Case 1 'Formas Pago
                    Int(1) = 1
                Case 2 'Pais Ciudad 
                    Int(2) = 1
                Case 3 'Salones
                    Int(3) = 1
                Case 4 'Clientes
                    Int(4) = 1
                Case 5 'Empleados 
                    Int(5) = 1
                Case 6 'Turnos 
                    Int(6) = 1
                Case 7 'Configuración Botonera
                    Int(17) = 1
                Case 8 'Dis Salones
                    ' Item 8 sets no slot. It adds every file in the design folder, top level
                    ' only, whose name matches "salon*.dis" to dtfiles.
                    Salon = "salon"
                    Files = My.Computer.FileSystem.GetFiles(zClsAplicacion.Rutas.Disenyos, FileIO.SearchOption.SearchTopLevelOnly, Salon & "*.dis")
                    For total = 0 To Files.Count - 1
                        ' NewRow takes the table's schema, so dtfiles must already have been
                        ' created with the "Ruta" and "Rel" columns.
                        fila = dtfiles.NewRow
                        fila("Ruta") = Files(total)
                        fila("Rel") = ""
                        dtfiles.Rows.Add(fila)
                    Next
                Case 9 'Calles 
                    Int(18) = 1
                Case 10 'FichasT
                    Int(42) = 1
                Case 11 'lenguaje
                    Int(52) = 1
                Case 12 'alergenos
                    Int(57) = 1
                Case 13
                    Int(58) = 1
            End Select
            ' Any checked index sets the change flag, including one that matches no case.
            _HaHechoAlgunCambio = True

        Next


        ' ArticleLinesList is read only from inside the article case (index 0), so its ticks are
        ' ignored unless the articles entry is also ticked.
        chk = ArticleList.CheckedIndices
        Dim chkOpc = ArticleLinesList.CheckedIndices

        For i = 0 To chk.Count - 1
            opc = chk(i)

            Select Case opc
                Case 0 'ARTI
                    Int(7) = 1
                    ' When the article option set has the value 1, slot 30 is flagged as well as
                    ' slot 7.
                    If CInt(ArticleOptionSet.Value) = 1 Then
                        Int(30) = 1
                    End If
                    For total = 0 To chkOpc.Count - 1
                        ' opc is reused for the sub-index. The outer Select Case has already
                        ' chosen its branch, so overwriting opc here does not change that choice.
                        opc = chkOpc(total)
                        Select Case opc
                            Case 0 'Art Alter
                                Int(31) = 1
                            Case 1 'Art Coefic
                                Int(32) = 1
                            Case 2 'Art Escand 
                                Int(33) = 1
                            Case 3 'Art Precios 
                                Int(34) = 1
                            Case 4 'ART STOCK
                                Int(35) = 1
                            Case 5 'ART TARIFAS
                                Int(36) = 1
                            Case 6 'Alergenos
                                ' Slot 57 can also be set from general list item 12. Ticking
                                ' either one, or both, gives the same result.
                                Int(57) = 1

                        End Select
                    Next

                Case 1 'Departamentos
                    Int(8) = 1
                Case 2 'Perfiles Terminal
                    Int(9) = 1
                Case 3
                    Int(37) = 1
                Case 4 'Comentarios 
                    Int(10) = 1
                Case 5
                    Int(11) = 1
                Case 6 'Menús Equiva
                    Int(12) = 1
                Case 7 'Fastfood Art
                    Int(13) = 1
                Case 8 'Maxipantallas
                    Int(14) = 1
                Case 9
                    Int(39) = 1
                Case 10
                    Int(41) = 1
                Case 11
                    Int(51) = 1
                Case 12
                    Int(53) = 1
                Case 13
                    Int(54) = 1
                Case 14
                    Int(56) = 1
            End Select
            ' A checked index with no matching case, such as 15, sets no slot but still counts as
            ' a change.
            _HaHechoAlgunCambio = True
        Next

        chk = StockList.CheckedIndices
        For i = 0 To chk.Count - 1
            opc = chk(i)

            Select Case opc
                Case 0 'FamSubfam
                    Int(15) = 1
                Case 1 'Proveedores
                    Int(16) = 1
            End Select
            _HaHechoAlgunCambio = True
        Next

        chk = ManagementList.CheckedIndices
        For i = 0 To chk.Count - 1
            opc = chk(i)

            Select Case opc
                Case 0 'Agencia
                    Int(19) = 1
                Case 1 'Marcas
                    Int(20) = 1
                Case 2 ' Med Cobro
                    Int(21) = 1
                Case 3 ' Represe
                    Int(22) = 1
                Case 4 ' Series
                    Int(23) = 1
                Case 5 'Tarifa normal
                    Int(24) = 1
                Case 6 'Tip Art
                    Int(25) = 1
                Case 7 'CliTip
                    Int(26) = 1
                Case 8 ' TIPREMESAS
                    Int(27) = 1
                Case 9 'Zonas
                    Int(28) = 1
                Case 10 'Zona Facturación
                    Int(29) = 1
            End Select
            _HaHechoAlgunCambio = True
        Next

        ' From here on, the design lists add nothing to the flag array. They only collect file
        ' name masks, which are turned into dtfiles rows at the end.
        ListaTipos = New List(Of zModImpresionDeclaracions.enumMascaraNombreDisenyo)


        chk = MatrixDesignsList.CheckedIndices
        ' With the modified recipes flag on, each matrix design index maps to one or more masks,
        ' and index 0 adds three.
        If FeatureFlags.RecetasModificadas() Then
            For i = 0 To chk.Count - 1
                valor = chk(i)
                Select Case valor
                    Case 0
                        ListaTipos.Add(zModImpresionDeclaracions.enumMascaraNombreDisenyo.TIBMAT)
                        ListaTipos.Add(zModImpresionDeclaracions.enumMascaraNombreDisenyo.FRAMAT)
                        ListaTipos.Add(zModImpresionDeclaracions.enumMascaraNombreDisenyo.ALBMAT)
                    Case 1
                        ListaTipos.Add(zModImpresionDeclaracions.enumMascaraNombreDisenyo.eActivosMatriz)
                    Case 2
                        ListaTipos.Add(zModImpresionDeclaracions.enumMascaraNombreDisenyo.eInventarioMatriz)
                    Case 3
                        ListaTipos.Add(zModImpresionDeclaracions.enumMascaraNombreDisenyo.COCMAT)
                    Case 4
                        ListaTipos.Add(zModImpresionDeclaracions.enumMascaraNombreDisenyo.ePeticionStockMatriz)
                    Case 5
                        ListaTipos.Add(zModImpresionDeclaracions.enumMascaraNombreDisenyo.CHRMAT)
                End Select
            Next
        Else
            ' Without the flag only ticks 0 and 3 pick a type, and the other matrix ticks add
            ' nothing.
            For i = 0 To chk.Count - 1
                valor = chk(i)
                Select Case valor
                    Case 0
                        ListaTipos.Add(zModImpresionDeclaracions.enumMascaraNombreDisenyo.TIBMAT)
                    Case 3
                        ListaTipos.Add(zModImpresionDeclaracions.enumMascaraNombreDisenyo.COCMAT)
                End Select
            Next
        End If

        chk = DriverDesignsList.CheckedIndices
        ' Driver designs follow the same pattern as the matrix list, using the driver (DRV or
        ' thermal) masks.
        If FeatureFlags.RecetasModificadas() Then
            For i = 0 To chk.Count - 1
                valor = chk(i)
                Select Case valor
                    Case 0
                        ListaTipos.Add(zModImpresionDeclaracions.enumMascaraNombreDisenyo.TIBDRV)
                        ListaTipos.Add(zModImpresionDeclaracions.enumMascaraNombreDisenyo.FRADRV)
                        ListaTipos.Add(zModImpresionDeclaracions.enumMascaraNombreDisenyo.ALBDRV)
                    Case 1
                        ListaTipos.Add(zModImpresionDeclaracions.enumMascaraNombreDisenyo.eActivosTermico)
                    Case 2
                        ListaTipos.Add(zModImpresionDeclaracions.enumMascaraNombreDisenyo.eInventarioTermico)
                    Case 3
                        ListaTipos.Add(zModImpresionDeclaracions.enumMascaraNombreDisenyo.COCDRV)
                    Case 4
                        ListaTipos.Add(zModImpresionDeclaracions.enumMascaraNombreDisenyo.ePeticionStockTermico)
                    Case 5
                        ListaTipos.Add(zModImpresionDeclaracions.enumMascaraNombreDisenyo.CHRDRV)
                End Select
            Next
        Else
            ' Without the flag, only driver ticks 0 and 3 add a mask, just as in the matrix list.
            For i = 0 To chk.Count - 1
                valor = chk(i)
                Select Case valor
                    Case 0
                        ListaTipos.Add(zModImpresionDeclaracions.enumMascaraNombreDisenyo.TIBDRV)
                    Case 3
                        ListaTipos.Add(zModImpresionDeclaracions.enumMascaraNombreDisenyo.COCDRV)
                End Select
            Next
        End If

        ' Only index 0 of this list adds a mask, VALMAT.
        chk = MatrixManagementList.CheckedIndices
        For i = 0 To chk.Count - 1
            valor = chk(i)
            Select Case valor
                Case 0 'Vales
                    ListaTipos.Add(zModImpresionDeclaracions.enumMascaraNombreDisenyo.VALMAT)
            End Select
        Next

        ' The checked index is used directly as the Select value, without a temporary variable.
        chk = DriverManagementList.CheckedIndices
        For i = 0 To chk.Count - 1
            Select Case chk(i)
                Case 0
                    ListaTipos.Add(zModImpresionDeclaracions.enumMascaraNombreDisenyo.PEDDRV)
                Case 1
                    ListaTipos.Add(zModImpresionDeclaracions.enumMascaraNombreDisenyo.ALVDRV)
                Case 2
                    ListaTipos.Add(zModImpresionDeclaracions.enumMascaraNombreDisenyo.FRVDRV)
                Case 3
                    ListaTipos.Add(zModImpresionDeclaracions.enumMascaraNombreDisenyo.PREDRV)
                Case 4
                    ' Tick 4 adds two masks, RECDRV (receipts) and RESDRV (modification tickets).
                    ListaTipos.Add(zModImpresionDeclaracions.enumMascaraNombreDisenyo.RECDRV)
                    ListaTipos.Add(zModImpresionDeclaracions.enumMascaraNombreDisenyo.RESDRV)
                Case 5
                    ListaTipos.Add(zModImpresionDeclaracions.enumMascaraNombreDisenyo.VALDRV)

            End Select
        Next

        ' A ticked design item that adds no mask, for example matrix index 1 without the flag,
        ' does not count as a change.
        If ListaTipos.Count > 0 Then
            _HaHechoAlgunCambio = True
        End If

        For Each tipo As zModImpresionDeclaracions.enumMascaraNombreDisenyo In ListaTipos
            ' Each mask becomes a file name prefix. For example, a prefix P matches "P*.dis" in
            ' the top level of the design folder, and every match becomes one row in dtfiles.
            Str = zModImpresionDeclaracions.StrMascaraNombreDisenyo(tipo)
            listaF = My.Computer.FileSystem.GetFiles(zClsAplicacion.Rutas.Disenyos, FileIO.SearchOption.SearchTopLevelOnly, Str + "*.dis")

            For Each file In listaF
                fila = dtfiles.NewRow
                fila("Ruta") = file
                fila("Rel") = ""
                dtfiles.Rows.Add(fila)
            Next

        Next

        ' The caller receives 1 in each selected slot and 0 in every other slot, while the file
        ' selections are returned separately through dtfiles.
        DameInt = Int
    End Function


End Class
