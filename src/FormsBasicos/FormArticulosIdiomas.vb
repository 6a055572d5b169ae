' Sets up the article-language form: it links the code searcher and the description label to the
' Articulo control, then reshapes band 0 of the grid that holds one row of descriptions per
' language. ConfigurarColumnasGrid first picks a mode from feature flags and stores it in
' mSoloActualizacionTextos. That field then decides which columns are unhidden, how wide they are
' and which get captions. A tablet flag, checked inline, adds three vending line columns, but only
' inside that mode. Every step looks up band 0 columns by key, so the method expects all named
' columns to be present when it runs.
Imports Infragistics.Shared
Imports Traducs.Traducs

Public Class FormArticulosIdiomas
    ''' <summary>
    ''' Text-only mode flag. It starts False and this file only ever sets it to True, so a later
    ''' call cannot bring back the short layout.
    ''' </summary>
    Private mSoloActualizacionTextos As Boolean = False

    Private Sub ConfigurarColumnasGrid()
        ' Or does not short-circuit, so both flag functions are called every time. If either
        ' returns true, the grid switches to the full text layout.
        If FeatureFlags.UtilizaSoloActualizacionTextos() Or FeatureFlags.UtilizaVersion_RENVEREL_WEB() Then
            mSoloActualizacionTextos = True
        End If

        '-----------------------------------------------------
        '******MARCO DE BUSQUEDAS MARCO DE DETALLE***********
        '-----------------------------------------------------

        '6.1 Explicación de campos
        '---------------------------------------------------------------
        'ENLACE DE OBJETOS: vinculación de la misma ClaveTabla con @campo. Esta vinculación y el operador son los que definen la relación.
        '       Configurar.Cfg01_ControlEnlace= @txtCodigoTabla  
        '       Esto indicará al búscador que la el número de selección (1,2,3,4) se debe volcar a la propiedad VALUE del campo @campo. 
        '---------------------------------------------------------------

        CodigoBuscar.Cfg01_ControlEnlace = Articulo
        'BUSCADOR: Configuración delCodigoBuscar
        CodigoBuscar.Cfg02_TablaSQL = "Articulos"
        ' The searcher reads these two columns of Articulos. Its selection goes to the same
        ' Articulo control that the description label below is linked to.
        CodigoBuscar.Cfg03_ColumnasSQL = "Codigo,Descripcion"


        'Relación entre elementos para textos automaticos
        Descripcion.Cfg01_ControlEnlace = Articulo
        ' The label and the searcher share one link control, so the label reads the Articulos row
        ' whose Codigo matches that control.
        Descripcion.cfg02_TablaLectura = "Articulos"
        Descripcion.cfg03_ColumnaLectura = "Codigo"
        Descripcion.cfg04_ColumnaMostrar = "Descripcion"

        '-----------------------------------------------------
        '******GRID MARCO DE DETALLE***********
        '-----------------------------------------------------

        Dim bandaG = Grid.DisplayLayout.Bands(0)
        ' Hides every column first, so any column in the data that is not named below stays out of
        ' view. The lines that follow unhide only what the current mode needs.
        For i = 0 To bandaG.Columns.Count - 1
            bandaG.Columns(i).Hidden = True
        Next


        '---------------------------
        'Propiedades visualizacion DETALLE Idiomas
        '------------------------------

        bandaG.Columns("Codigo_Idioma").Hidden = False
        bandaG.Columns("Descripcion").Hidden = False
        bandaG.Columns("Descripcion_General").Hidden = False

        ' Text-only mode adds the nine proportion columns and the two long description columns.
        ' That gives 14 visible columns, or 17 with the tablet flag. Otherwise only the three
        ' columns above show.
        If mSoloActualizacionTextos Then
            bandaG.Columns("Descripcion_Proporcion_1").Hidden = False
            bandaG.Columns("Descripcion_Proporcion_2").Hidden = False
            bandaG.Columns("Descripcion_Proporcion_3").Hidden = False
            bandaG.Columns("Descripcion_Proporcion_4").Hidden = False
            bandaG.Columns("Descripcion_Proporcion_5").Hidden = False
            bandaG.Columns("Descripcion_Proporcion_6").Hidden = False
            bandaG.Columns("Descripcion_Proporcion_7").Hidden = False
            bandaG.Columns("Descripcion_Proporcion_8").Hidden = False
            bandaG.Columns("Descripcion_Proporcion_9").Hidden = False
            ' The vending graphic lines appear only when text-only mode and the tablet flag are
            ' both on.
            If FeatureFlags.UtilizaVersion_Tablet() Then
                bandaG.Columns("Desc_Grafico_Lin1_Vending").Hidden = False
                bandaG.Columns("Desc_Grafico_Lin2_Vending").Hidden = False
                bandaG.Columns("Desc_Grafico_Lin3_Vending").Hidden = False
            End If
            bandaG.Columns("Descripcion_AmpliadaDos").Hidden = False
            bandaG.Columns("Descripcion_Adicional").Hidden = False
        End If


        '------------------------
        'Propiedades alto ANCHO DETALLE Idiomas
        '----------------------

        bandaG.Columns("Codigo_Idioma").Width = 70
        ' Widths follow the mode. In text-only mode without tablet the visible total is
        ' 70+100+9×250+2×550 = 3520, and the tablet flag adds 3×120 for 3880. In the short layout
        ' only 70+150+350 = 570 is used, so the two description columns get more room there.
        If mSoloActualizacionTextos Then
            bandaG.Columns("Descripcion").Width = 100
            bandaG.Columns("Descripcion_General").Width = 250
            bandaG.Columns("Descripcion_Proporcion_1").Width = 250
            bandaG.Columns("Descripcion_Proporcion_2").Width = 250
            bandaG.Columns("Descripcion_Proporcion_3").Width = 250
            bandaG.Columns("Descripcion_Proporcion_4").Width = 250
            bandaG.Columns("Descripcion_Proporcion_5").Width = 250
            bandaG.Columns("Descripcion_Proporcion_6").Width = 250
            bandaG.Columns("Descripcion_Proporcion_7").Width = 250
            bandaG.Columns("Descripcion_Proporcion_8").Width = 250
            bandaG.Columns("Descripcion_Proporcion_9").Width = 250
            If FeatureFlags.UtilizaVersion_Tablet() Then
                bandaG.Columns("Desc_Grafico_Lin1_Vending").Width = 120
                bandaG.Columns("Desc_Grafico_Lin2_Vending").Width = 120
                bandaG.Columns("Desc_Grafico_Lin3_Vending").Width = 120
            End If
            bandaG.Columns("Descripcion_AmpliadaDos").Width = 550
            bandaG.Columns("Descripcion_Adicional").Width = 550
        Else
            bandaG.Columns("Descripcion").Width = 150
            bandaG.Columns("Descripcion_General").Width = 350
        End If


        'ETIQUETAS COLUMNAS GRID
        '---------------------------------------------------------------
        'ETIQUETAS COLUMNAS GRID: los textos de cada columna del Grid se configuran en bloque con el objeto Header de ultraGrid
        '       Bandag.Columns(“nombrecolumna”).Header.Caption = “texto a visualizar”
        '---------------------------------------------------------------


        bandaG.Columns("Codigo_Idioma").Header.Caption = Traduc(14748)
        ' Captions are looked up through Traduc by key instead of using the column names. The
        ' three base columns get captions in both modes.
        bandaG.Columns("Descripcion").Header.Caption = Traduc(14749)
        bandaG.Columns("Descripcion_General").Header.Caption = Traduc(14750)

        If mSoloActualizacionTextos Then
            ' All nine proportion headers use the same translated text and are told apart by a
            ' space and their index. For example, column 3 shows that text followed by " 3".
            bandaG.Columns("Descripcion_Proporcion_1").Header.Caption = Traduc(14751) & " 1"
            bandaG.Columns("Descripcion_Proporcion_2").Header.Caption = Traduc(14751) & " 2"
            bandaG.Columns("Descripcion_Proporcion_3").Header.Caption = Traduc(14751) & " 3"
            bandaG.Columns("Descripcion_Proporcion_4").Header.Caption = Traduc(14751) & " 4"
            bandaG.Columns("Descripcion_Proporcion_5").Header.Caption = Traduc(14751) & " 5"
            bandaG.Columns("Descripcion_Proporcion_6").Header.Caption = Traduc(14751) & " 6"
            bandaG.Columns("Descripcion_Proporcion_7").Header.Caption = Traduc(14751) & " 7"
            bandaG.Columns("Descripcion_Proporcion_8").Header.Caption = Traduc(14751) & " 8"
            bandaG.Columns("Descripcion_Proporcion_9").Header.Caption = Traduc(14751) & " 9"
            If FeatureFlags.UtilizaVersion_Tablet() Then
                ' The translated text is used as a format string, and the line number fills its
                ' {0} placeholder.
                bandaG.Columns("Desc_Grafico_Lin1_Vending").Header.Caption = String.Format(Traduc(15283), "1")
                bandaG.Columns("Desc_Grafico_Lin2_Vending").Header.Caption = String.Format(Traduc(15283), "2")
                bandaG.Columns("Desc_Grafico_Lin3_Vending").Header.Caption = String.Format(Traduc(15283), "3")
            End If
            bandaG.Columns("Descripcion_AmpliadaDos").Header.Caption = Traduc(13695)
            bandaG.Columns("Descripcion_Adicional").Header.Caption = Traduc(22022)
        End If
        '---------------------------------------------------------------
        'POSICIÓN DE LAS COLUMNAS: en el grid puede especificarse el orden en que aparecen las columnas
        '   Especificar la posición con GRID.Header.VisiblePosition
        '---------------------------------------------------------------

        bandaG.Columns("Codigo_Idioma").Header.VisiblePosition = 0
        bandaG.Columns("Descripcion").Header.VisiblePosition = 1
        bandaG.Columns("Descripcion_General").Header.VisiblePosition = 2
        bandaG.Columns("Descripcion_AmpliadaDos").Header.VisiblePosition = 3
        bandaG.Columns("Descripcion_Adicional").Header.VisiblePosition = 4

        bandaG.Columns("Desc_Grafico_Lin1_Vending").Header.VisiblePosition = 5
        bandaG.Columns("Desc_Grafico_Lin2_Vending").Header.VisiblePosition = 6
        bandaG.Columns("Desc_Grafico_Lin3_Vending").Header.VisiblePosition = 7

        ' The proportions come last, at slots 8 to 16. This is the reverse of the order in which
        ' the earlier blocks unhide and caption them, so the display order comes from these values
        ' alone.
        bandaG.Columns("Descripcion_Proporcion_1").Header.VisiblePosition = 8
        bandaG.Columns("Descripcion_Proporcion_2").Header.VisiblePosition = 9
        bandaG.Columns("Descripcion_Proporcion_3").Header.VisiblePosition = 10
        bandaG.Columns("Descripcion_Proporcion_4").Header.VisiblePosition = 11
        bandaG.Columns("Descripcion_Proporcion_5").Header.VisiblePosition = 12
        bandaG.Columns("Descripcion_Proporcion_6").Header.VisiblePosition = 13
        bandaG.Columns("Descripcion_Proporcion_7").Header.VisiblePosition = 14
        bandaG.Columns("Descripcion_Proporcion_8").Header.VisiblePosition = 15
        bandaG.Columns("Descripcion_Proporcion_9").Header.VisiblePosition = 16


    End Sub

End Class
