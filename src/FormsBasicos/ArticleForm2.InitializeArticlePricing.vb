' Sets up the pricing editor of ArticleForm2: it registers the form's editors and the ResultsGrid
' columns with _focusController, each with a TipoRes type and, for some, a zClsRestriccion, and
' then switches the controller to edit mode. Which grid columns get registered depends on
' OffersEnabled, FeatureFlags.IsSalesDiscountEnabled and
' AppState.GeneralParams.Activar_Fidelizacion. FuncionesGlobales then supplies the default
' supplier and manufacturer column names with their descriptions. These are stored by index in
' _pagesTable and _cacheTable, listed as checked items in FirstCheckList and SecondCheckList, and
' used to choose which grid columns stay visible and in what order.
#Region " Imports "

Imports CapaUtil
Imports CapaUtil.zClsUtilDatos
Imports CapaUtil.zClsUtilStrings
Imports CapaUtil.zClsUtilDataGrid
Imports CapaUtil.zModTipos

Imports CapaUtil.zClsVariables
Imports CapaUtil.zModCallBack
Imports CapaUtil.zClsCallBack
Imports CapaUtil.zClsAccesoDatos
Imports CapaUtil.zClsMensajes
Imports CapaUtil.zModMensajes
Imports CapaUtil.zClsFoco
Imports CapaUtil.zClsRestriccion

Imports System.Data.SqlClient
Imports System.Math

#End Region

Partial Public Class ArticleForm2

    Inherits CapaUtil.FormBaseVisual

#Region " Propiedades Privadas "

