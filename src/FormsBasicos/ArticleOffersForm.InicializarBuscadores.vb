' Sets up the lookup controls of the article offers form in one pass. It shows or hides the two
' forced-VAT-regime label and combo pairs based on two helper flags, and hands both combos to the
' shared combo helper. It then points each search button and caption label at an input control, a
' table and its columns. Most inputs are shared by one button and one label. It ends by centering
' several group boxes horizontally while keeping their vertical positions.
Imports CapaDatos
Imports CapaDatos_Gestion
Imports Infragistics2.Win.UltraWinTabControl
Imports CapaDatosProcesos
Imports CapaRecursos

Partial Class ArticleOffersForm
    Inherits CapaUtil.zFormBase

    ''' <summary>
    ''' The two VAT-regime sets (group, label, combo) mirror each other, and InicializarBuscadores
    ''' treats both combos the same way, so a change to one set usually belongs in the other too.
    ''' </summary>
    Friend WithEvents VatRegimeGroup As System.Windows.Forms.GroupBox
    Friend WithEvents LblRegimenIVA_Forzado As System.Windows.Forms.Label
    Friend WithEvents VatRegimeCombo As CapaUtil.TellaNoEditorCombo
    Friend WithEvents Producto_Servicio As CapaUtil.TellaNoEditorOption
    Friend WithEvents VatRegimeSecondGroup As System.Windows.Forms.GroupBox
    Friend WithEvents LblRegimenIVA_ForzadoDos As System.Windows.Forms.Label
    Friend WithEvents VatRegimeSecondCombo As CapaUtil.TellaNoEditorCombo
    Friend WithEvents ProductOptionEditor As CapaUtil.TellaNoEditorOption

