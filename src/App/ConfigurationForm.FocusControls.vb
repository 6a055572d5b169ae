' Hands a long, fixed list of the form's controls, one call per control, to the zClsFoco instance
' the caller passes in, and tags each control with a zModTipos.TipoRes value. Plain controls go
' through Add. HistoryGrid is registered once with AddGrid and then column by column with
' AddGridR, while EventsGrid gets only AddGrid. Several registrations depend on FeatureFlags
' checks read at the moment of the call, so the set of controls handed over changes with those
' flags. Apart from these calls, the method changes a single setting on the form: how clicks
' behave on HistoryGrid.
Imports CapaUtil

Partial Class ConfigurationForm
    Inherits CapaUtil.zFormBase

    ''' <summary>
    ''' The calls run strictly in the order written, so moving a line changes the sequence in which
    ''' zClsFoco receives the controls. The list is not sorted by name or grouped by prefix. For
    ''' example, CheckEditorE down to CheckEditorA are added in descending letter order, and
    ''' SkipWeekendsCheck sits among the Rec...TellaNoEditorCheck entries.
    ''' </summary>
    Private Sub RegisterFocusControls(ByVal x As zClsFoco)
        ' NumericEditor, utxt_descripcion and opt_EnvioRecepcion open the list. Like most entries,
        ' they pass TipoRes.Ninguna and Nothing in both the third and fourth arguments.
        x.Add(NumericEditor, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(utxt_descripcion, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(opt_EnvioRecepcion, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        ' HistoryGrid is first registered as a whole with TipoRes.Grid. AddGrid takes one argument
        ' fewer than Add, so only a single Nothing follows the type, and this call comes before
        ' any AddGridR for the same grid.
        x.AddGrid(HistoryGrid, zModTipos.TipoRes.Grid, Nothing)
        ' The four columns Codigo, Nlinea, Es_envio and Pendiente are identified only by these
        ' string literals. The compiler does not check them against the grid's columns, so
        ' renaming a column in the grid layout requires matching edits here. All four use Ninguna.
        x.AddGridR(HistoryGrid, "Codigo", zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.AddGridR(HistoryGrid, "Nlinea", zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.AddGridR(HistoryGrid, "Es_envio", zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.AddGridR(HistoryGrid, "Pendiente", zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        ' RowSelect makes a click on any HistoryGrid cell select the whole row rather than act on
        ' the single cell. It is the only property set on a grid in this method; EventsGrid keeps
        ' whatever click behaviour it already has.
        HistoryGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect

        ' The run from TrackingOption mixes the RecepcionD...Semana controls with send and
        ' notification checks in no name order. For example, RecepcionD1Semana,
        ' ConfirmReceiptCheck and RecepcionD3Semana come one after another.
        x.Add(TrackingOption, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(RecepcionD1Semana, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(ConfirmReceiptCheck, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(RecepcionD3Semana, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(ManualSendCheck, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(AutoSendCheck, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(RecepcionD6Semana, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(RecepcionD7Semana, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(NotifyByEmailCheck, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        ' RecepcionD2Check through RecepcionD31Check follow in ascending numeric order, thirty
        ' consecutive unconditional calls, all with TipoRes.Ninguna.
        x.Add(RecepcionD2Check, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(RecepcionD3Check, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(RecepcionD4Check, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(RecepcionD5Check, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(RecepcionD6Check, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(RecepcionD7Check, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(RecepcionD8Check, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(RecepcionD9Check, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(RecepcionD10Check, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(RecepcionD11Check, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(RecepcionD12Check, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(RecepcionD13Check, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(RecepcionD14Check, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(RecepcionD15Check, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(RecepcionD16Check, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(RecepcionD17Check, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(RecepcionD18Check, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(RecepcionD19Check, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(RecepcionD20Check, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(RecepcionD21Check, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(RecepcionD22Check, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(RecepcionD23Check, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(RecepcionD24Check, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(RecepcionD25Check, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(RecepcionD26Check, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(RecepcionD27Check, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(RecepcionD28Check, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(RecepcionD29Check, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(RecepcionD30Check, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(RecepcionD31Check, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        ' ReceptionOption comes after the numbered reception checks and before the time editors,
        ' keeping the written order.
        x.Add(ReceptionOption, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        ' StartDateEditor and hora_final here, plus MarkedDayDateEditor and DateEditor below, are
        ' the only four controls in the method tagged TipoRes.HoraMin. Every other Add call uses
        ' Ninguna, and the two grids use Grid.
        x.Add(StartDateEditor, zModTipos.TipoRes.HoraMin, Nothing, Nothing)
        x.Add(hora_final, zModTipos.TipoRes.HoraMin, Nothing, Nothing)
        ' Intervalo sits between the two HoraMin editors but is tagged Ninguna like the ordinary
        ' controls.
        x.Add(Intervalo, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(MarkedDayDateEditor, zModTipos.TipoRes.HoraMin, Nothing, Nothing)
        ' ReceiveDayCheck, PreviousDaysEditor and SupplementEditorCheck separate
        ' MarkedDayDateEditor from DateEditor. This shows that HoraMin entries are not kept
        ' together in the sequence.
        x.Add(ReceiveDayCheck, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(PreviousDaysEditor, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(SupplementEditorCheck, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(DateEditor, zModTipos.TipoRes.HoraMin, Nothing, Nothing)
        x.Add(chk_envio_unico, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(opt_diasenvio, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        ' DayCheckEditor1 to DayCheckEditor7 come next. They are followed by CheckEditor1 and then
        ' MonthCheckEditor2 to MonthCheckEditor7, so the first entry of that second run does not
        ' carry the Month prefix and is missed by a search on it.
        x.Add(DayCheckEditor1, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(DayCheckEditor2, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(DayCheckEditor3, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(DayCheckEditor4, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(DayCheckEditor5, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(DayCheckEditor6, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(DayCheckEditor7, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(CheckEditor1, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(MonthCheckEditor2, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(MonthCheckEditor3, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(MonthCheckEditor4, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(MonthCheckEditor5, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(MonthCheckEditor6, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(MonthCheckEditor7, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        ' DayCheckEditor8 to DayCheckEditor18 and DayCheckEditor24 to DayCheckEditor27 are split
        ' by the lettered CheckEditorE to CheckEditorA. The lettered CheckEditorI to CheckEditorF
        ' then close the block, again in descending letter order.
        x.Add(DayCheckEditor8, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(DayCheckEditor9, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(DayCheckEditor10, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(DayCheckEditor11, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(DayCheckEditor12, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(DayCheckEditor13, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(DayCheckEditor14, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(DayCheckEditor15, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(DayCheckEditor16, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(DayCheckEditor17, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(DayCheckEditor18, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(CheckEditorE, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(CheckEditorD, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(CheckEditorC, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(CheckEditorB, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(CheckEditorA, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(DayCheckEditor24, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(DayCheckEditor25, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(DayCheckEditor26, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(DayCheckEditor27, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(CheckEditorI, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(CheckEditorH, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(CheckEditorG, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(CheckEditorF, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        ' The DG_ and DGes_Zonas entries here, and the DP_, DA_, DS_ and CT_ entries below, are
        ' all plain unconditional Add calls with Ninguna. The blank lines only separate groups
        ' visually and do not affect the calls.
        x.Add(DG_iva, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(DG_formas_pago, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(DG_poblaciones, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(DG_salones, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(DG_clientes, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(DG_calles, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(DGes_Zonas, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(DG_Idiomas_Documento, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        ' AllergenEditorCheck is registered unconditionally. This differs from AllergenCheck
        ' further down, which depends on a feature flag.
        x.Add(AllergenEditorCheck, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(DP_empleados, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(DP_turnos, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(DP_RelacionesPublicas, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        ' The DA_ controls are interleaved with the opt_arti and chk_arti_ option and check
        ' controls, so the written order is the only record of their sequence.
        x.Add(DA_art_generales, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(opt_arti, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(chk_arti_alter, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(chk_arti_coef, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(ThirdEditorCheck, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(chk_arti_preciosp, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(chk_arti_stock, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(ShowAlertsCheck, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(DA_departamentos, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(OptionBoxA, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(EleventhEditorCheck, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(DA_comentarios, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(DA_perfiles_com, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(DA_menus, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(DA_fastfoods, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(DA_Maxipantallas, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(DA_PreciosProgramados, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(DA_Sugerencias, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(DA_Idiomas_Articulos, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(PacksDefaultCheck, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(PacksCheck, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(SupplementProfileCheck, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        ' DS_familias, DS_Proveedores and CT_teclado close this unconditional section before the
        ' DGes_ block.
        x.Add(DS_familias, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(DS_Proveedores, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(CT_teclado, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        ' DGes_Agencias through DGes_Zonas_Facturacion, then DG_Ges_Idiomas_Documento, are
        ' registered in one unconditional run with Ninguna.
        x.Add(DGes_Agencias, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(DGes_Marcas, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(DGes_MediosCobro, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(DGes_Representantes, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(DGes_Series, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(DGes_Tarifas, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(DGes_Tipos_Articulos, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(DGes_Tipos_Clientes, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(DGes_Tipos_Remesas, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(DGes_Zonas_Facturacion, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(DG_Ges_Idiomas_Documento, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        ' CheckEditorQ down to CheckEditorN are added in descending letter order. They come just
        ' before the first feature-flag check.
        x.Add(CheckEditorQ, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(CheckEditorP, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(CheckEditorO, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(CheckEditorN, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        ' chk_Fichas_PEL is registered only when FeatureFlags.IsFullModeEnabled returns True at
        ' this moment. With the flag off, the control is skipped and CheckEditorM directly follows
        ' CheckEditorN. The flag is read only while this method runs, and nothing here registers
        ' the control later.
        If FeatureFlags.IsFullModeEnabled() Then
            x.Add(chk_Fichas_PEL, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        End If
        x.Add(CheckEditorM, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(chk_turnos_GEST, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(CheckEditorL, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        ' opt_artiGEST and the chk_artiGEST_ checks are all unconditional. FourthEditorCheck sits
        ' between chk_artiGEST_coef and chk_artiGEST_preciosp.
        x.Add(opt_artiGEST, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(chk_artiGEST_alter, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(chk_artiGEST_coef, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(FourthEditorCheck, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(chk_artiGEST_preciosp, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(chk_artiGEST_stock, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(chk_artiGEST_tarifas, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(chk_departamentos_GEST, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(OptionBoxB, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(TwelfthEditorCheck, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(chk_maxipantallas_GEST, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        ' IsFullModeEnabled is called a second time rather than cached in a local. Both checks
        ' agree only if the flag does not change while the method runs. Within the block,
        ' FifteenthEditorCheck is added before FourteenthEditorCheck.
        If FeatureFlags.IsFullModeEnabled() Then
            x.Add(FifteenthEditorCheck, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
            x.Add(FourteenthEditorCheck, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        End If
        ' AreTemplatesEnabled gates two separate places: chk_plantilla_TyC and chk_Temporada here,
        ' and chk_plantilla_ped further down after chk_proveedores_GEST. Turning the flag off
        ' removes all three from the sequence.
        If FeatureFlags.AreTemplatesEnabled() Then
            x.Add(chk_plantilla_TyC, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
            x.Add(chk_Temporada, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        End If
        x.Add(chk_PreciosProgramados_GEST, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        ' AllergenCheck is the only control gated by AreAllergensEnabled. AllergenEditorCheck and
        ' AllergenNoteCheck are registered regardless of that flag.
        If FeatureFlags.AreAllergensEnabled() Then
            x.Add(AllergenCheck, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        End If
        ' CheckEditorJ and CheckEditorK are added in ascending order here, unlike the descending
        ' lettered runs elsewhere.
        x.Add(CheckEditorJ, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(CheckEditorK, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(chk_proveedores_GEST, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        If FeatureFlags.AreTemplatesEnabled() Then
            x.Add(chk_plantilla_ped, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        End If

        ' The _PAN block from chk_agencias_PAN onward contains no feature-flag checks. Every
        ' control in it is always registered.
        x.Add(chk_agencias_PAN, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(chk_marcas_PAN, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(chk_mediosc_PAN, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(chk_representantes_PAN, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(chk_series_PAN, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(chk_tarifas_PAN, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(SecondEditorCheck, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(chk_tipocli_PAN, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(chk_tiporem_PAN, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(FirstEditorCheck, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(LanguageDocumentCheck, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        ' CheckEditorAj down to CheckEditorAa are ten consecutive calls in descending letter
        ' order, followed by opt_artiPAN.
        x.Add(CheckEditorAj, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(CheckEditorAi, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(CheckEditorAh, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(CheckEditorAg, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(CheckEditorAf, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(CheckEditorAe, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(CheckEditorAd, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(CheckEditorAc, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(CheckEditorAb, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(CheckEditorAa, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(opt_artiPAN, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        ' The ordinal-named checks appear here in the order Seventh, Ninth, Tenth, Eighth, Sixth,
        ' Fifth, so their names give no hint of their position.
        x.Add(SeventhEditorCheck, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(NinthEditorCheck, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(TenthEditorCheck, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(EighthEditorCheck, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(SixthEditorCheck, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(FifthEditorCheck, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(ShowAlertsCheck, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(CheckEditorZ, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(OptionBoxC, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(ThirteenthEditorCheck, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(CheckEditorY, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(CheckEditorX, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(CheckEditorW, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(CheckEditorV, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(CheckEditorU, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        ' PriceScheduleCheck, GestLanguageDocumentCheck, SuggestionCheck, AllergenNoteCheck and
        ' DayMarkedCheck are unconditional plain registrations.
        x.Add(PriceScheduleCheck, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(GestLanguageDocumentCheck, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(SuggestionCheck, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(AllergenNoteCheck, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(DayMarkedCheck, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(CheckEditorR, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(CheckEditorT, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(CheckEditorS, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        ' RecVentasTPVCMtoEditorCheck is the only Add call in the method that passes True instead
        ' of Nothing as the third argument. Copying or reordering this line must carry that value
        ' along.
        x.Add(RecVentasTPVCMtoEditorCheck, zModTipos.TipoRes.Ninguna, True, Nothing)
        x.Add(RecControlPCMtoEditorCheck, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(RecPedidosTellaNoEditorCheck, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(RecComStockTellaNoEditorCheck, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(RecFabricacionTellaNoEditorCheck, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        ' SkipWeekendsCheck is placed between RecFabricacionTellaNoEditorCheck and
        ' RecRegularizacionesTellaNoEditorCheck rather than with other check groups.
        x.Add(SkipWeekendsCheck, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(RecRegularizacionesTellaNoEditorCheck, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(RecTraspasosTellaNoEditorCheck, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(RecFacturasCompraTellaNoEditorCheck, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(RecPedidosCompraTellaNoEditorCheck, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        ' EventsGrid ends the list with TipoRes.Grid. Unlike HistoryGrid, it gets no AddGridR
        ' column registrations and no CellClickAction change.
        x.AddGrid(EventsGrid, zModTipos.TipoRes.Grid, Nothing)

    End Sub
End Class
