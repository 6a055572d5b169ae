' Edits a set of POS screen colour settings and shows them on preview copies of the sales,
' calculator, order, comment and supplement screens. FijarFoco registers every colour selector,
' option check, track bar and the editable key grid with a zClsFoco object, and two global flags
' decide whether the level colours and extra option checks are included. TraducirFormulario fills
' captions from numbered Traduc texts after the base class has run. AplicarColores reads the
' ColorOle value of each selector, converts it with zRutinas.DameColor and paints the preview
' controls, with several controls copying colours already set on others. The visibility of the
' comment and supplement tabs limits which grid previews are repainted.
Imports CapaRecursos.ConstantesVGApp
Imports CapaUtil
Imports CapaUtil.zModTipos
Imports Traducs.Traducs

Public Class ColorSettingsForm

#Region " Declaración de variables "

#End Region

#Region " Overrides "

    ''' <summary>
    ''' Registers the form's editable controls in a fixed sequence, so the order of the Add calls
    ''' below is the order in which foco receives them. Nothing is returned; all work happens
    ''' through foco.
    ''' </summary>
    Private Sub FijarFoco(ByVal foco As zClsFoco)
        ' Restriction passed to AddGrid further down: GridTeclas rows can be edited, but no row
        ' can be added or deleted, so the set of keys stays fixed.
        Dim Res As New zClsRestriccion(TipoRes.GridEditable)

        Res.GridPermitirBorrarLineas = False
        Res.GridPermitirNuevasLineas = False
        Res.GridPermitirModificarLineas = True

        ' Code and description come first, then the colour selectors grouped by screen area,
        ' matching the tab order used in TraducirFormulario.
        foco.Add(Codigo)
        foco.Add(Descripcion)

        foco.Add(Color_Fondo_ContenedorDepart)
        foco.Add(Color_Fondo_ContenedorPLUs)
        foco.Add(Color_Fondo_Maxipantalla)
        foco.Add(Color_Fondo_Botonera)
        foco.Add(Color_BordeTecla_ArticulosDepartamentos)
        foco.Add(Color_Opciones_Fondo)
        foco.Add(Color_Opciones_Texto)
        foco.Add(Color_LabelsInfo_Panel)
        foco.Add(Color_LabelsInfo_Fondo)
        foco.Add(Color_LabelsInfo_Texto)

        foco.Add(Color_Calculadora_Fondo)
        foco.Add(Color_Calculadora_PantallaFondo)
        foco.Add(Color_Calculadora_PantallaTexto)
        foco.Add(Color_Subtotal_Fondo)
        foco.Add(Color_Subtotal_Texto)

        foco.Add(Color_Comanda_Panel)
        foco.Add(Color_GridComanda_FondoHeader1)
        foco.Add(Color_GridComanda_FondoHeader2)
        foco.Add(Color_GridComanda_TextoHeader)
        foco.Add(Color_GridComanda_FondoRow)
        foco.Add(Color_GridComanda_FondoRowAlternate)
        foco.Add(Color_GridComanda_TextoRow)
        foco.Add(Color_GridComanda_FondoRowSelected)
        foco.Add(Color_GridComanda_TextoRowSelected)
        ' The level background and text selectors are registered only when gAlbOAlb or gAlbAFac is
        ' True. With both False, foco never receives these two controls.
        If gAlbOAlb OrElse gAlbAFac Then
            foco.Add(Color_GridComanda_FondoNivel)
            foco.Add(Color_GridComanda_TextoNivel)
        End If

        foco.Add(Color_ComandaSubopcion_Fondo)
        foco.Add(Color_ComandaSubopcion_Texto)
        foco.Add(Color_ComandaInfo_Fondo)
        foco.Add(Color_ComandaInfo_Texto)

        ' OptionCheckFour and OptionCheckTwo are always registered. The other four checks depend
        ' on the same two global flags as the level colours above.
        foco.Add(OptionCheckFour)
        foco.Add(OptionCheckTwo)
        If gAlbOAlb OrElse gAlbAFac Then
            foco.Add(OptionCheckSix)
            foco.Add(OptionCheckFive)
            foco.Add(OptionCheckThree)
            foco.Add(OptionCheckOne)
        End If

        ' These two calls skip the second optional argument and pass a third one, 0 for
        ' HeaderOption and True for the header check box. Every other control here uses the
        ' defaults.
        foco.Add(HeaderOption, , 0)
        foco.Add(ComandaApariencia_MostrarCabeceraTellaNoEditorCheck, , True)

        ' B is added before A, so foco receives the supplement track bar ahead of the other one.
        foco.Add(SpeedTrackBarB)
        foco.Add(SpeedTrackBarA)

        foco.Add(Color_Comentarios_Panel)
        foco.Add(Color_Comentarios_Titulo_Fondo)
        foco.Add(Color_Comentarios_Titulo_Texto)

        foco.Add(Color_GridComent_FondoHeader1)
        foco.Add(Color_GridComent_FondoHeader2)
        foco.Add(Color_GridComent_TextoHeader)
        foco.Add(Color_GridComent_FondoRow)
        foco.Add(Color_GridComent_FondoRowAlternate)
        foco.Add(Color_GridComent_TextoRow)
        foco.Add(Color_GridComent_FondoRowSelected)
        foco.Add(Color_GridComent_TextoRowSelected)

        foco.Add(Color_Suplementos_Panel)
        foco.Add(Color_Suplementos_Titulo_Fondo)
        foco.Add(Color_Suplementos_Titulo_Texto)

        foco.Add(Color_GridSuple_FondoHeader1)
        foco.Add(Color_GridSuple_FondoHeader2)
        foco.Add(Color_GridSuple_TextoHeader)
        foco.Add(Color_GridSuple_FondoRow)
        foco.Add(Color_GridSuple_FondoRowAlternate)
        foco.Add(Color_GridSuple_TextoRow)
        foco.Add(Color_GridSuple_FondoRowSelected)
        foco.Add(Color_GridSuple_TextoRowSelected)

        foco.Add(Color_Suplementos_Subtotal_Fondo)
        foco.Add(Color_Suplementos_Subtotal_Texto)

        foco.Add(Color_Comentarios_ContenedorGrupos)
        foco.Add(Color_Comentarios_ContenedorComent)
        foco.Add(Color_BordeTecla_Comentarios)

        foco.Add(Color_Suplementos_ContenedorGrupos)
        foco.Add(Color_Suplementos_ContenedorSuplem)
        foco.Add(Color_BordeTecla_Suplementos)

        foco.Add(Bordes3D)
        foco.Add(Color_Fondo_Formulario)

        ' The whole grid is registered with the Res restriction first. The AddGridR calls then
        ' list its columns by key. The keys are plain strings, so a renamed grid column is not
        ' caught at compile time.
        foco.AddGrid(GridTeclas, TipoRes.GridEditable, Res)

        foco.AddGridR(GridTeclas, "Codigo", TipoRes.GridEditable)
        foco.AddGridR(GridTeclas, "Linea", TipoRes.GridEditable)
        foco.AddGridR(GridTeclas, "Tecla", TipoRes.GridEditable)

        foco.AddGridR(GridTeclas, "Apariencia", TipoRes.GridEditable)
        foco.AddGridR(GridTeclas, "RadioEsquinas", TipoRes.GridEditable)
        foco.AddGridR(GridTeclas, "Tamanyo_Borde", TipoRes.GridEditable)
        foco.AddGridR(GridTeclas, "Color_Borde", TipoRes.GridEditable)
        foco.AddGridR(GridTeclas, "Color_Texto", TipoRes.GridEditable)
        foco.AddGridR(GridTeclas, "Color_Interior", TipoRes.GridEditable)

    End Sub

#End Region

#Region " Traducir Formulario "

    ''' <summary>
    ''' Sets every visible caption from numbered translation texts. It has no inputs and changes
    ''' only control text.
    ''' </summary>
    Protected Overrides Sub TraducirFormulario()

        ' The base runs first, so any caption it also sets is overwritten by the assignments
        ' below.
        MyBase.TraducirFormulario()

        TitleLabel.Text = Traduc(1)
        LabelDescripcion.Text = Traduc(51) 'descripcion


        ToolStripSelectButton.Text = Traduc(19935)


        ' Tabs are looked up by string key. The same keys are used later in AplicarColores to test
        ' tab visibility.
        TabSelector.Tabs("TPV").Text = Traduc(19936)
        TabSelector.Tabs("Calculadora").Text = Traduc(19699)
        TabSelector.Tabs("Comanda").Text = Traduc(1550)
        TabSelector.Tabs("Comentarios").Text = Traduc(1567)
        TabSelector.Tabs("Suplementos").Text = Traduc(1298)
        TabSelector.Tabs("ComentariosSuplementos").Text = Traduc(19932)
        TabSelector.Tabs("Formulario").Text = Traduc(19933)

        GroupBox6.Text = Traduc(19702)
        ContainerLabel.Text = Traduc(242)

        LabelColor_Fondo_ContenedorPLUs.Text = Traduc(229)
        LabelColor_Fondo_Maxipantalla.Text = Traduc(1717)
        LabelColor_Fondo_Botonera.Text = Traduc(19703)

        OptionsGroupBox.Text = Traduc(19704)
        LabelColor_Opciones_Fondo.Text = Traduc(19705)
        OptionsTextLabel.Text = Traduc(19706)

        LabelColor_LabelsInfo_Panel.Text = Traduc(19707)
        LabelColor_LabelsInfo_Fondo.Text = Traduc(19708)
        LabelsInfoCaptionLabel.Text = Traduc(19709)

        CalculatorGroupBox.Text = Traduc(19710)
        LabelColor_Calculadora_Fondo.Text = Traduc(19711)
        LabelColor_Calculadora_PantallaFondo.Text = Traduc(19712)
        LabelColor_Calculadora_PantallaTexto.Text = Traduc(19713)

        GroupBox1.Text = Traduc(19714)
        LabelColor_Subtotal_Fondo.Text = Traduc(19715)
        SubtotalTextLabel.Text = Traduc(19716)
        SubtotalValueLabel.Text = Traduc(4904)

        GroupBox2.Text = Traduc(1550)
        LabelColor_Comanda_Panel.Text = Traduc(19717)
        LabelColor_GridComanda_FondoHeader1.Text = Traduc(19718)
        LabelColor_GridComanda_FondoHeader2.Text = Traduc(19719)
        LabelColor_GridComanda_TextoHeader.Text = Traduc(19720)
        LabelColor_GridComanda_FondoRow.Text = Traduc(19721)
        LabelColor_GridComanda_FondoRowAlternate.Text = Traduc(19722)
        LabelColor_GridComanda_TextoRow.Text = Traduc(19724)
        LabelColor_GridComanda_FondoRowSelected.Text = Traduc(19723)
        LabelColor_GridComanda_TextoRowSelected.Text = Traduc(19937)

        GridLevelLabel.Text = Traduc(19929)
        LabelColor_GridComanda_TextoNivel.Text = Traduc(19930)

        LabelColor_ComandaSubopcion_Fondo.Text = Traduc(19725)
        ComandaSubopcionLabel.Text = Traduc(19726)
        ComandaInfoLabel.Text = Traduc(19727)
        LabelColor_ComandaInfo_Texto.Text = Traduc(19728)

        ComandaSubopcionBlinkLabel.Text = Traduc(4944)
        ComandaSubopcionTextLabel.Text = Traduc(4945)

        ComandaKey.Text = Traduc(575)

        ComandaInfoTextLabel.Text = Traduc(1038)
        DescuentoLabel.Text = Traduc(1552)
        RecargoLabel.Text = Traduc(1554)
        ComandaKeyLabel.Text = Traduc(10062)
        ComandaPanelLabel.Text = Traduc(229)

        GroupBox4.Text = Traduc(1567)
        CaptionLabel.Text = Traduc(19729)
        CommentCaptionLabelB.Text = Traduc(19730)
        CommentCaptionLabelA.Text = Traduc(19731)
        ComandaCaptionLabel7.Text = Traduc(19718)
        ComandaCaptionLabel6.Text = Traduc(19719)
        ComandaCaptionLabel5.Text = Traduc(19720)
        ComandaCaptionLabel4.Text = Traduc(19721)
        ComandaCaptionLabel3.Text = Traduc(19722)
        ComandaCaptionLabel1.Text = Traduc(19724)
        ComandaCaptionLabel2.Text = Traduc(19723)
        LabelColor_GridComent_TextoRowSelected.Text = Traduc(19937)

        GroupBox5.Text = Traduc(1298)
        LabelColor_Suplementos_Panel.Text = Traduc(19732)
        LabelColor_Suplementos_Titulo_Fondo.Text = Traduc(19730)
        SupplementPanelLabel.Text = Traduc(19731)
        LabelColor_GridSuple_FondoHeader1.Text = Traduc(19718)
        LabelColor_GridSuple_FondoHeader2.Text = Traduc(19719)
        LabelColor_GridSuple_TextoHeader.Text = Traduc(19720)
        LabelColor_GridSuple_FondoRow.Text = Traduc(19721)
        LabelColor_GridSuple_FondoRowAlternate.Text = Traduc(19722)
        LabelColor_GridSuple_TextoRow.Text = Traduc(19724)
        LabelColor_GridSuple_FondoRowSelected.Text = Traduc(19723)
        LabelColor_GridSuple_TextoRowSelected.Text = Traduc(19937)

        LabelColor_Suplementos_Subtotal_Fondo.Text = Traduc(19715)
        SubtotalCaptionLabel.Text = Traduc(19716)

        ' Several keys share one text id (575 on KeyTwo, KeySix and ComandaKey; 577 on KeyOne and
        ' KeySeven). Changing that text changes all of them.
        KeyTwo.Text = Traduc(575)
        KeySix.Text = Traduc(575)
        KeyFive.Text = Traduc(13105)
        KeyEight.Text = Traduc(13108)
        KeyOne.Text = Traduc(577)
        KeySeven.Text = Traduc(577)
        KeyNine.Text = Traduc(1567)

        OpcionBlinkLabel.Text = Traduc(1683).ToUpper
        SupplementSubtotalLabel.Text = Traduc(13046)
        CommentTitleLabel.Text = Traduc(19698)
        SupplementTitleLabel.Text = Traduc(19698)

        ' The translation holds two captions separated by "|". Because RemoveEmptyEntries drops
        ' blank pieces, "A|B" gives Text "A" and Text2 "B". "A|" gives ["A"], so Text2 is cleared.
        ' "|B" gives ["B"], so B lands in Text. An empty text gives an empty array with upper
        ' bound -1, which leaves Text unchanged and clears Text2.
        Dim Valores As String() = Traduc(13146).Split(New String() {"|"}, StringSplitOptions.RemoveEmptyEntries)

        If Valores.GetUpperBound(0) >= 0 Then
            KeyThree.Text = Valores(0)
        End If
        ' Text2 is always assigned, either to the second piece or to an empty string, so it never
        ' keeps an older caption.
        If Valores.GetUpperBound(0) >= 1 Then
            KeyThree.Text2 = Valores(1)
        Else
            KeyThree.Text2 = ""
        End If

        ' Valores is reused for the second key, with the same piece-to-caption rules as KeyThree.
        Valores = Traduc(13147).Split(New String() {"|"}, StringSplitOptions.RemoveEmptyEntries)

        If Valores.GetUpperBound(0) >= 0 Then
            KeyFour.Text = Valores(0)
        End If
        If Valores.GetUpperBound(0) >= 1 Then
            KeyFour.Text2 = Valores(1)
        Else
            KeyFour.Text2 = ""
        End If


        GroupBox7.Text = Traduc(1567)
        GroupBox8.Text = Traduc(1298)

        CommentsLabel.Text = Traduc(19949)
        LabelColor_Comentarios_ContenedorComent.Text = Traduc(1567)
        SupplementsLabel.Text = Traduc(19950)
        LabelColor_Suplementos_ContenedorSuplem.Text = Traduc(1298)

        Bordes3D.Text = Traduc(19700)

        OptionsLabel.Text = Traduc(19701)

        Label1.Text = Traduc(22321)
        Label2.Text = Traduc(22322)
        Label3.Text = Traduc(22323)
        Label4.Text = Traduc(22324)
        Label5.Text = Traduc(22325)
        Label6.Text = Traduc(22326)
        ' This caption is a literal rather than a Traduc text, so it reads the same in every
        ' language.
        SampleSearchButton.Text = "Seleccionar Muestra"


    End Sub

#End Region


#Region " Rutinas privadas "

    ''' <summary>
    ''' Repaints the preview controls from the current selector values and the Bordes3D check. Each
    ''' ColorOle is converted with zRutinas.DameColor. Many controls then copy a colour from a
    ''' control set just before, so moving a line above its source would copy the previous colour
    ''' instead.
    ''' </summary>
    Private Sub AplicarColores()
        ' A single form background colour is applied to all the outer preview panels and
        ' containers listed below.
        Dim ColorFormulario As Color = zRutinas.DameColor(Color_Fondo_Formulario.ColorOle)
        PlusPanel.BackColor = ColorFormulario
        OptionsPanel.BackColor = ColorFormulario
        ComandaPanelA.BackColor = ColorFormulario
        ComandaRowPanel.BackColor = ColorFormulario
        CaptionPanel.BackColor = ColorFormulario
        GridPanelA.BackColor = ColorFormulario
        CommentsPanel.BackColor = ColorFormulario
        SupplementsPanel.BackColor = ColorFormulario
        Calculator.BackColor = ColorFormulario
        KeypadTpv.BackColor = ColorFormulario
        InfoLabelsPanel.BackColor = ColorFormulario

        ' FixedSingle is the default, and Fixed3D is used only when Bordes3D is checked. The same
        ' style goes to every bordered preview control.
        Dim EstiloBorde As System.Windows.Forms.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        If Bordes3D.Checked Then EstiloBorde = System.Windows.Forms.BorderStyle.Fixed3D
        CalculatorPanel.BorderStyle = EstiloBorde
        GridPanelB.BorderStyle = EstiloBorde
        SupplementPanel.BorderStyle = EstiloBorde
        Calculator.BorderStyle = EstiloBorde
        SubtotalPanel.BorderStyle = EstiloBorde
        KeypadTpv.BorderStyle = EstiloBorde
        Departamentos.BorderStyle = EstiloBorde
        PluContainerSecond.BorderStyle = EstiloBorde
        CommentsContainerGroups.BorderStyle = EstiloBorde
        Comentarios.BorderStyle = EstiloBorde
        SupplementsContainerGroups.BorderStyle = EstiloBorde
        Suplementos.BorderStyle = EstiloBorde
        PluContainerFirst.BorderStyle = EstiloBorde
        InfoLabelsPanel.BorderStyle = EstiloBorde
        OptionsBlinkLabel.BorderStyle = EstiloBorde
        LblPOpcion1.BorderStyle = EstiloBorde

        ' Departments, the PLU container and the large-screen container each take their own
        ' interior colour. All three share one key-border colour and one corner radius.
        Departamentos.BackColorInterior = zRutinas.DameColor(Color_Fondo_ContenedorDepart.ColorOle)
        PluContainerSecond.BackColorInterior = zRutinas.DameColor(Color_Fondo_ContenedorPLUs.ColorOle)
        PluContainerFirst.BackColorInterior = zRutinas.DameColor(Color_Fondo_Maxipantalla.ColorOle)
        ' PreviewLabel and KeyEleven read the PLU interior colour just assigned above, so they
        ' must stay after that line.
        PreviewLabel.BackColor = PluContainerSecond.BackColorInterior
        KeyEleven.BackColor = PluContainerSecond.BackColorInterior
        Departamentos.ColorBordePLUs = zRutinas.DameColor(Color_BordeTecla_ArticulosDepartamentos.ColorOle)
        PluContainerSecond.ColorBordePLUs = zRutinas.DameColor(Color_BordeTecla_ArticulosDepartamentos.ColorOle)
        PluContainerFirst.ColorBordePLUs = zRutinas.DameColor(Color_BordeTecla_ArticulosDepartamentos.ColorOle)
        ' ColorTrackBarA sets the corner percentage for the three sales containers. ColorTrackBarC
        ' and ColorTrackBarB do the same for the comment and supplement containers further down.
        Departamentos.RadioImgPorcentaje = ColorTrackBarA.Value
        PluContainerSecond.RadioImgPorcentaje = ColorTrackBarA.Value
        PluContainerFirst.RadioImgPorcentaje = ColorTrackBarA.Value

        Calculator.BackColorInterior = zRutinas.DameColor(Color_Calculadora_Fondo.ColorOle)
        Calculator.BackColorPantalla = zRutinas.DameColor(Color_Calculadora_PantallaFondo.ColorOle)
        Calculator.ForeColorPantalla = zRutinas.DameColor(Color_Calculadora_PantallaTexto.ColorOle)
        ' These labels copy the calculator interior colour, so they follow the calculator
        ' assignments.
        KeysLabelB.BackColor = Calculator.BackColorInterior
        KeyTwelve.BackColor = Calculator.BackColorInterior

        SubtotalPanel.BackColor = zRutinas.DameColor(Color_Subtotal_Fondo.ColorOle)
        SubtotalValueLabel.BackColor = SubtotalPanel.BackColor
        SubtotalFormatLabel.BackColor = SubtotalPanel.BackColor
        SubtotalValueLabel.ForeColor = zRutinas.DameColor(Color_Subtotal_Texto.ColorOle)
        SubtotalFormatLabel.ForeColor = SubtotalValueLabel.ForeColor

        KeypadTpv.BackColorInterior = zRutinas.DameColor(Color_Fondo_Botonera.ColorOle)
        KeysLabelC.BackColor = KeypadTpv.BackColorInterior
        KeyTen.BackColor = KeypadTpv.BackColorInterior

        OptionsBlinkLabel.BackColor = zRutinas.DameColor(Color_Opciones_Fondo.ColorOle)
        LblPOpcion1.BackColor = OptionsBlinkLabel.BackColor
        OptionsBlinkLabel.ForeColor = zRutinas.DameColor(Color_Opciones_Texto.ColorOle)
        LblPOpcion1.ForeColor = OptionsBlinkLabel.ForeColor

        InfoLabelsPanel.BackColorInterior = zRutinas.DameColor(Color_LabelsInfo_Panel.ColorOle)
        InfoLabelsPanel.BackColorLabels = zRutinas.DameColor(Color_LabelsInfo_Fondo.ColorOle)
        InfoLabelsPanel.ForeColorLabels = zRutinas.DameColor(Color_LabelsInfo_Texto.ColorOle)

        ' The order panel colour goes to CalculatorPanel and ComandaPanelB.
        CalculatorPanel.BackColor = zRutinas.DameColor(Color_Comanda_Panel.ColorOle)
        ComandaPanelB.BackColor = CalculatorPanel.BackColor

        ' Every order-info label and panel takes the info background here and the info text colour
        ' in the block below, so both colours are set through ComandaInfoTextLabel once.
        ComandaInfoTextLabel.BackColor = zRutinas.DameColor(Color_ComandaInfo_Fondo.ColorOle)
        ComandaLeftPanel.BackColor = ComandaInfoTextLabel.BackColor
        ComandaInfoBox.BackColor = ComandaInfoTextLabel.BackColor
        ComandaInfoFrame.BackColor = ComandaInfoTextLabel.BackColor
        ComandaKeyPanel.BackColor = ComandaInfoTextLabel.BackColor
        ComandaInfoPanel.BackColor = ComandaInfoTextLabel.BackColor
        ComandaLeftValueLabel.BackColor = ComandaInfoTextLabel.BackColor
        RecargoLabel.BackColor = ComandaInfoTextLabel.BackColor
        LblRecargo.BackColor = ComandaInfoTextLabel.BackColor
        DescuentoLabel.BackColor = ComandaInfoTextLabel.BackColor
        LblDescuento.BackColor = ComandaInfoTextLabel.BackColor
        ComandaKeyLabel.BackColor = ComandaInfoTextLabel.BackColor
        ComandaKeyFormatLabel.BackColor = ComandaInfoTextLabel.BackColor
        ComandaPanelLabel.BackColor = ComandaInfoTextLabel.BackColor
        ComandaFormatLabel.BackColor = ComandaInfoTextLabel.BackColor
        ' OpcionBlinkLabel takes the info text colour as its background and, further down, the
        ' info background as its text, so it shows in reverse of the surrounding info labels. Both
        ' alternate colour pairs are set equal to the base colour.
        OpcionBlinkLabel.BackColor = zRutinas.DameColor(Color_ComandaInfo_Texto.ColorOle)
        OpcionBlinkLabel.BackColor1 = OpcionBlinkLabel.BackColor
        OpcionBlinkLabel.BackColor2 = OpcionBlinkLabel.BackColor

        ComandaInfoTextLabel.ForeColor = zRutinas.DameColor(Color_ComandaInfo_Texto.ColorOle)
        ComandaLeftPanel.ForeColor = ComandaInfoTextLabel.ForeColor
        ComandaInfoBox.ForeColor = ComandaInfoTextLabel.ForeColor
        ComandaInfoFrame.ForeColor = ComandaInfoTextLabel.ForeColor
        ComandaKeyPanel.ForeColor = ComandaInfoTextLabel.ForeColor
        ComandaInfoPanel.ForeColor = ComandaInfoTextLabel.ForeColor
        ComandaLeftValueLabel.ForeColor = ComandaInfoTextLabel.ForeColor
        RecargoLabel.ForeColor = ComandaInfoTextLabel.ForeColor
        LblRecargo.ForeColor = ComandaInfoTextLabel.ForeColor
        DescuentoLabel.ForeColor = ComandaInfoTextLabel.ForeColor
        LblDescuento.ForeColor = ComandaInfoTextLabel.ForeColor
        ComandaKeyLabel.ForeColor = ComandaInfoTextLabel.ForeColor
        ComandaKeyFormatLabel.ForeColor = ComandaInfoTextLabel.ForeColor
        ComandaPanelLabel.ForeColor = ComandaInfoTextLabel.ForeColor
        ComandaFormatLabel.ForeColor = ComandaInfoTextLabel.ForeColor
        OpcionBlinkLabel.ForeColor = zRutinas.DameColor(Color_ComandaInfo_Fondo.ColorOle)
        OpcionBlinkLabel.ForeColor1 = OpcionBlinkLabel.ForeColor
        OpcionBlinkLabel.ForeColor2 = OpcionBlinkLabel.ForeColor

        ' The sub-option panel, its blink label and its text label share one background and one
        ' text colour. The blink label's alternate colours are set equal, and Activo is set to
        ' False before the panel is shown.
        ComandaSubopcionPanel.BackColor = zRutinas.DameColor(Color_ComandaSubopcion_Fondo.ColorOle)
        ComandaSubopcionBlinkLabel.BackColor = ComandaSubopcionPanel.BackColor
        ComandaSubopcionBlinkLabel.BackColor1 = ComandaSubopcionPanel.BackColor
        ComandaSubopcionBlinkLabel.BackColor2 = ComandaSubopcionPanel.BackColor
        ComandaSubopcionTextLabel.BackColor = ComandaSubopcionPanel.BackColor
        ComandaSubopcionBlinkLabel.ForeColor = zRutinas.DameColor(Color_ComandaSubopcion_Texto.ColorOle)
        ComandaSubopcionBlinkLabel.ForeColor1 = ComandaSubopcionBlinkLabel.ForeColor
        ComandaSubopcionBlinkLabel.ForeColor2 = ComandaSubopcionBlinkLabel.ForeColor
        ComandaSubopcionTextLabel.ForeColor = ComandaSubopcionBlinkLabel.ForeColor
        ComandaSubopcionBlinkLabel.Activo = False
        ComandaSubopcionPanel.Visible = True

        ' Fixed sample amounts give the preview labels something to format. They do not come from
        ' any setting.
        LblRecargo.Value = 0.26D
        ' The percentage is appended to the translated text, so with 2 the caption becomes that
        ' text followed by " 2%". The discount label uses 10 in the same way.
        RecargoLabel.Text = String.Format(Traduc(4922) & " {0}%", 2)
        LblDescuento.Value = 1.35D
        DescuentoLabel.Text = String.Format(Traduc(4921) & " {0}%", 10)
        ComandaKeyFormatLabel.Value = 0.89D
        ComandaFormatLabel.Value = 12D
        SubtotalFormatLabel.Value = 13D

        ' The comment panel, title and grid colours are repainted only when the Comentarios tab is
        ' visible. Otherwise those controls keep whatever colours they had.
        If TabSelector.Tabs("Comentarios").Visible Then
            GridPanelB.BackColor = zRutinas.DameColor(Color_Comentarios_Panel.ColorOle)
            CommentPanelA.BackColor = GridPanelB.BackColor
            CommentTitlePanel.BackColor = zRutinas.DameColor(Color_Comentarios_Titulo_Fondo.ColorOle)
            CommentTitleFormatLabel.BackColor = CommentTitlePanel.BackColor
            CommentTitleLabel.BackColor = CommentTitlePanel.BackColor
            CommentTitleFormatLabel.ForeColor = zRutinas.DameColor(Color_Comentarios_Titulo_Texto.ColorOle)
            CommentTitleLabel.ForeColor = CommentTitleFormatLabel.ForeColor

            ' Colours go into the grid's display layout override. The header uses BackColor and
            ' BackColor2 from the two header selectors, and row, alternate row and selected row
            ' each get their own colours.
            Dim OverrideComentarios As Infragistics.Win.UltraWinGrid.UltraGridOverride = ComandaDetailGrid.DisplayLayout.Override
            OverrideComentarios.HeaderAppearance.BackColor = zRutinas.DameColor(Color_GridComent_FondoHeader1.ColorOle)
            OverrideComentarios.HeaderAppearance.BackColor2 = zRutinas.DameColor(Color_GridComent_FondoHeader2.ColorOle)
            OverrideComentarios.HeaderAppearance.ForeColor = zRutinas.DameColor(Color_GridComent_TextoHeader.ColorOle)
            OverrideComentarios.RowAppearance.BackColor = zRutinas.DameColor(Color_GridComent_FondoRow.ColorOle)
            OverrideComentarios.RowAlternateAppearance.BackColor = zRutinas.DameColor(Color_GridComent_FondoRowAlternate.ColorOle)
            OverrideComentarios.SelectedRowAppearance.BackColor = zRutinas.DameColor(Color_GridComent_FondoRowSelected.ColorOle)
            OverrideComentarios.SelectedRowAppearance.ForeColor = zRutinas.DameColor(Color_GridComent_TextoRowSelected.ColorOle)
            OverrideComentarios.RowAppearance.ForeColor = zRutinas.DameColor(Color_GridComent_TextoRow.ColorOle)
        End If

        ' The comment group and comment containers are painted whether or not the Comentarios tab
        ' is visible, using ColorTrackBarC for their corner radius.
        CommentsContainerGroups.BackColorInterior = zRutinas.DameColor(Color_Comentarios_ContenedorGrupos.ColorOle)
        Comentarios.BackColorInterior = zRutinas.DameColor(Color_Comentarios_ContenedorComent.ColorOle)
        CommentsContainerGroups.ColorBordePLUs = zRutinas.DameColor(Color_BordeTecla_Comentarios.ColorOle)
        Comentarios.ColorBordePLUs = zRutinas.DameColor(Color_BordeTecla_Comentarios.ColorOle)
        CommentsContainerGroups.RadioImgPorcentaje = ColorTrackBarC.Value
        Comentarios.RadioImgPorcentaje = ColorTrackBarC.Value

        ' The supplement panel, title, grid and subtotal are repainted only when the Suplementos
        ' tab is visible, in the same way as the comment block.
        If TabSelector.Tabs("Suplementos").Visible Then
            SupplementPanel.BackColor = zRutinas.DameColor(Color_Suplementos_Panel.ColorOle)
            SupplementPanelB.BackColor = SupplementPanel.BackColor
            SupplementTitlePanel.BackColor = zRutinas.DameColor(Color_Suplementos_Titulo_Fondo.ColorOle)
            SupplementTitleFormatLabel.BackColor = SupplementTitlePanel.BackColor
            SupplementTitleLabel.BackColor = SupplementTitlePanel.BackColor
            SupplementTitleFormatLabel.ForeColor = zRutinas.DameColor(Color_Suplementos_Titulo_Texto.ColorOle)
            SupplementTitleLabel.ForeColor = SupplementTitleFormatLabel.ForeColor

            Dim OverrideSuplementos As Infragistics.Win.UltraWinGrid.UltraGridOverride = SupplementGrid.DisplayLayout.Override
            OverrideSuplementos.HeaderAppearance.BackColor = zRutinas.DameColor(Color_GridSuple_FondoHeader1.ColorOle)
            OverrideSuplementos.HeaderAppearance.BackColor2 = zRutinas.DameColor(Color_GridSuple_FondoHeader2.ColorOle)
            OverrideSuplementos.HeaderAppearance.ForeColor = zRutinas.DameColor(Color_GridSuple_TextoHeader.ColorOle)
            OverrideSuplementos.RowAppearance.BackColor = zRutinas.DameColor(Color_GridSuple_FondoRow.ColorOle)
            OverrideSuplementos.RowAlternateAppearance.BackColor = zRutinas.DameColor(Color_GridSuple_FondoRowAlternate.ColorOle)
            OverrideSuplementos.SelectedRowAppearance.BackColor = zRutinas.DameColor(Color_GridSuple_FondoRowSelected.ColorOle)
            OverrideSuplementos.SelectedRowAppearance.ForeColor = zRutinas.DameColor(Color_GridSuple_TextoRowSelected.ColorOle)
            OverrideSuplementos.RowAppearance.ForeColor = zRutinas.DameColor(Color_GridSuple_TextoRow.ColorOle)

            SupplementSubtotalPanel.BackColor = zRutinas.DameColor(Color_Suplementos_Subtotal_Fondo.ColorOle)
            SupplementSubtotalLabel.BackColor = SupplementSubtotalPanel.BackColor
            SupplementSubtotalFormatLabel.BackColor = SupplementSubtotalPanel.BackColor
            SupplementSubtotalLabel.ForeColor = zRutinas.DameColor(Color_Suplementos_Subtotal_Texto.ColorOle)
            SupplementSubtotalFormatLabel.ForeColor = SupplementSubtotalLabel.ForeColor
        End If

        ' The supplement containers are painted regardless of tab visibility, with ColorTrackBarB
        ' for their corner radius.
        SupplementsContainerGroups.BackColorInterior = zRutinas.DameColor(Color_Suplementos_ContenedorGrupos.ColorOle)
        Suplementos.BackColorInterior = zRutinas.DameColor(Color_Suplementos_ContenedorSuplem.ColorOle)
        SupplementsContainerGroups.ColorBordePLUs = zRutinas.DameColor(Color_BordeTecla_Suplementos.ColorOle)
        Suplementos.ColorBordePLUs = zRutinas.DameColor(Color_BordeTecla_Suplementos.ColorOle)
        SupplementsContainerGroups.RadioImgPorcentaje = ColorTrackBarB.Value
        Suplementos.RadioImgPorcentaje = ColorTrackBarB.Value

        ' Refresh repaints the form and its child controls at once, so every preview shows the new
        ' colours together.
        Me.Refresh()
    End Sub

#End Region

#Region " Funciones privadas "

#End Region

End Class