#Region "Inicializar Formulario"

    ''' <summary>
    ''' Only assigns properties and positions, so every bound control must already exist when it
    ''' runs; the centering uses the widths at call time and is not repeated here if the boxes
    ''' resize later.
    ''' </summary>
    Private Sub InicializarBuscadores()
        '' CONSULTAS A UTILIZAR 

        LblRegimenIVA_Forzado.Visible = ControlLayoutHelper.EsModoBaresOHosteleria
        ' Each label and combo follows a different flag, so in hospitality mode without forced VAT
        ' the label can be visible while its combo is hidden, and the reverse can also happen.
        VatRegimeCombo.Visible = ControlLayoutHelper.PermitirForzarIVA

        LblRegimenIVA_ForzadoDos.Visible = ControlLayoutHelper.EsModoBaresOHosteleria
        VatRegimeSecondCombo.Visible = ControlLayoutHelper.PermitirForzarIVA

        ''Sistema de Combos
        ControlLayoutHelper.Combo(VatRegimeCombo)
        ' Both combos go through the same helper after their visibility is set, so they get the
        ' same setup whether they are shown or hidden.
        ControlLayoutHelper.Combo(VatRegimeSecondCombo)

        ' Each search button takes three settings: the input it is bound to, a table name and a
        ' comma-separated column list; every button here lists Codigo first.
        With ButtonSearchDepto
            .Cfg01_ControlEnlace = Me.Depto_Asoc_Combinado
            .Cfg02_TablaSQL = "Departamentos"
            .Cfg03_ColumnasSQL = "Codigo,Descripcion"
        End With

        With BtnBuscarPerfil
            .Cfg01_ControlEnlace = Me.Cod_Perfil_Comentario
            .Cfg02_TablaSQL = "PerfilesDeComentarios"
            .Cfg03_ColumnasSQL = "Codigo,Descripcion"
        End With

        With SuggestionSearchButton
            .Cfg01_ControlEnlace = Me.CodigoAsocSugerencias
            .Cfg02_TablaSQL = "Sugerencias"
            .Cfg03_ColumnasSQL = "Codigo,Descripcion"
        End With

        ' Iva rows are listed by Codigo and Iva, since this table is read without a Descripcion
        ' column.
        With BuscarIva
            .Cfg01_ControlEnlace = Me.Cod_Iva_Venta
            .Cfg02_TablaSQL = "Iva"
            .Cfg03_ColumnasSQL = "Codigo,Iva"
        End With

        ' This button and DiscountLinkedLabel share DiscountAmountEditor, and
        ' PromotionSearchButton and ArticleLinkedLabel share TertiaryPriceEditor, all four against
        ' the Iva table.
        With DiscountSearchButton
            .Cfg01_ControlEnlace = Me.DiscountAmountEditor
            .Cfg02_TablaSQL = "Iva"
            .Cfg03_ColumnasSQL = "Codigo,Iva"
        End With

        With PromotionSearchButton
            .Cfg01_ControlEnlace = Me.TertiaryPriceEditor
            .Cfg02_TablaSQL = "Iva"
            .Cfg03_ColumnasSQL = "Codigo,Iva"
        End With

        '''BUSCAR PLU PARA TODAS LAS OFERTAS ''
        With BuscarPlu1
            ' Button names do not follow the field numbers: BuscarPlu1 binds
            ' PLU_Descontar_Proporcion_2, then BuscarPlu8 down to BuscarPlu2 bind fields 3 to 9 in
            ' order, so check the bound field rather than the button number when editing.
            .Cfg01_ControlEnlace = Me.PLU_Descontar_Proporcion_2
            .Cfg02_TablaSQL = "Articulos"
            .Cfg03_ColumnasSQL = "Codigo,Descripcion"
        End With

        With BuscarPlu8
            .Cfg01_ControlEnlace = Me.PLU_Descontar_Proporcion_3
            .Cfg02_TablaSQL = "Articulos"
            .Cfg03_ColumnasSQL = "Codigo,Descripcion"
        End With

        With BuscarPlu7
            .Cfg01_ControlEnlace = Me.PLU_Descontar_Proporcion_4
            .Cfg02_TablaSQL = "Articulos"
            .Cfg03_ColumnasSQL = "Codigo,Descripcion"
        End With

        With BuscarPlu6
            .Cfg01_ControlEnlace = Me.PLU_Descontar_Proporcion_5
            .Cfg02_TablaSQL = "Articulos"
            .Cfg03_ColumnasSQL = "Codigo,Descripcion"
        End With

        With BuscarPlu5
            .Cfg01_ControlEnlace = Me.PLU_Descontar_Proporcion_6
            .Cfg02_TablaSQL = "Articulos"
            .Cfg03_ColumnasSQL = "Codigo,Descripcion"
        End With

        With BuscarPlu4
            .Cfg01_ControlEnlace = Me.PLU_Descontar_Proporcion_7
            .Cfg02_TablaSQL = "Articulos"
            .Cfg03_ColumnasSQL = "Codigo,Descripcion"
        End With

        With BuscarPlu3
            .Cfg01_ControlEnlace = Me.PLU_Descontar_Proporcion_8
            .Cfg02_TablaSQL = "Articulos"
            .Cfg03_ColumnasSQL = "Codigo,Descripcion"
        End With

        With BuscarPlu2
            .Cfg01_ControlEnlace = Me.PLU_Descontar_Proporcion_9
            .Cfg02_TablaSQL = "Articulos"
            .Cfg03_ColumnasSQL = "Codigo,Descripcion"
        End With

        ' Each caption label takes four settings: the bound input, a table, the column matched
        ' against the input (Codigo in every case here) and the column to show; each shares its
        ' input with a search button except CADepartamento, whose Cod_Depto_Venta gets no button
        ' in this method.
        With LabelPerfilComentario
            .Cfg01_ControlEnlace = Me.Cod_Perfil_Comentario
            .cfg02_TablaLectura = "PerfilesDeComentarios"
            .cfg03_ColumnaLectura = "Codigo"
            .cfg04_ColumnaMostrar = "Descripcion"
        End With

        With CaSugerencia
            .Cfg01_ControlEnlace = Me.CodigoAsocSugerencias
            .cfg02_TablaLectura = "Sugerencias"
            .cfg03_ColumnaLectura = "Codigo"
            .cfg04_ColumnaMostrar = "Descripcion"
        End With

        With CADepartamento
            .Cfg01_ControlEnlace = Me.Cod_Depto_Venta
            .cfg02_TablaLectura = "Departamentos"
            .cfg03_ColumnaLectura = "Codigo"
            .cfg04_ColumnaMostrar = "Descripcion"
        End With

        With LabelAssociatedDepto
            .Cfg01_ControlEnlace = Me.Depto_Asoc_Combinado
            .cfg02_TablaLectura = "Departamentos"
            .cfg03_ColumnaLectura = "Codigo"
            .cfg04_ColumnaMostrar = "Descripcion"
        End With

        With LabelIvaVenta
            .Cfg01_ControlEnlace = Me.Cod_Iva_Venta
            .cfg02_TablaLectura = "Iva"
            .cfg03_ColumnaLectura = "Codigo"
            ' For Iva lookups the shown column is Iva itself, matching the second column of the
            ' paired search button.
            .cfg04_ColumnaMostrar = "Iva"
        End With

        With DiscountLinkedLabel
            .Cfg01_ControlEnlace = Me.DiscountAmountEditor
            .cfg02_TablaLectura = "Iva"
            .cfg03_ColumnaLectura = "Codigo"
            .cfg04_ColumnaMostrar = "Iva"
        End With

        With ArticleLinkedLabel
            .Cfg01_ControlEnlace = Me.TertiaryPriceEditor
            .cfg02_TablaLectura = "Iva"
            .cfg03_ColumnaLectura = "Codigo"
            .cfg04_ColumnaMostrar = "Iva"
        End With


        'asoc maxipantalla 
        With ButtonSearchSecond
            .Cfg01_ControlEnlace = Me.Maxipantalla_Asoc_Combinado
            .Cfg02_TablaSQL = "MaxiPantalla_Cabecera"
            ' This button lists five columns, more than any other here, while its caption label
            ' still shows only Descripcion.
            .Cfg03_ColumnasSQL = "Codigo,Descripcion,Alto,Ancho,Tipo_Visualizacion"

        End With

        With LabelAssociatedSecond
            .Cfg01_ControlEnlace = Me.Maxipantalla_Asoc_Combinado
            .cfg02_TablaLectura = "MaxiPantalla_Cabecera"
            .cfg03_ColumnaLectura = "Codigo"
            .cfg04_ColumnaMostrar = "Descripcion"
        End With

        ' Oferta tipo 1
        With ButtonSearchOffer
            ' Offer type 1 gets search buttons for its article and department fields but no
            ' caption labels in this method.
            .Cfg01_ControlEnlace = Me.SDO_Plu_Aplicar
            .Cfg02_TablaSQL = "Articulos"
            .Cfg03_ColumnasSQL = "Codigo,Descripcion"
        End With

        With ButtonSearchPrice
            .Cfg01_ControlEnlace = Me.SDO_Depar_Aplicar
            .Cfg02_TablaSQL = "Departamentos"
            .Cfg03_ColumnasSQL = "Codigo,Descripcion"
        End With

        ' Oferta tipo 2
        With ArticleSearchButton
            ' For offer type 2, the gift article and the gift department each get a button and a
            ' caption bound to the same field.
            .Cfg01_ControlEnlace = Me.Oferta2_Plu_Regalo
            .Cfg02_TablaSQL = "Articulos"
            .Cfg03_ColumnasSQL = "Codigo,Descripcion"
        End With

        With PromotionLinkedLabel
            .Cfg01_ControlEnlace = Me.Oferta2_Plu_Regalo
            .cfg02_TablaLectura = "Articulos"
            .cfg03_ColumnaLectura = "Codigo"
            .cfg04_ColumnaMostrar = "Descripcion"
        End With

        With Offer2SearchButton
            .Cfg01_ControlEnlace = Me.Oferta2_Dep_Regalo
            .Cfg02_TablaSQL = "Departamentos"
            .Cfg03_ColumnasSQL = "Codigo,Descripcion"
        End With

        With Offer2Caption
            .Cfg01_ControlEnlace = Me.Oferta2_Dep_Regalo
            .cfg02_TablaLectura = "Departamentos"
            .cfg03_ColumnaLectura = "Codigo"
            .cfg04_ColumnaMostrar = "Descripcion"
        End With


        ' PANTALLA AYUDA CENTRAR
        PromotionGroupBox.Location = New Point(Math.Floor((OffersGroupBox.Width - PromotionGroupBox.Width) / 2), PromotionGroupBox.Location.Y)
        ' These lines and the PromotionGroupBox line above set X to Floor((OffersGroupBox.Width -
        ' box width) / 2) and keep Y. For example, a width of 600 and a box of 451 give
        ' Floor(74.5) = 74. A box wider than OffersGroupBox gets a negative X. All five boxes are
        ' measured against OffersGroupBox's width.
        CostGroupBox.Location = New Point(Math.Floor((OffersGroupBox.Width - CostGroupBox.Width) / 2), CostGroupBox.Location.Y)
        PvpGroupBox.Location = New Point(Math.Floor((OffersGroupBox.Width - PvpGroupBox.Width) / 2), PvpGroupBox.Location.Y)
        DiscountGroupBox.Location = New Point(Math.Floor((OffersGroupBox.Width - DiscountGroupBox.Width) / 2), DiscountGroupBox.Location.Y)
        GroupBoxOferta5.Location = New Point(Math.Floor((OffersGroupBox.Width - GroupBoxOferta5.Width) / 2), GroupBoxOferta5.Location.Y)


        ' Both the button and the caption bind the hospitality gift field to the Departamentos
        ' table; after them, HosOfferGroupBox is centered inside GroupBoxOfertasHOS with the same
        ' formula.
        With HosSearchButton
            .Cfg01_ControlEnlace = Me.HosGiftAmountEditor
            .Cfg02_TablaSQL = "Departamentos"
            .Cfg03_ColumnasSQL = "Codigo,Descripcion"

        End With

        With HosSuggestionCaption
            .Cfg01_ControlEnlace = Me.HosGiftAmountEditor
            .cfg02_TablaLectura = "Departamentos"
            .cfg03_ColumnaLectura = "Codigo"
            .cfg04_ColumnaMostrar = "Descripcion"
        End With

        'Centramos GroupBox Infotablets
        HosOfferGroupBox.Location = New Point(Math.Floor((GroupBoxOfertasHOS.Width - HosOfferGroupBox.Width) / 2), HosOfferGroupBox.Location.Y)
    End Sub

#End Region

End Class
