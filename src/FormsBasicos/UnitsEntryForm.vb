' Prepares a data-entry grid for one article by laying out the grid, pinning key columns and
' registering its editable columns with a zClsFoco. Ncolumnas selects the layout: 1 or 2 gives a
' flat single-band grid, and 3 gives a two-band hierarchy whose child band holds the entry
' columns. The entry columns come from the article's type-7 definition rows with NumD=1, ordered
' by Posicion_Visual, and each column key is the row's IdLinea. The Foco field and Ncolumnas must
' already be set when Inicio runs, because both are read and Foco is never created here.
#Region " Imports "

Imports CapaRecursos
Imports CapaDatos_Stocks
Imports CapaUtil
Imports System.Data.SqlClient
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win
Imports Infragistics.Shared

#End Region

''' <summary>
''' Inicio reads UnitsGrid, DataSet and the form's buttons and labels, so the designer controls must
''' exist before it is called.
''' </summary>
Public Class UnitsEntryForm
    Inherits FormBaseVisualConPie

    ''' <summary>
    ''' Ancho is the pixel width given to every band-0 column, and to every band-1 column in
    ''' three-column mode, before any columns are pinned.
    ''' </summary>
    Private Const Ancho As Integer = 80
    Private Foco As zClsFoco
    ''' <summary>
    ''' Ncolumnas drives every layout branch in Inicio. A value of 3 turns on the child band, and
    ''' any other value leaves the grid flat.
    ''' </summary>
    Private Ncolumnas As Integer

    Private SignoAcumular As Boolean      'False = negativo, True = positivo
    Private Acumulada As Decimal
    Private Acumula As Boolean


    Private WithEvents DTD1_D2 As DsTyC.DTD1_D2DataTable
    Private WithEvents DTD2_D3 As DsTyC.DTD2_D3DataTable

    Public ReadOnly Property PendingCount As Integer

    ''' <summary>
    ''' Inicio works in this order: labels, data binding and band layout, column widths, fixed
    ''' headers, button visibility, Foco registration, edit mode, and finally header colours. It
    ''' always returns True, so a caller cannot detect a failure from the result.
    ''' </summary>
    Private Function Inicio(ByVal Articulo As ArticuloMantenimiento, ByVal CodD26 As Decimal, ByVal NomPadre As String, ByVal _AceptarSoloSiDiferenteDeCero As Boolean, ByVal _AceptarSoloPositivo As Boolean) As Boolean

        ' ---- Carga Etiqueta y Titulos tablas.  Prepara relaciones ----

        If NomPadre <> "" Then
            TitleLabel.Visible = True
            TitleLabel.Text = NomPadre
        Else
            TitleLabel.Visible = False
        End If

        PluLabel.Text = CStr(Articulo.Article.Codigo) & " - " & Articulo.Article.Descripcion

        ' The expand and collapse buttons only make sense when there is a child band, which
        ' happens only when Ncolumnas is 3.
        If Ncolumnas = 3 Then
            ExpandAllButton.Visible = True
            CollapseAllButton.Visible = True
        Else
            ExpandAllButton.Visible = False
            CollapseAllButton.Visible = False
        End If

        UnitsGrid.DataSource = DataSet
        ' With OnUpdate, cell edits reach the bound DataSet only when an update is requested, not
        ' on every keystroke.
        UnitsGrid.UpdateMode = Infragistics.Win.UltraWinGrid.UpdateMode.OnUpdate

        '----Hace que cuando el escáner dé error, aun funcione la entrada de unidades----
        UnitsGrid.IgnorarDescartadoLineas = True

        '----- Ancho -----
        If Ncolumnas < 3 Then
            UnitsGrid.DisplayLayout.Override.ExpansionIndicator = Infragistics.Win.UltraWinGrid.ShowExpansionIndicator.Never
            UnitsGrid.DisplayLayout.Bands(0).Indentation = 0
            UnitsGrid.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Else
            UnitsGrid.DisplayLayout.Override.ExpansionIndicator = Infragistics.Win.UltraWinGrid.ShowExpansionIndicator.CheckOnExpand
            UnitsGrid.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.MultiBand
            UnitsGrid.DisplayLayout.Bands(0).Indentation = -1
            UnitsGrid.DisplayLayout.RowConnectorStyle = Infragistics.Win.UltraWinGrid.RowConnectorStyle.Solid
            UnitsGrid.DisplayLayout.RowConnectorColor = System.Drawing.Color.DarkSlateBlue
        End If

        UnitsGrid.DisplayLayout.MaxRowScrollRegions = 1


        '----- Añade Uds/Importe -----
        For Each columna As UltraGridColumn In UnitsGrid.DisplayLayout.Bands(0).Columns
            columna.Width = Ancho
        Next

        '----- añade 3ª Dimensión -----
        If Ncolumnas = 3 Then
            ' Band 1 is touched only in three-column mode. The DataSet must then expose a child
            ' relation, or Bands(1) will not exist.
            For Each columna2 As UltraGridColumn In UnitsGrid.DisplayLayout.Bands(1).Columns
                columna2.Width = Ancho
            Next
        End If

        '----- Fija Encabezados -----
        UnitsGrid.DisplayLayout.UseFixedHeaders = True
        UnitsGrid.DisplayLayout.Override.FixedHeaderIndicator = Infragistics.Win.UltraWinGrid.FixedHeaderIndicator.Button
        UnitsGrid.DisplayLayout.Override.FixedCellAppearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer))
        UnitsGrid.DisplayLayout.Override.FixedCellAppearance.FontData.Bold = Infragistics.Win.DefaultableBoolean.True
        UnitsGrid.DisplayLayout.Override.FixedCellSeparatorColor = System.Drawing.Color.DarkRed

        '----- Fija la Columna del Familia -----
        UnitsGrid.DisplayLayout.Bands(0).Columns(0).Header.Fixed = True

        If Ncolumnas >= 2 Then
            UnitsGrid.DisplayLayout.Bands(0).Columns(1).Header.Fixed = True
        End If

        '----- Fija la Columna del PLU SubFamilia -----
        If Ncolumnas = 3 Then
            ' In three-column mode the first three child columns are pinned and the third is
            ' shaded a lighter grey. Parent rows turn light yellow so the two levels can be told
            ' apart.
            UnitsGrid.DisplayLayout.Bands(1).Columns(0).Header.Fixed = True
            UnitsGrid.DisplayLayout.Bands(1).Columns(1).Header.Fixed = True
            UnitsGrid.DisplayLayout.Bands(1).Columns(2).Header.Fixed = True   ' La añade tmb.
            UnitsGrid.DisplayLayout.Bands(1).Columns(2).CellAppearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(225, Byte), Integer))
            UnitsGrid.DisplayLayout.Bands(0).Override.CellAppearance.BackColor = System.Drawing.Color.LightYellow
        End If

        '----- Requisitos para modo ELigeProducto = True -----
        CancelButton.Visible = Not _AceptarSoloPositivo
        DeleteUnitsButton.Visible = Not _AceptarSoloPositivo
        EntryTypeLabel.Visible = Not _AceptarSoloPositivo
        EntryTypeOptions.Visible = Not _AceptarSoloPositivo

        '----- Crea su zClsFoco -----
        Dim ResColumnasEntrada As zClsRestriccion
        If Not _AceptarSoloPositivo Then
            ResColumnasEntrada = New zClsRestriccion(zModTipos.TipoRes.Ninguna)
        Else
            ResColumnasEntrada = New zClsRestriccion(zModTipos.TipoRes.Ninguna)
        End If
        ' Adding and deleting rows is disabled, so the row set is fixed by the data source and
        ' only cell values can change.
        ResColumnasEntrada.GridPermitirBorrarLineas = False
        ResColumnasEntrada.GridPermitirNuevasLineas = False

        ' ResUds_Importe is one shared restriction object. Every entry column it is attached to
        ' gets the same decimal type, precision 6, scale 0 and DBNull default, and SoloPositivo
        ' follows _AceptarSoloPositivo.
        Dim ResUds_Importe As New zClsRestriccion()
        ResUds_Importe.DataType = "decimal"
        ResUds_Importe.Precision = 6
        ResUds_Importe.Scale = 0
        ResUds_Importe.ValorPorDefecto = DBNull.Value
        ResUds_Importe.SoloPositivo = _AceptarSoloPositivo

        ' The grid itself is registered first. D2 and NomD2 are then added as identifier columns
        ' with no value restriction.
        Foco.AddGrid(UnitsGrid, zModTipos.TipoRes.GridEditable, ResColumnasEntrada)
        Foco.AddGridR(UnitsGrid, "D2", zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        If Ncolumnas >= 2 Then
            Foco.AddGridR(UnitsGrid, "NomD2", zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        End If

        ' BuscaUnaHoja is True only for Ncolumnas 1 or 2. A value of 0 therefore registers no
        ' entry columns at all.
        Dim BuscaUnaHoja As Boolean = False
        If Ncolumnas = 1 Then
            BuscaUnaHoja = True
        ElseIf Ncolumnas = 2 Then
            BuscaUnaHoja = True
        End If
        If BuscaUnaHoja Then
            ' Each selected definition row becomes a band-0 entry column keyed by IdLinea. The
            ' grid must have columns with those names, or the registration cannot find them.
            Dim Filas7() As System.Data.DataRow = Articulo.Lin(7).Select("NumD=1", "Posicion_Visual")
            Dim Linea2 As CapaDatos.DsArticulos.Articulos_TyC_DefinicionRow
            For Each Fila As System.Data.DataRow In Filas7
                Linea2 = CType(Fila, CapaDatos.DsArticulos.Articulos_TyC_DefinicionRow)
                Foco.AddGridR(UnitsGrid, Linea2.IdLinea.ToString, zModTipos.TipoRes.Ninguna, Nothing, ResUds_Importe)
            Next
        End If

        ' In three-column mode the band-0 IdLinea columns are registered without ResUds_Importe.
        ' The calls with a leading 1 then add D2, D3 and NomD3 plus the same IdLinea keys, and
        ' only those later keys carry the numeric restriction.
        If Ncolumnas = 3 Then
            Dim Filas7() As System.Data.DataRow = Articulo.Lin(7).Select("NumD=1", "Posicion_Visual")
            Dim Linea2 As CapaDatos.DsArticulos.Articulos_TyC_DefinicionRow
            For Each Fila As System.Data.DataRow In Filas7
                Linea2 = CType(Fila, CapaDatos.DsArticulos.Articulos_TyC_DefinicionRow)
                Foco.AddGridR(UnitsGrid, Linea2.IdLinea.ToString, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
            Next
            'Luego los últimos

            Foco.AddGridR(1, UnitsGrid, "D2", zModTipos.TipoRes.Ninguna, Nothing, Nothing)
            Foco.AddGridR(1, UnitsGrid, "D3", zModTipos.TipoRes.Ninguna, Nothing, Nothing)
            Foco.AddGridR(1, UnitsGrid, "NomD3", zModTipos.TipoRes.Ninguna, Nothing, Nothing)

            Dim Filas7b() As System.Data.DataRow = Articulo.Lin(7).Select("NumD=1", "Posicion_Visual")
            Dim Linea2b As CapaDatos.DsArticulos.Articulos_TyC_DefinicionRow
            For Each Fila As System.Data.DataRow In Filas7b
                Linea2b = CType(Fila, CapaDatos.DsArticulos.Articulos_TyC_DefinicionRow)
                Foco.AddGridR(1, UnitsGrid, Linea2b.IdLinea.ToString, zModTipos.TipoRes.Ninguna, Nothing, ResUds_Importe)
            Next
        End If

        ' Filters and edit mode are assigned only after every AddGrid and AddGridR call, so both
        ' see the complete column list.
        Foco.AsignarFiltrosEdicion(Me, Nothing, Nothing)

        Foco.AsignarModoEdicion(zModTipos.TipoModoMto.Edicion, True)
        ' The background and header colours are set after edit mode is assigned. The header gets
        ' an orange-to-pale rectangular gradient.
        UnitsGrid.DisplayLayout.Appearance.BackColor = Color.Tan
        UnitsGrid.DisplayLayout.Override.HeaderAppearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        UnitsGrid.DisplayLayout.Override.HeaderAppearance.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        UnitsGrid.DisplayLayout.Override.HeaderAppearance.BackGradientStyle = Infragistics.Win.GradientStyle.Rectangular
        UnitsGrid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.Standard

        Return True
    End Function

End Class
