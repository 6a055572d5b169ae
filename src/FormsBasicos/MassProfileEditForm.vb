' Sets up a grid for editing article profile rows in bulk. PrepareForm links the on-screen
' keyboard, then registers the header editors and the grid columns with the focus helper, giving
' each column an input type. It then fills two checked lists of general and price columns from
' ExportColumnCatalog and shows only those columns, plus code and description, in a fixed order.
' generalColumns and priceColumns map each list index to a grid column name, so later code can
' find a column from a list position. PrepareForm calls members on focusControl, keyboard and both
' hashtables without creating them, so they must already exist when it runs.
Imports CapaUtil.zModTipos

Public Class MassProfileEditForm

    ''' <summary>
    ''' Holds the input type of every registered editor and grid column; PrepareForm fills it and
    ''' then applies it in one step with AsignarFiltrosEdicion.
    ''' </summary>
    Private focusControl As CapaUtil.zClsFoco

    Private currentText As String

    ''' <summary>
    ''' Key is the zero-based Integer position in GeneralColumnsList and value is the grid column
    ''' name; PrepareForm reads it back by position, so the keys must run 0, 1, 2 and so on without
    ''' gaps.
    ''' </summary>
    Private generalColumns As Collections.Hashtable

    ''' <summary>
    ''' Same layout as generalColumns, for the entries of PriceColumnsList.
    ''' </summary>
    Private priceColumns As Collections.Hashtable

    Private stateFlag As Boolean

    Private currentValue As Decimal

    Private keyboard As CapaUtil.zFormTeclado

    ''' <summary>
    ''' Registers the input rules first, then builds the column lists, then lays out the grid,
    ''' because the layout step reads the hashtables that the list step fills.
    ''' </summary>
    Private Sub PrepareForm()

        Dim i, pricePosition As Integer

        ' The loops below use whatever lengths these arrays have after BuildPriceColumns returns,
        ' not the bound declared here.
        Dim generalNames(1), generalCaptions(1), priceNames(1), priceCaptions(1) As String

        Me.keyboard.zEnlazarFormularioATeclado(Me)

        focusControl.Add(Me.TermEditor, TipoRes.Numerico9, 0, Nothing)

        focusControl.Add(Me.StartDepartmentEditor, TipoRes.entero, 0, Nothing)

        focusControl.Add(Me.EndDepartmentEditor, TipoRes.entero, 999, Nothing)

        focusControl.Add(Me.AllFieldsCheck, TipoRes.Ninguna, Nothing, Nothing)

        focusControl.Add(Me.PriceOnlyCheck, TipoRes.Ninguna, Nothing, Nothing)

        ' Every String column of Articulos_Perfil gets the plain type first, and the named
        ' registrations after this loop then give specific columns their own types.
        focusControl.AddGrid(Me.ArticleGrid, TipoRes.GridEditable, Nothing)
        Dim restriction As CapaUtil.zClsRestriccion
        ' Any exception inside the loop ends it at once, with no message, and setup continues with
        ' the named columns.
        Try
            For Each column As DataColumn In Me.ArticleProfilesDataSet.Articulos_Perfil.Columns

                If column.DataType Is GetType(String) Then focusControl.AddGridR(Me.ArticleGrid, column.ColumnName, TipoRes.Ninguna, "", Nothing)
            Next
        Catch ex As Exception
        End Try
        ' The code and description cannot be edited; the light grey background marks them as
        ' read-only in the grid.
        focusControl.AddGridR(Me.ArticleGrid, "Cod_Articulo", TipoRes.ColumnaNoEditable, Nothing, Nothing)
        Me.ArticleGrid.DisplayLayout.Bands(0).Columns("Cod_Articulo").CellAppearance.BackColor = System.Drawing.Color.LightGray

        focusControl.AddGridR(Me.ArticleGrid, "Descripcion", TipoRes.ColumnaNoEditable, Nothing, Nothing)
        Me.ArticleGrid.DisplayLayout.Bands(0).Columns("Descripcion").CellAppearance.BackColor = System.Drawing.Color.LightGray
        ' Registers the five PVP prices, prices 2 to 9 for each of them (5 × 8 = 40 columns), the
        ' five base and five auxiliary combined prices and the manual cost, all with the price
        ' input type.
        focusControl.AddGridR(Me.ArticleGrid, "PVP1", TipoRes.Precio, Nothing, Nothing)

        focusControl.AddGridR(Me.ArticleGrid, "PVP2", TipoRes.Precio, Nothing, Nothing)


        focusControl.AddGridR(Me.ArticleGrid, "PVP3", TipoRes.Precio, Nothing, Nothing)

        focusControl.AddGridR(Me.ArticleGrid, "PVP4", TipoRes.Precio, Nothing, Nothing)

        focusControl.AddGridR(Me.ArticleGrid, "PVP5", TipoRes.Precio, Nothing, Nothing)

        focusControl.AddGridR(Me.ArticleGrid, "PVP1_Proporcion_2", TipoRes.Precio, Nothing, Nothing)

        focusControl.AddGridR(Me.ArticleGrid, "PVP1_Proporcion_3", TipoRes.Precio, Nothing, Nothing)

        focusControl.AddGridR(Me.ArticleGrid, "PVP1_Proporcion_4", TipoRes.Precio, Nothing, Nothing)

        focusControl.AddGridR(Me.ArticleGrid, "PVP1_Proporcion_5", TipoRes.Precio, Nothing, Nothing)

        focusControl.AddGridR(Me.ArticleGrid, "PVP1_Proporcion_6", TipoRes.Precio, Nothing, Nothing)

        focusControl.AddGridR(Me.ArticleGrid, "PVP1_Proporcion_7", TipoRes.Precio, Nothing, Nothing)

        focusControl.AddGridR(Me.ArticleGrid, "PVP1_Proporcion_8", TipoRes.Precio, Nothing, Nothing)

        focusControl.AddGridR(Me.ArticleGrid, "PVP1_Proporcion_9", TipoRes.Precio, Nothing, Nothing)

        focusControl.AddGridR(Me.ArticleGrid, "PVP2_Proporcion_2", TipoRes.Precio, Nothing, Nothing)

        focusControl.AddGridR(Me.ArticleGrid, "PVP2_Proporcion_3", TipoRes.Precio, Nothing, Nothing)

        focusControl.AddGridR(Me.ArticleGrid, "PVP2_Proporcion_4", TipoRes.Precio, Nothing, Nothing)

        focusControl.AddGridR(Me.ArticleGrid, "PVP2_Proporcion_5", TipoRes.Precio, Nothing, Nothing)

        focusControl.AddGridR(Me.ArticleGrid, "PVP2_Proporcion_6", TipoRes.Precio, Nothing, Nothing)

        focusControl.AddGridR(Me.ArticleGrid, "PVP2_Proporcion_7", TipoRes.Precio, Nothing, Nothing)

        focusControl.AddGridR(Me.ArticleGrid, "PVP2_Proporcion_8", TipoRes.Precio, Nothing, Nothing)

        focusControl.AddGridR(Me.ArticleGrid, "PVP2_Proporcion_9", TipoRes.Precio, Nothing, Nothing)

        focusControl.AddGridR(Me.ArticleGrid, "PVP3_Proporcion_2", TipoRes.Precio, Nothing, Nothing)

        focusControl.AddGridR(Me.ArticleGrid, "PVP3_Proporcion_3", TipoRes.Precio, Nothing, Nothing)

        focusControl.AddGridR(Me.ArticleGrid, "PVP3_Proporcion_4", TipoRes.Precio, Nothing, Nothing)

        focusControl.AddGridR(Me.ArticleGrid, "PVP3_Proporcion_5", TipoRes.Precio, Nothing, Nothing)

        focusControl.AddGridR(Me.ArticleGrid, "PVP3_Proporcion_6", TipoRes.Precio, Nothing, Nothing)

        focusControl.AddGridR(Me.ArticleGrid, "PVP3_Proporcion_7", TipoRes.Precio, Nothing, Nothing)

        focusControl.AddGridR(Me.ArticleGrid, "PVP3_Proporcion_8", TipoRes.Precio, Nothing, Nothing)

        focusControl.AddGridR(Me.ArticleGrid, "PVP3_Proporcion_9", TipoRes.Precio, Nothing, Nothing)

        focusControl.AddGridR(Me.ArticleGrid, "PVP4_Proporcion_2", TipoRes.Precio, Nothing, Nothing)

        focusControl.AddGridR(Me.ArticleGrid, "PVP4_Proporcion_3", TipoRes.Precio, Nothing, Nothing)

        focusControl.AddGridR(Me.ArticleGrid, "PVP4_Proporcion_4", TipoRes.Precio, Nothing, Nothing)

        focusControl.AddGridR(Me.ArticleGrid, "PVP4_Proporcion_5", TipoRes.Precio, Nothing, Nothing)

        focusControl.AddGridR(Me.ArticleGrid, "PVP4_Proporcion_6", TipoRes.Precio, Nothing, Nothing)

        focusControl.AddGridR(Me.ArticleGrid, "PVP4_Proporcion_7", TipoRes.Precio, Nothing, Nothing)

        focusControl.AddGridR(Me.ArticleGrid, "PVP4_Proporcion_8", TipoRes.Precio, Nothing, Nothing)

        focusControl.AddGridR(Me.ArticleGrid, "PVP4_Proporcion_9", TipoRes.Precio, Nothing, Nothing)

        focusControl.AddGridR(Me.ArticleGrid, "PVP5_Proporcion_2", TipoRes.Precio, Nothing, Nothing)

        focusControl.AddGridR(Me.ArticleGrid, "PVP5_Proporcion_3", TipoRes.Precio, Nothing, Nothing)

        focusControl.AddGridR(Me.ArticleGrid, "PVP5_Proporcion_4", TipoRes.Precio, Nothing, Nothing)

        focusControl.AddGridR(Me.ArticleGrid, "PVP5_Proporcion_5", TipoRes.Precio, Nothing, Nothing)

        focusControl.AddGridR(Me.ArticleGrid, "PVP5_Proporcion_6", TipoRes.Precio, Nothing, Nothing)

        focusControl.AddGridR(Me.ArticleGrid, "PVP5_Proporcion_7", TipoRes.Precio, Nothing, Nothing)

        focusControl.AddGridR(Me.ArticleGrid, "PVP5_Proporcion_8", TipoRes.Precio, Nothing, Nothing)

        focusControl.AddGridR(Me.ArticleGrid, "PVP5_Proporcion_9", TipoRes.Precio, Nothing, Nothing)

        focusControl.AddGridR(Me.ArticleGrid, "Precio_Base_Combinado_1", TipoRes.Precio, Nothing, Nothing)

        focusControl.AddGridR(Me.ArticleGrid, "Precio_Base_Combinado_2", TipoRes.Precio, Nothing, Nothing)

        focusControl.AddGridR(Me.ArticleGrid, "Precio_Base_Combinado_3", TipoRes.Precio, Nothing, Nothing)

        focusControl.AddGridR(Me.ArticleGrid, "Precio_Base_Combinado_4", TipoRes.Precio, Nothing, Nothing)

        focusControl.AddGridR(Me.ArticleGrid, "Precio_Base_Combinado_5", TipoRes.Precio, Nothing, Nothing)

        focusControl.AddGridR(Me.ArticleGrid, "Precio_Aux_Combinado_1", TipoRes.Precio, Nothing, Nothing)

        focusControl.AddGridR(Me.ArticleGrid, "Precio_Aux_Combinado_2", TipoRes.Precio, Nothing, Nothing)

        focusControl.AddGridR(Me.ArticleGrid, "Precio_Aux_Combinado_3", TipoRes.Precio, Nothing, Nothing)

        focusControl.AddGridR(Me.ArticleGrid, "Precio_Aux_Combinado_4", TipoRes.Precio, Nothing, Nothing)

        focusControl.AddGridR(Me.ArticleGrid, "Precio_Aux_Combinado_5", TipoRes.Precio, Nothing, Nothing)

        focusControl.AddGridR(Me.ArticleGrid, "Coste_Manual", TipoRes.Precio, Nothing, Nothing)
        ' The sale discount and sale price columns get input rules only when this feature check
        ' returns true; the discounts use the Unidades type, not the price type.
        If FeatureFlags.FuncionesConRebajas() Then
            focusControl.AddGridR(Me.ArticleGrid, "Dto_Rebajas_1", TipoRes.Unidades, Nothing, Nothing)
            focusControl.AddGridR(Me.ArticleGrid, "Dto_Rebajas_2", TipoRes.Unidades, Nothing, Nothing)
            focusControl.AddGridR(Me.ArticleGrid, "Dto_Rebajas_3", TipoRes.Unidades, Nothing, Nothing)
            focusControl.AddGridR(Me.ArticleGrid, "Precio_Rebajas_1", TipoRes.Precio, Nothing, Nothing)
            focusControl.AddGridR(Me.ArticleGrid, "Precio_Rebajas_2", TipoRes.Precio, Nothing, Nothing)
            focusControl.AddGridR(Me.ArticleGrid, "Precio_Rebajas_3", TipoRes.Precio, Nothing, Nothing)
        End If

        ' One restriction object is shared by three of the points columns, so any change to it
        ' affects all three; MostrarMoneda set to False keeps the precise price format without
        ' showing a currency.
        restriction = New CapaUtil.zClsRestriccion(TipoRes.PrecioCalculoPreciso)

        restriction.MostrarMoneda = False

        ' The points columns get input rules only when the general parameter Activar_Fidelizacion
        ' is on.
        If AppState.GeneralParams.Activar_Fidelizacion Then

            focusControl.AddGridR(Me.ArticleGrid, "Puntos_Extras", TipoRes.Ninguna, Nothing, restriction)
            focusControl.AddGridR(Me.ArticleGrid, "Puntos_Por_Cada_X_Importe", TipoRes.Precio, Nothing, Nothing)
            focusControl.AddGridR(Me.ArticleGrid, "Puntos_Regalar_Y_Puntos", TipoRes.Ninguna, Nothing, restriction)
            focusControl.AddGridR(Me.ArticleGrid, "Puntos_Necesarios_Art_Regalo", TipoRes.Ninguna, Nothing, restriction)

        End If

        ' Runs only after every editor and column is registered, so that all of them receive their
        ' input rules.
        Me.focusControl.AsignarFiltrosEdicion(Me, Nothing, Nothing)

        ' Puts the registered controls into Seleccion mode, with the flag set to True.
        Me.focusControl.AsignarModoEdicion(TipoModoMto.Seleccion, True)

        Me.ArticleGrid.AsignarFiltroSelectorColor("Color_Fondo", 0)

        Me.ArticleGrid.AsignarFiltroSelectorColor("Color_Letra", 0)


        ' Rows can be neither added nor deleted, so the grid only edits the rows it is given.
        Me.ArticleGrid.DisplayLayout.Bands(0).Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No

        Me.ArticleGrid.DisplayLayout.Bands(0).Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False

        Me.AllFieldsCheck.Checked = True
        ' Fills the four arrays, one name and one caption per general column and per price column.
        Call New ExportColumnCatalog().BuildPriceColumns(generalNames, generalCaptions, priceNames, priceCaptions)

        ' Each list entry is numbered from 1 while its key starts at 0; for example, key 0 is
        ' shown as "1-" followed by its caption. Every entry starts checked.
        For i = 0 To generalNames.Length - 1

            Me.generalColumns.Add(i, generalNames(i))

            Me.GeneralColumnsList.Items.Add(CStr(i + 1) + "-" + generalCaptions(i), True)

        Next
        For i = 0 To priceNames.Length - 1
            Me.priceColumns.Add(i, priceNames(i))

            Me.PriceColumnsList.Items.Add(CStr(i + 1) + "-" + priceCaptions(i), True)

        Next

        ' Hides every column, then shows only the catalog columns plus code and description, with
        ' layout suspended until all changes are made.
        With Me.ArticleGrid.DisplayLayout.Bands(0)

            Me.ArticleGrid.SuspendLayout()

            For i = 0 To .Columns.Count - 1

                .Columns(i).Hidden = True

            Next

            ' General columns take visible positions starting at 2. A missing column name here
            ' throws, because it is not caught.
            For i = 0 To Me.generalColumns.Count - 1

                .Columns(Me.generalColumns(i).ToString()).Header.Caption = generalCaptions(i)

                .Columns(Me.generalColumns(i).ToString()).Hidden = False

                .Columns(Me.generalColumns(i).ToString()).Header.VisiblePosition = i + 2
            Next
            ' After a VB For loop ends, i equals the column count. With 3 general columns they
            ' take positions 2 to 4 and i is 3, so prices start at 3 + 2 = 5. With no general
            ' columns, prices start at 2.
            pricePosition = i + 2

            ' Price columns follow straight after the general ones, in catalog order.
            For i = 0 To Me.priceColumns.Count - 1

                .Columns(Me.priceColumns(i).ToString()).Header.Caption = priceCaptions(i)

                .Columns(Me.priceColumns(i).ToString()).Hidden = False

                .Columns(Me.priceColumns(i).ToString()).Header.VisiblePosition = pricePosition + i
            Next

            ' Captions come from the translation table by numeric id.
            .Columns("Cod_Articulo").Header.Caption = Traducs.Traducs.Traduc(3428)

            .Columns("Cod_Articulo").Hidden = False

            .Columns("Descripcion").Header.Caption = Traducs.Traducs.Traduc(51)

            .Columns("Descripcion").Hidden = False

            Me.ArticleGrid.ResumeLayout()

        End With

        ' The refresh button and Panel2 start disabled.
        Me.RefreshButton.Enabled = False

        Me.Panel2.Enabled = False

        ' Fixed headers show a pin button, so the user can freeze columns; FixCodeDescCheck starts
        ' checked.
        Me.ArticleGrid.DisplayLayout.UseFixedHeaders = True

        Me.ArticleGrid.DisplayLayout.Override.FixedHeaderIndicator = Infragistics.Win.UltraWinGrid.FixedHeaderIndicator.Button

        Me.FixCodeDescCheck.Checked = True

    End Sub

End Class