#End Region


    ''' <summary>
    ''' Runs the whole setup in a fixed order: editor and grid registrations, then edit mode, then
    ''' grid permissions, then column visibility from the default supplier and manufacturer lists,
    ''' and last the remaining control states. mI is reused as the loop counter throughout. After
    ''' the supplier loop its final value is also read to place the manufacturer columns.
    ''' </summary>
    Private Sub InitializeArticlePricing()
        Dim mI As Integer
        Dim mF As Integer
        Dim mNumColProv(1) As String
        Dim mDesProv(1) As String
        Dim mNumColFab(1) As String
        Dim mDesFab(1) As String

        ' Hands the form itself to the keyboard handler before any controls are registered.
        _keyboardHandler.zEnlazarFormularioATeclado(Me)

        ' One restriction object with percentage type and a precision of 5 is created here. The
        ' same instance is passed to all five Por_Increm_Precio columns below, so any change to it
        ' reaches every one of them.
        Dim mvarRestriccion As New zClsRestriccion(zModTipos.TipoRes.Porcentaje)
        mvarRestriccion.Precision = 5

        ' The three option editors are registered only when offers are on. Their values are still
        ' read further down as arguments to the default column loader, whatever the flag.
        If OffersEnabled = True Then
            _focusController.Add(OptionEditor, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
            _focusController.Add(OptionEditorTwo, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
            _focusController.Add(OptionEditorThree, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        End If

        ' NumericEditorTwo and NumericEditorThree form a Numerico13 pair. The third argument is 0
        ' for the first and 9999999999999L, the largest 13-digit number, for the second.
        _focusController.Add(NumericEditorTwo, zModTipos.TipoRes.Numerico13, 0, Nothing)
        _focusController.Add(NumericEditorThree, zModTipos.TipoRes.Numerico13, 9999999999999L, Nothing)

        ' The integer editors follow the same alternating pattern: Four, Six and Eight get 0,
        ' while Five, Seven and One get 999, the largest 3-digit value.
        _focusController.Add(NumericEditorFour, zModTipos.TipoRes.Entero, 0, Nothing)
        _focusController.Add(NumericEditorFive, zModTipos.TipoRes.Entero, 999, Nothing)
        _focusController.Add(NumericEditorSix, zModTipos.TipoRes.Entero, 0, Nothing)
        _focusController.Add(NumericEditorSeven, zModTipos.TipoRes.Entero, 999, Nothing)
        _focusController.Add(NumericEditorEight, zModTipos.TipoRes.Entero, 0, Nothing)
        _focusController.Add(NumericEditorOne, zModTipos.TipoRes.Entero, 999, Nothing)

        ' The three check boxes are registered with no type restriction and no value.
        _focusController.Add(EnableCheck, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        _focusController.Add(DisableCheck, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        _focusController.Add(HideCheck, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        ' The grid as a whole is registered with a Numerico type before any of its columns are
        ' registered one by one.
        _focusController.AddGrid(ResultsGrid, zModTipos.TipoRes.Numerico, Nothing)

        Dim clmnAux As DataColumn
        Try
            ' Every String column of DsArticulos.Articulos is registered with an empty-string
            ' third argument. If anything throws, the loop stops, the exception is discarded and
            ' setup continues with the explicit columns below.
            For Each clmnAux In DsArticulos.Articulos.Columns
                If clmnAux.DataType Is GetType(String) Then

                    _focusController.AddGridR(ResultsGrid, clmnAux.ColumnName, zModTipos.TipoRes.Ninguna, "", Nothing)

                End If
            Next
        Catch ex As Exception

        End Try
        ' Codigo is a String column, so the loop above has normally registered it already. It is
        ' registered again here with Nothing in place of the empty string.
        _focusController.AddGridR(ResultsGrid, "Codigo", zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        ' Only Codigo gets a light gray cell background. The other columns keep the grid's default
        ' appearance.
        ResultsGrid.DisplayLayout.Bands(0).Columns("Codigo").CellAppearance.BackColor = Color.LightGray
        ' The five increment-percentage columns share mvarRestriccion and are given
        ' TipoRes.Ninguna. The restriction object, not the type argument, carries their percentage
        ' handling.
        _focusController.AddGridR(ResultsGrid, "Por_Increm_Precio_1", zModTipos.TipoRes.Ninguna, Nothing, mvarRestriccion)
        _focusController.AddGridR(ResultsGrid, "Por_Increm_Precio_2", zModTipos.TipoRes.Ninguna, Nothing, mvarRestriccion)
        _focusController.AddGridR(ResultsGrid, "Por_Increm_Precio_3", zModTipos.TipoRes.Ninguna, Nothing, mvarRestriccion)
        _focusController.AddGridR(ResultsGrid, "Por_Increm_Precio_4", zModTipos.TipoRes.Ninguna, Nothing, mvarRestriccion)
        _focusController.AddGridR(ResultsGrid, "Por_Increm_Precio_5", zModTipos.TipoRes.Ninguna, Nothing, mvarRestriccion)
        ' From here down, rounding multiple, the five PVP columns, their proportion columns, the
        ' combined base and auxiliary prices, the manual cost and the PuntoVerde amount are all
        ' registered as Precio.
        _focusController.AddGridR(ResultsGrid, "Multiplo_Redondeo", zModTipos.TipoRes.Precio, Nothing, Nothing)
        _focusController.AddGridR(ResultsGrid, "PVP1", zModTipos.TipoRes.Precio, Nothing, Nothing)
        _focusController.AddGridR(ResultsGrid, "PVP2", zModTipos.TipoRes.Precio, Nothing, Nothing)
        _focusController.AddGridR(ResultsGrid, "PVP3", zModTipos.TipoRes.Precio, Nothing, Nothing)
        _focusController.AddGridR(ResultsGrid, "PVP4", zModTipos.TipoRes.Precio, Nothing, Nothing)
        _focusController.AddGridR(ResultsGrid, "PVP5", zModTipos.TipoRes.Precio, Nothing, Nothing)
        ' Proportion columns run from _2 to _9 for each of PVP1 through PVP5, which gives 8 times
        ' 5, or 40, registrations.
        _focusController.AddGridR(ResultsGrid, "PVP1_Proporcion_2", zModTipos.TipoRes.Precio, Nothing, Nothing)
        _focusController.AddGridR(ResultsGrid, "PVP1_Proporcion_3", zModTipos.TipoRes.Precio, Nothing, Nothing)
        _focusController.AddGridR(ResultsGrid, "PVP1_Proporcion_4", zModTipos.TipoRes.Precio, Nothing, Nothing)
        _focusController.AddGridR(ResultsGrid, "PVP1_Proporcion_5", zModTipos.TipoRes.Precio, Nothing, Nothing)
        _focusController.AddGridR(ResultsGrid, "PVP1_Proporcion_6", zModTipos.TipoRes.Precio, Nothing, Nothing)
        _focusController.AddGridR(ResultsGrid, "PVP1_Proporcion_7", zModTipos.TipoRes.Precio, Nothing, Nothing)
        _focusController.AddGridR(ResultsGrid, "PVP1_Proporcion_8", zModTipos.TipoRes.Precio, Nothing, Nothing)
        _focusController.AddGridR(ResultsGrid, "PVP1_Proporcion_9", zModTipos.TipoRes.Precio, Nothing, Nothing)
        _focusController.AddGridR(ResultsGrid, "PVP2_Proporcion_2", zModTipos.TipoRes.Precio, Nothing, Nothing)
        _focusController.AddGridR(ResultsGrid, "PVP2_Proporcion_3", zModTipos.TipoRes.Precio, Nothing, Nothing)
        _focusController.AddGridR(ResultsGrid, "PVP2_Proporcion_4", zModTipos.TipoRes.Precio, Nothing, Nothing)
        _focusController.AddGridR(ResultsGrid, "PVP2_Proporcion_5", zModTipos.TipoRes.Precio, Nothing, Nothing)
        _focusController.AddGridR(ResultsGrid, "PVP2_Proporcion_6", zModTipos.TipoRes.Precio, Nothing, Nothing)
        _focusController.AddGridR(ResultsGrid, "PVP2_Proporcion_7", zModTipos.TipoRes.Precio, Nothing, Nothing)
        _focusController.AddGridR(ResultsGrid, "PVP2_Proporcion_8", zModTipos.TipoRes.Precio, Nothing, Nothing)
        _focusController.AddGridR(ResultsGrid, "PVP2_Proporcion_9", zModTipos.TipoRes.Precio, Nothing, Nothing)
        _focusController.AddGridR(ResultsGrid, "PVP3_Proporcion_2", zModTipos.TipoRes.Precio, Nothing, Nothing)
        _focusController.AddGridR(ResultsGrid, "PVP3_Proporcion_3", zModTipos.TipoRes.Precio, Nothing, Nothing)
        _focusController.AddGridR(ResultsGrid, "PVP3_Proporcion_4", zModTipos.TipoRes.Precio, Nothing, Nothing)
        _focusController.AddGridR(ResultsGrid, "PVP3_Proporcion_5", zModTipos.TipoRes.Precio, Nothing, Nothing)
        _focusController.AddGridR(ResultsGrid, "PVP3_Proporcion_6", zModTipos.TipoRes.Precio, Nothing, Nothing)
        _focusController.AddGridR(ResultsGrid, "PVP3_Proporcion_7", zModTipos.TipoRes.Precio, Nothing, Nothing)
        _focusController.AddGridR(ResultsGrid, "PVP3_Proporcion_8", zModTipos.TipoRes.Precio, Nothing, Nothing)
        _focusController.AddGridR(ResultsGrid, "PVP3_Proporcion_9", zModTipos.TipoRes.Precio, Nothing, Nothing)
        _focusController.AddGridR(ResultsGrid, "PVP4_Proporcion_2", zModTipos.TipoRes.Precio, Nothing, Nothing)
        _focusController.AddGridR(ResultsGrid, "PVP4_Proporcion_3", zModTipos.TipoRes.Precio, Nothing, Nothing)
        _focusController.AddGridR(ResultsGrid, "PVP4_Proporcion_4", zModTipos.TipoRes.Precio, Nothing, Nothing)
        _focusController.AddGridR(ResultsGrid, "PVP4_Proporcion_5", zModTipos.TipoRes.Precio, Nothing, Nothing)
        _focusController.AddGridR(ResultsGrid, "PVP4_Proporcion_6", zModTipos.TipoRes.Precio, Nothing, Nothing)
        _focusController.AddGridR(ResultsGrid, "PVP4_Proporcion_7", zModTipos.TipoRes.Precio, Nothing, Nothing)
        _focusController.AddGridR(ResultsGrid, "PVP4_Proporcion_8", zModTipos.TipoRes.Precio, Nothing, Nothing)
        _focusController.AddGridR(ResultsGrid, "PVP4_Proporcion_9", zModTipos.TipoRes.Precio, Nothing, Nothing)
        _focusController.AddGridR(ResultsGrid, "PVP5_Proporcion_2", zModTipos.TipoRes.Precio, Nothing, Nothing)
        _focusController.AddGridR(ResultsGrid, "PVP5_Proporcion_3", zModTipos.TipoRes.Precio, Nothing, Nothing)
        _focusController.AddGridR(ResultsGrid, "PVP5_Proporcion_4", zModTipos.TipoRes.Precio, Nothing, Nothing)
        _focusController.AddGridR(ResultsGrid, "PVP5_Proporcion_5", zModTipos.TipoRes.Precio, Nothing, Nothing)
        _focusController.AddGridR(ResultsGrid, "PVP5_Proporcion_6", zModTipos.TipoRes.Precio, Nothing, Nothing)
        _focusController.AddGridR(ResultsGrid, "PVP5_Proporcion_7", zModTipos.TipoRes.Precio, Nothing, Nothing)
        _focusController.AddGridR(ResultsGrid, "PVP5_Proporcion_8", zModTipos.TipoRes.Precio, Nothing, Nothing)
        _focusController.AddGridR(ResultsGrid, "PVP5_Proporcion_9", zModTipos.TipoRes.Precio, Nothing, Nothing)
        _focusController.AddGridR(ResultsGrid, "Precio_Base_Combinado_1", zModTipos.TipoRes.Precio, Nothing, Nothing)
        _focusController.AddGridR(ResultsGrid, "Precio_Base_Combinado_2", zModTipos.TipoRes.Precio, Nothing, Nothing)
        _focusController.AddGridR(ResultsGrid, "Precio_Base_Combinado_3", zModTipos.TipoRes.Precio, Nothing, Nothing)
        _focusController.AddGridR(ResultsGrid, "Precio_Base_Combinado_4", zModTipos.TipoRes.Precio, Nothing, Nothing)
        _focusController.AddGridR(ResultsGrid, "Precio_Base_Combinado_5", zModTipos.TipoRes.Precio, Nothing, Nothing)
        _focusController.AddGridR(ResultsGrid, "Precio_Aux_Combinado_1", zModTipos.TipoRes.Precio, Nothing, Nothing)
        _focusController.AddGridR(ResultsGrid, "Precio_Aux_Combinado_2", zModTipos.TipoRes.Precio, Nothing, Nothing)
        _focusController.AddGridR(ResultsGrid, "Precio_Aux_Combinado_3", zModTipos.TipoRes.Precio, Nothing, Nothing)
        _focusController.AddGridR(ResultsGrid, "Precio_Aux_Combinado_4", zModTipos.TipoRes.Precio, Nothing, Nothing)
        _focusController.AddGridR(ResultsGrid, "Precio_Aux_Combinado_5", zModTipos.TipoRes.Precio, Nothing, Nothing)
        _focusController.AddGridR(ResultsGrid, "Coste_Manual", zModTipos.TipoRes.Precio, Nothing, Nothing)
        _focusController.AddGridR(ResultsGrid, "PuntoVerde_Importe", zModTipos.TipoRes.Precio, Nothing, Nothing)

        If OffersEnabled = True Then
            ' The offer columns are registered under the same OffersEnabled flag that governs the
            ' option editors. Offer dates use FechaCorta, the discount uses Porcentaje, unit
            ' counts use Unidades and the gift PLU uses Numerico13, like the
            ' NumericEditorTwo/Three pair.
            _focusController.AddGridR(ResultsGrid, "Fecha_Inicial_Oferta", zModTipos.TipoRes.FechaCorta, Nothing, Nothing)
            _focusController.AddGridR(ResultsGrid, "Fecha_Final_Oferta", zModTipos.TipoRes.FechaCorta, Nothing, Nothing)
            _focusController.AddGridR(ResultsGrid, "Tipo_Oferta_Activa", zModTipos.TipoRes.Ninguna, Nothing, Nothing)
            _focusController.AddGridR(ResultsGrid, "Oferta1_Precio", zModTipos.TipoRes.Precio, Nothing, Nothing)
            _focusController.AddGridR(ResultsGrid, "Oferta1_Dto", zModTipos.TipoRes.Porcentaje, Nothing, Nothing)
            _focusController.AddGridR(ResultsGrid, "Oferta2_Cada_x_Uds", zModTipos.TipoRes.Unidades, Nothing, Nothing)
            _focusController.AddGridR(ResultsGrid, "Oferta2_x_Uds_Regalo", zModTipos.TipoRes.Unidades, Nothing, Nothing)
            _focusController.AddGridR(ResultsGrid, "Oferta2_Plu_Regalo", zModTipos.TipoRes.Numerico13, Nothing, Nothing)
            _focusController.AddGridR(ResultsGrid, "Oferta2_Dep_Regalo", zModTipos.TipoRes.Entero, Nothing, Nothing)
            _focusController.AddGridR(ResultsGrid, "Oferta2_Descrip_Regalo", zModTipos.TipoRes.Ninguna, Nothing, Nothing)
            _focusController.AddGridR(ResultsGrid, "Oferta3_Primeras_x_Uds", zModTipos.TipoRes.Unidades, Nothing, Nothing)
            _focusController.AddGridR(ResultsGrid, "Oferta3_TipoPrecio_Primeras", zModTipos.TipoRes.Ninguna, Nothing, Nothing)
            _focusController.AddGridR(ResultsGrid, "Oferta3_Precio_Primeras", zModTipos.TipoRes.Precio, Nothing, Nothing)
            _focusController.AddGridR(ResultsGrid, "Oferta3_Siguientes_x_Uds", zModTipos.TipoRes.Unidades, Nothing, Nothing)
            _focusController.AddGridR(ResultsGrid, "Oferta3_Precio_Siguientes", zModTipos.TipoRes.Precio, Nothing, Nothing)
            _focusController.AddGridR(ResultsGrid, "Oferta4_Cada_x_Uds", zModTipos.TipoRes.Unidades, Nothing, Nothing)
            _focusController.AddGridR(ResultsGrid, "Oferta4_Precio", zModTipos.TipoRes.Precio, Nothing, Nothing)
        End If

        'Región Rebajas
        If FeatureFlags.IsSalesDiscountEnabled() Then
            ' With sales discounts on, three discount columns are registered as Porcentaje and
            ' three matching price columns as Precio.
            _focusController.AddGridR(ResultsGrid, "Dto_Rebajas_1", zModTipos.TipoRes.Porcentaje, Nothing, Nothing)
            _focusController.AddGridR(ResultsGrid, "Dto_Rebajas_2", zModTipos.TipoRes.Porcentaje, Nothing, Nothing)
            _focusController.AddGridR(ResultsGrid, "Dto_Rebajas_3", zModTipos.TipoRes.Porcentaje, Nothing, Nothing)

            _focusController.AddGridR(ResultsGrid, "Precio_Rebajas_1", zModTipos.TipoRes.Precio, Nothing, Nothing)
            _focusController.AddGridR(ResultsGrid, "Precio_Rebajas_2", zModTipos.TipoRes.Precio, Nothing, Nothing)
            _focusController.AddGridR(ResultsGrid, "Precio_Rebajas_3", zModTipos.TipoRes.Precio, Nothing, Nothing)
        End If
        'FIN Región Rebajas

        Dim mNoMuestraMonedaRestriccion As New zClsRestriccion(zModTipos.TipoRes.Unidades)
        ' This restriction has the Unidades type and hides the currency. It is shared by the point
        ' columns that hold counts rather than amounts, while Puntos_Por_Cada_X_Importe stays a
        ' plain Precio column.
        mNoMuestraMonedaRestriccion.MostrarMoneda = False
        'Fidelizacion
        If AppState.GeneralParams.Activar_Fidelizacion Then
            ' The loyalty columns are registered only when Activar_Fidelizacion is set in the
            ' general parameters.
            _focusController.AddGridR(ResultsGrid, "Puntos_Extra", zModTipos.TipoRes.Ninguna, Nothing, mNoMuestraMonedaRestriccion)
            _focusController.AddGridR(ResultsGrid, "Puntos_Por_Cada_X_Importe", zModTipos.TipoRes.Precio, Nothing, Nothing)
            _focusController.AddGridR(ResultsGrid, "Puntos_Regalar_Y_Puntos", zModTipos.TipoRes.Ninguna, Nothing, mNoMuestraMonedaRestriccion)
            _focusController.AddGridR(ResultsGrid, "Puntos_Necesarios_Articulo_Regalo", zModTipos.TipoRes.Ninguna, Nothing, mNoMuestraMonedaRestriccion)
        End If

        ' Edit filters and edit mode are applied only after every conditional registration above
        ' has run, so columns enabled by any of the three flags are included.
        _focusController.AsignarFiltrosEdicion(Me, Nothing, Nothing)
        _focusController.AsignarModoEdicion(zModTipos.TipoModoMto.Edicion, True)

        ' The background and font color columns each get the grid's color selector filter, with 0
        ' as the second argument.
        ResultsGrid.AsignarFiltroSelectorColor("Color_Fondo", 0)
        ResultsGrid.AsignarFiltroSelectorColor("Color_Letra", 0)

        ' Users can add new rows to the first band but cannot delete rows.
        ResultsGrid.DisplayLayout.Bands(0).Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        ResultsGrid.DisplayLayout.Bands(0).Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
        EnableCheck.Checked = True


        ' The four arrays are passed in and read back afterwards. The loops below take their
        ' bounds from .Length, so they work with whatever size the arrays have after the call. The
        ' offer flag and the three option editor values are passed as integers.
        Call FuncionesGlobales.prCargarDatosColumnasDeProveedorYFabricantePreterminadas(mNumColProv, mDesProv, mNumColFab, mDesFab, OffersEnabled, CInt(OptionEditor.Value), CInt(OptionEditorTwo.Value), CInt(OptionEditorThree.Value))

        ' Each supplier column name is stored under key mI, starting at 0. The matching
        ' description is listed as a checked item labelled with its 1-based position, for example
        ' "1-" followed by the first description.
        For mI = 0 To mNumColProv.Length - 1
            _pagesTable.Add(mI, mNumColProv(mI))
            FirstCheckList.Items.Add(CStr(mI + 1) & "-" & mDesProv(mI), True)
        Next

        ' Manufacturer columns are handled the same way in _cacheTable and SecondCheckList, with
        ' their own index keys that also start at 0.
        For mI = 0 To mNumColFab.Length - 1
            _cacheTable.Add(mI, mNumColFab(mI))
            SecondCheckList.Items.Add(CStr(mI + 1) & "-" & mDesFab(mI), True)
        Next


        ' Layout is suspended while every column is hidden and the selected ones are shown again,
        ' and it resumes once at the end.
        With ResultsGrid.DisplayLayout.Bands(0)
            ResultsGrid.SuspendLayout()
            For mI = 0 To .Columns.Count - 1
                .Columns(mI).Hidden = True
            Next
            ' Each supplier column is looked up by the name stored under its index. It gets the
            ' description at the same index as its caption, and its visible position starts at 2.
            ' With two supplier columns, for example, they take positions 2 and 3.
            For mI = 0 To _pagesTable.Count - 1
                .Columns(_pagesTable.Item(mI).ToString).Header.Caption = mDesProv(mI)
                .Columns(_pagesTable.Item(mI).ToString).Hidden = False
                .Columns(_pagesTable.Item(mI).ToString).Header.VisiblePosition = mI + 2
            Next
            ' Manufacturer columns are shown only when offers are off. When offers are on, they
            ' stay hidden even though they were added to _cacheTable and the check list.
            If Not OffersEnabled Then
                ' After the supplier loop, mI equals _pagesTable.Count, so mF comes right after
                ' the last supplier position. With two suppliers, mI is 2 and mF is 4, so the
                ' manufacturer columns take positions 4, 5 and so on.
                mF = mI + 2
                For mI = 0 To _cacheTable.Count - 1
                    .Columns(_cacheTable.Item(mI).ToString).Header.Caption = mDesFab(mI)
                    .Columns(_cacheTable.Item(mI).ToString).Hidden = False
                    .Columns(_cacheTable.Item(mI).ToString).Header.VisiblePosition = mF + mI
                Next
            End If

            ' Codigo and Descripcion are always made visible again after the blanket hide. Their
            ' captions come from Traducs.Traducs.Traduc, each called with a fixed number.
            .Columns("Codigo").Hidden = False
            .Columns("Codigo").Header.Caption = Traducs.Traducs.Traduc(3428)
            .Columns("Descripcion").Hidden = False
            .Columns("Descripcion").Header.Caption = Traducs.Traducs.Traduc(3794)
            ResultsGrid.ResumeLayout()
        End With


        ' ButtonEighteen and Panel2 start out disabled once setup is done.
        ButtonEighteen.Enabled = False
        Panel2.Enabled = False

        'PROCESO PARA AGILIZAR EL PIVOT
        ResultsGrid.DisplayLayout.UseFixedHeaders = True
        ' Fixed headers get a button indicator, so each column header shows a control for fixing
        ' that column.
        ResultsGrid.DisplayLayout.Override.FixedHeaderIndicator = Infragistics.Win.UltraWinGrid.FixedHeaderIndicator.Button

        ' EnableCheck and OptionCheck are both set to checked only after the grid and lists are
        ' fully configured.
        OptionCheck.Checked = True

        ' Defaults for complements over compositions are applied last, after all of the grid and
        ' list setup above.
        prValoresPredeterminadosComplementosSobreComposiciones()
    End Sub

End Class
