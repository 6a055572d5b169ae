' Lets the user enter one value and write it into a single column across a set of rows at once,
' using an input control suited to that column. Cargar_Controles reads _Tipo (a type name such as
' String or Decimal), _Tabla (the column name) and _Columna (the caption). From these it shows the
' editor that fits: a text box, a check box, a masked number, a code lookup with search button and
' description label, a fixed option group, a colour picker or a date picker. Aceptar reads back
' whichever control was left visible and passes the value, under the name in _Tabla, to up to
' three MassColumnsEditTarget holders chosen by the _Edita flags, then closes the form. Aceptar
' chooses what to write by checking which controls are visible, so Cargar_Controles must already
' have run for the same _Tipo and _Tabla.
Imports CapaRecursos
Imports CapaUtil

Public Class MassColumnsEditForm
#Region "Declaraciones"
    ''' <summary>
    ''' Caption of the column being edited; shown in the title and matched by its text to choose
    ''' number masks and text lengths.
    ''' </summary>
    Dim _Columna As String
    ''' <summary>
    ''' Column name; passed unchanged to every write in Aceptar, and matched exactly or by prefix to
    ''' choose the lookup table or option group.
    ''' </summary>
    Dim _Tabla As String
    ''' <summary>
    ''' Type name of the column: only String, Boolean, Decimal, Int32 and DateTime are handled; each
    ''' selects a different base editor.
    ''' </summary>
    Dim _Tipo As String
    ''' <summary>
    ''' Which targets Aceptar writes to; each flag is tested on its own, so any combination of the
    ''' three may be set.
    ''' </summary>
    Dim _EditaProduc As Boolean
    Dim _EditaAmas As Boolean
    Dim _EditaEnlace As Boolean
    Dim miFoco As zClsFoco
    Dim fTeclado As zFormTeclado
    ' The rows the value goes to, handed in by the mass-edit screen: its grid, all of them, their links.
    Friend zClss, zClss_TodosConTodas, zClss_ArticulosEnlace As MassColumnsEditTarget
#End Region

#Region "Load"
    ''' <summary>
    ''' Prepares the form before it is shown. It hides every option group, shows the base editor for
    ''' _Tipo, and then uses _Tabla or _Columna to replace that editor with a lookup or option group
    ''' or to tighten its limits. The checks run top to bottom and a later match overwrites earlier
    ''' settings, so the order of the If blocks matters.
    ''' </summary>
    Private Sub Cargar_Controles()
        'Titulo
        TitleLabel.Text = Traducs.Traducs.Traduc(3604) & _Columna
        'Buscador
        SearchButton.Cfg01_ControlEnlace = CodeEditor
        SearchButton.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        SearchLabel.Cfg01_ControlEnlace = CodeEditor
        SearchLabel.cfg03_ColumnaLectura = "Codigo"
        SearchLabel.cfg04_ColumnaMostrar = "Descripcion"

        'Ocultamos los controles
        SerieEditor.Visible = False
        ' Everything optional starts hidden; only the branch that matches _Tipo and _Tabla turns
        ' one control back on, and Aceptar later uses that same visibility to decide which value
        ' to write.
        DateEditor.Visible = False
        RoundingOption.Visible = False
        MandatoryOption.Visible = False
        AssociationOption.Visible = False
        GreenPointOption.Visible = False
        InvoiceOption.Visible = False
        DocumentOption.Visible = False
        TariffOption.Visible = False
        OfferOption.Visible = False
        Producto_Servicio.Visible = False
        GenderOption.Visible = False

        ' Free text: StringEditor, 40 characters, case kept as typed, unless a later check below
        ' changes the length or casing.
        If _Tipo = "String" Then
            StringEditor.Visible = True
            StringEditor.MaxLength = 40
            BooleanEditor.Visible = False
            DecimalEditor.Visible = False
            SearchButton.Visible = False
            SearchLabel.Visible = False
            CodeEditor.Visible = False
            ColorPicker.Visible = False
            StringEditor.CharacterCasing = CharacterCasing.Normal

            ' Sale series are picked from the Series table instead of typed: the search fills
            ' SerieEditor and offers only series whose Serie_Inactiva is 'False'.
            If _Tabla = "Serie_Venta_Tpv" Then
                SerieEditor.Visible = True
                CodeEditor.Visible = False
                StringEditor.Visible = False
                SearchButton.Visible = True
                SearchLabel.Visible = True
                CodeEditor.Visible = True

                'Buscador
                SearchButton.Cfg01_ControlEnlace = SerieEditor
                SearchLabel.Cfg01_ControlEnlace = SerieEditor
                SearchButton.Cfg02_TablaSQL = "Series"
                SearchLabel.cfg02_TablaLectura = "Series"
                SearchButton.Cfg03_ColumnasSQL = "Serie,Descripcion"
                SearchLabel.cfg04_ColumnaMostrar = "Serie,Descripcion"
                SearchButton.Cfg04_WhereSQL = "Serie_Inactiva = 'False'"
            End If
            ' Same series lookup as above, for the second sale series column.
            If _Tabla = "Serie_Venta_Tpv2" Then
                SerieEditor.Visible = True
                CodeEditor.Visible = False
                StringEditor.Visible = False
                SearchButton.Visible = True
                SearchLabel.Visible = True
                CodeEditor.Visible = True

                'Buscador
                SearchButton.Cfg01_ControlEnlace = SerieEditor
                SearchLabel.Cfg01_ControlEnlace = SerieEditor
                SearchButton.Cfg02_TablaSQL = "Series"
                SearchLabel.cfg02_TablaLectura = "Series"
                SearchButton.Cfg03_ColumnasSQL = "Serie,Descripcion"
                SearchLabel.cfg04_ColumnaMostrar = "Serie,Descripcion"
                SearchButton.Cfg04_WhereSQL = "Serie_Inactiva = 'False'"
            End If
            ' Same series lookup again, for the third sale series column.
            If _Tabla = "Serie_Venta_Tpv3" Then

                SerieEditor.Visible = True
                CodeEditor.Visible = False
                StringEditor.Visible = False
                SearchButton.Visible = True
                SearchLabel.Visible = True
                CodeEditor.Visible = True

                'Buscador
                SearchButton.Cfg01_ControlEnlace = SerieEditor
                SearchLabel.Cfg01_ControlEnlace = SerieEditor
                SearchButton.Cfg02_TablaSQL = "Series"
                SearchLabel.cfg02_TablaLectura = "Series"
                SearchButton.Cfg03_ColumnasSQL = "Serie,Descripcion"
                SearchLabel.cfg04_ColumnaMostrar = "Serie,Descripcion"
                SearchButton.Cfg04_WhereSQL = "Serie_Inactiva = 'False'"

            End If

            ' Season uses the same SerieEditor lookup against Temporadas, keeping the
            ' Codigo,Descripcion search columns, showing only Descripcion and applying no inactive
            ' filter.
            If _Tabla = "Temporada" Then
                SerieEditor.Visible = True
                CodeEditor.Visible = False
                StringEditor.Visible = False
                SearchButton.Visible = True
                SearchLabel.Visible = True
                CodeEditor.Visible = True

                'Buscador
                SearchButton.Cfg01_ControlEnlace = SerieEditor
                SearchLabel.Cfg01_ControlEnlace = SerieEditor
                SearchButton.Cfg03_ColumnasSQL = "Codigo,Descripcion"
                SearchLabel.cfg04_ColumnaMostrar = "Descripcion"

                SearchButton.Cfg02_TablaSQL = "Temporadas"
                SearchLabel.cfg02_TablaLectura = "Temporadas"

            End If

            ' Auxiliary printer names are forced to upper case and limited to the length zClss
            ' reports for Impresora_Aux instead of the fixed 40.
            If _Tabla = "Impresora_Aux" OrElse _Tabla = "Impresoras_Aux" Then
                StringEditor.CharacterCasing = CharacterCasing.Upper
                StringEditor.MaxLength = zClss.Longitud_Columna("Impresora_Aux")
            End If
            ' Length limits by caption text are applied one after another and the last match wins.
            ' Example: a caption containing "Desc. Oferta" also contains "Oferta", so MaxLength
            ' goes from 40 to 50 and then to 5.
            If _Columna.Contains("Abreviada") Then
                StringEditor.MaxLength = 10
            End If
            If _Columna.Contains("Gráfica") Then
                StringEditor.MaxLength = 7
            End If
            If _Columna.Contains("Combinado") Then
                StringEditor.MaxLength = 15
            End If
            If _Columna.Contains("Oferta") Then
                StringEditor.MaxLength = 50
            End If
            If _Columna.Contains("Desc. Oferta") Then
                StringEditor.MaxLength = 5
            End If

        End If
        ' Boolean columns use the check box, captioned with the column name so the user sees which
        ' flag is being set on every row.
        If _Tipo = "Boolean" Then
            StringEditor.Visible = False
            BooleanEditor.Visible = True
            BooleanEditor.Text = _Columna
            DecimalEditor.Visible = False
            SearchButton.Visible = False
            SearchLabel.Visible = False
            CodeEditor.Visible = False
            ColorPicker.Visible = False

        End If
        ' Numeric columns start on DecimalEditor. Its mask is chosen first from the caption, then
        ' may be replaced by a mask specific to _Tabla, or the editor is hidden in favour of a
        ' lookup or an option group.
        If _Tipo = "Decimal" Then
            StringEditor.Visible = False
            BooleanEditor.Visible = False
            DecimalEditor.Visible = True
            ColorPicker.Visible = False
            SearchButton.Visible = False
            SearchLabel.Visible = False
            CodeEditor.Visible = False

            ' Percentage captions get two integer and two decimal digits, and "% Increm" captions
            ' get three integer digits so values of 100 or more fit; unlike the amount masks,
            ' these carry no minus sign.
            If _Columna.StartsWith("%") Then
                DecimalEditor.MaskInput = "{LOC}{double:2.2}"
                If _Columna.StartsWith("% Increm") Then
                    DecimalEditor.MaskInput = "{LOC}{double:3.2}"
                End If


            ElseIf _Columna.StartsWith("Cantidad a Descontar Proporción") Then
                ' Proportion quantities allow a sign, nine integer digits and the configured
                ' sale-unit decimals; with 3 configured decimals the mask becomes
                ' {LOC}{double:-9.3} $.
                DecimalEditor.MaskInput = "{LOC}{double:-9." &
                    AppState.GeneralParams.Num_Decimales_Unidades_Venta & "} $"

            Else
                ' Any other numeric caption is treated as an amount and uses the configured
                ' sale-price decimals.
                DecimalEditor.MaskInput = "{LOC}{double:-9." &
                    AppState.GeneralParams.Num_Decimales_Precio_Venta & "} $"
            End If


            ' Green point percentage goes back to the two-by-two percentage mask, overriding the
            ' amount mask chosen from the caption.
            If _Tabla = "PuntoVerde_Porcentaje" Then
                DecimalEditor.MaskInput = "{LOC}{double:2.2}"
            End If

            ' Lookup columns hide the number box and show CodeEditor with its search; Aceptar then
            ' writes CodeEditor's decimal value. Only the table and display columns change here,
            ' and the CodeEditor binding set at the top stays in place.
            If _Tabla = "Perfil_Trazabilidad" Then
                DecimalEditor.Visible = False
                SearchButton.Visible = True
                SearchLabel.Visible = True
                CodeEditor.Visible = True
                'Buscador
                SearchButton.Cfg02_TablaSQL = "Lotes_Perfiles"
                SearchButton.Cfg03_ColumnasSQL = "Perfil,Nombre"
                SearchLabel.cfg02_TablaLectura = "Lotes_Perfiles"
                SearchLabel.cfg04_ColumnaMostrar = "Nombre"

            End If
            ' Keeps the default Codigo,Descripcion columns; only the searched table changes.
            If _Tabla = "Depto_Asoc_Combinado" Then
                DecimalEditor.Visible = False
                SearchButton.Visible = True
                SearchLabel.Visible = True
                CodeEditor.Visible = True
                'Buscador
                SearchButton.Cfg02_TablaSQL = "Departamentos"
                SearchLabel.cfg02_TablaLectura = "Departamentos"
            End If
            ' Suppliers are searched by Codigo,Nombre and the label shows Nombre.
            If _Tabla = "Proveedor_Por_Defecto" Then
                DecimalEditor.Visible = False
                SearchButton.Visible = True
                SearchLabel.Visible = True
                CodeEditor.Visible = True
                'Buscador
                SearchButton.Cfg02_TablaSQL = "Proveedores"
                SearchButton.Cfg03_ColumnasSQL = "Codigo,Nombre"
                SearchLabel.cfg02_TablaLectura = "Proveedores"
                SearchLabel.cfg04_ColumnaMostrar = "Nombre"

            End If
            ' Points columns are signed, with nine integer digits and two decimals, independent of
            ' the price-decimal setting.
            If _Tabla = "Puntos_Extra" OrElse _Tabla = "Puntos_Regalar_Y_Puntos" _
                OrElse _Tabla = "Puntos_Necesarios_Articulo_Regalo" OrElse _Tabla = "Puntos_Extras" _
                OrElse _Tabla = "Puntos_Necesarios_Art_Regalo" Then
                DecimalEditor.MaskInput = "{LOC}{double:-9.2}"
            End If
            ' Gift article and gift department lookups show both code and description in the
            ' label.
            If _Tabla = "Oferta2_Plu_Regalo" Then
                DecimalEditor.Visible = False
                SearchButton.Visible = True
                SearchLabel.Visible = True
                CodeEditor.Visible = True

                'Buscador
                SearchButton.Cfg02_TablaSQL = "Articulos"
                SearchButton.Cfg03_ColumnasSQL = "Codigo,Descripcion"
                SearchLabel.cfg02_TablaLectura = "Articulos"
                SearchLabel.cfg04_ColumnaMostrar = "Codigo,Descripcion"
            End If

            If _Tabla = "Oferta2_Dep_Regalo" Then
                DecimalEditor.Visible = False
                SearchButton.Visible = True
                SearchLabel.Visible = True
                CodeEditor.Visible = True

                'Buscador
                SearchButton.Cfg02_TablaSQL = "Departamentos"
                SearchButton.Cfg03_ColumnasSQL = "Codigo,Descripcion"
                SearchLabel.cfg02_TablaLectura = "Departamentos"
                SearchLabel.cfg04_ColumnaMostrar = "Codigo,Descripcion"

            End If

            ' Offer type is chosen from a fixed option group; Aceptar writes its Value converted
            ' to Integer.
            If _Tabla = "Tipo_Oferta_Activa" Then
                DecimalEditor.Visible = False
                OfferOption.Visible = True
            End If

            ' Unit counts for offers are whole numbers of up to five digits.
            If _Tabla = "Oferta2_Cada_x_Uds" OrElse _Tabla = "Oferta2_x_Uds_Regalo" _
                OrElse _Tabla = "Oferta3_Primeras_x_Uds" OrElse _Tabla = "Oferta3_Siguientes_x_Uds" _
                OrElse _Tabla = "Oferta4_Cada_x_Uds" Then
                DecimalEditor.MaskInput = "nnnnn"
            End If

            ' Price type for the first units is a single digit.
            If _Tabla = "Oferta3_TipoPrecio_Primeras" Then
                DecimalEditor.MaskInput = "n"
            End If

            If _Tabla = "Producto_Servicio" Then
                DecimalEditor.Visible = False
                Producto_Servicio.Visible = True
            End If

            ' Payment method lookup shows Descripcion for the chosen Codigo.
            If _Tabla = "Forma_Pago" Then
                DecimalEditor.Visible = False
                SearchButton.Visible = True
                SearchLabel.Visible = True
                CodeEditor.Visible = True
                'Buscador
                SearchButton.Cfg02_TablaSQL = "FormasDePago"
                SearchButton.Cfg03_ColumnasSQL = "Codigo,Descripcion"
                SearchLabel.cfg02_TablaLectura = "FormasDePago"
                SearchLabel.cfg04_ColumnaMostrar = "Descripcion"

            End If
            ' Supplement and comment profile lookups keep the default search columns.
            If _Tabla = "PerfilSuplementos_Jalsavelnda" Then
                DecimalEditor.Visible = False
                SearchButton.Visible = True
                SearchLabel.Visible = True
                CodeEditor.Visible = True
                'Buscador
                SearchButton.Cfg02_TablaSQL = "Perfil_Suplementos_Cabecera"
                SearchLabel.cfg02_TablaLectura = "Perfil_Suplementos_Cabecera"
            End If
            If _Tabla = "PerfilComentarios_Jalsavelnda" Then
                DecimalEditor.Visible = False
                SearchButton.Visible = True
                SearchLabel.Visible = True
                CodeEditor.Visible = True
                'Buscador
                SearchButton.Cfg02_TablaSQL = "PerfilesDeComentarios"
                SearchLabel.cfg02_TablaLectura = "PerfilesDeComentarios"
            End If

            If _Tabla = "PerfilComentarios_SyleNex" Then
                DecimalEditor.Visible = False
                SearchButton.Visible = True
                SearchLabel.Visible = True
                CodeEditor.Visible = True
                'Buscador
                SearchButton.Cfg02_TablaSQL = "PerfilesDeComentarios"
                SearchLabel.cfg02_TablaLectura = "PerfilesDeComentarios"
            End If

            ' Any column name starting with this prefix is filled by an article code lookup.
            If _Tabla.StartsWith("PLU_Descontar_Proporcion_") Then
                DecimalEditor.Visible = False
                SearchButton.Visible = True
                SearchLabel.Visible = True
                CodeEditor.Visible = True
                'Buscador
                SearchButton.Cfg02_TablaSQL = "Articulos"
                SearchLabel.cfg02_TablaLectura = "Articulos"
            End If

            ' Every column name starting with "Cod" becomes a lookup, and the Select picks its
            ' table; a Cod name not listed falls back to FormasDePago. The IVA cases also switch
            ' the search and displayed column to Iva, so the label shows the rate rather than a
            ' description.
            If _Tabla.StartsWith("Cod") Then
                DecimalEditor.Visible = False
                SearchButton.Visible = True
                SearchLabel.Visible = True
                CodeEditor.Visible = True
                'Buscadores
                Select Case _Tabla
                    Case "CodFamilia"
                        SearchButton.Cfg02_TablaSQL = "Familias"
                        SearchLabel.cfg02_TablaLectura = "Familias"
                    Case "CodSubfamilia"
                        SearchButton.Cfg02_TablaSQL = "SubFamilias"
                        SearchLabel.cfg02_TablaLectura = "SubFamilias"
                    Case "Codigo_Iva", "Cod_IVA_Compra"
                        SearchButton.Cfg02_TablaSQL = "Iva"
                        SearchButton.Cfg03_ColumnasSQL = "Codigo,Iva"
                        SearchLabel.cfg02_TablaLectura = "Iva"
                        SearchLabel.cfg04_ColumnaMostrar = "Iva"
                    Case "Cod_Depto_Venta"
                        SearchButton.Cfg02_TablaSQL = "Departamentos"
                        SearchLabel.cfg02_TablaLectura = "Departamentos"
                    Case "Codigo_IVA_Venta", "Cod_Iva_Venta"
                        SearchButton.Cfg02_TablaSQL = "Iva"
                        SearchButton.Cfg03_ColumnasSQL = "Codigo,Iva"
                        SearchLabel.cfg02_TablaLectura = "Iva"
                        SearchLabel.cfg04_ColumnaMostrar = "Iva"
                    Case "Codigo_Perfil_Comentario", "Cod_Perfil_Comentario"
                        SearchButton.Cfg02_TablaSQL = "PerfilesDeComentarios"
                        SearchLabel.cfg02_TablaLectura = "PerfilesDeComentarios"
                    Case "Codigo_Depto_Asoc_Combinado"
                        SearchButton.Cfg02_TablaSQL = "Departamentos"
                        SearchLabel.cfg02_TablaLectura = "Departamentos"
                    Case "Codigo_Maxipantalla_Asoc_Combinado"
                        SearchButton.Cfg02_TablaSQL = "MaxiPantalla_Cabecera"
                        SearchLabel.cfg02_TablaLectura = "Maxipantalla_Cabecera"
                    Case "CodigoAsocMenu"
                        SearchButton.Cfg02_TablaSQL = "DefinicionMenu"
                        SearchLabel.cfg02_TablaLectura = "DefinicionMenu"
                    Case "CodigoAsocPack"
                        SearchButton.Cfg02_TablaSQL = "DefinicionPacks"
                        SearchLabel.cfg02_TablaLectura = "DefinicionPacks"
                    Case "CodigoAsocPerfilSuplementos"
                        SearchButton.Cfg02_TablaSQL = "Perfil_Suplementos_Cabecera"
                        SearchLabel.cfg02_TablaLectura = "Perfil_Suplementos_Cabecera"
                    Case "CodigoAsocFastFood"
                        SearchButton.Cfg02_TablaSQL = "DefinicionFastFood"
                        SearchLabel.cfg02_TablaLectura = "DefinicionFastFood"
                    Case "Codigo_Marca"
                        SearchButton.Cfg02_TablaSQL = "Marcas"
                        SearchLabel.cfg02_TablaLectura = "Marcas"
                    Case "Codigo_TipoArticulo"
                        SearchButton.Cfg02_TablaSQL = "Tipos_Articulos"
                        SearchLabel.cfg02_TablaLectura = "Tipos_Articulos"
                    Case "CodigoAsocTratamiento"
                        SearchButton.Cfg02_TablaSQL = "Tratamientos"
                        SearchLabel.cfg02_TablaLectura = "Tratamientos"
                    Case "CodigoAsocBono"
                        SearchButton.Cfg02_TablaSQL = "Bonos_Cabecera"
                        SearchLabel.cfg02_TablaLectura = "Bonos_Cabecera"
                    Case "CodigoAsocSugerencias"
                        SearchButton.Cfg02_TablaSQL = "Sugerencias"
                        SearchLabel.cfg02_TablaLectura = "Sugerencias"
                    Case Else
                        SearchButton.Cfg02_TablaSQL = "FormasDePago"
                        SearchLabel.cfg02_TablaLectura = "FormasDePago"
                End Select
            End If

            ' Customer type, tariff and remittance type keep the default Codigo,Descripcion
            ' columns.
            If _Tabla = "Tipo_Cliente" Then
                DecimalEditor.Visible = False
                SearchButton.Visible = True
                SearchLabel.Visible = True
                CodeEditor.Visible = True

                'Buscador
                SearchButton.Cfg02_TablaSQL = "Tipos_Clientes"
                SearchLabel.cfg02_TablaLectura = "Tipos_Clientes"
            End If
            If _Tabla = "Tarifa_Cliente" Then
                DecimalEditor.Visible = False
                SearchButton.Visible = True
                SearchLabel.Visible = True
                CodeEditor.Visible = True

                'Buscador
                SearchButton.Cfg02_TablaSQL = "Tarifas"
                SearchLabel.cfg02_TablaLectura = "Tarifas"
            End If
            ' Public relations and representatives store a Codigo but show Nombre, so the search
            ' columns and the label's read and display columns are all set.
            If _Tabla = "Relaciones_Publicas" Then
                DecimalEditor.Visible = False
                SearchButton.Visible = True
                SearchLabel.Visible = True
                CodeEditor.Visible = True

                'Buscador
                SearchButton.Cfg03_ColumnasSQL = "Codigo,Nombre"
                SearchLabel.cfg03_ColumnaLectura = "Codigo"
                SearchLabel.cfg04_ColumnaMostrar = "Nombre"

                SearchButton.Cfg02_TablaSQL = "Relaciones_Publicas"
                SearchLabel.cfg02_TablaLectura = "Relaciones_Publicas"
            End If
            ' Zones come from Zonas, but with the billing-zone feature on, both the search and the
            ' label switch to Zonas_Facturacion.
            If _Tabla = "Zona" Then
                DecimalEditor.Visible = False
                SearchButton.Visible = True
                SearchLabel.Visible = True
                CodeEditor.Visible = True

                'Buscador
                SearchButton.Cfg02_TablaSQL = "Zonas"
                SearchLabel.cfg02_TablaLectura = "Zonas"
                If FeatureFlags.Clientes_Por_Zona_Facturacion() Then
                    SearchButton.Cfg02_TablaSQL = "Zonas_Facturacion"
                    SearchLabel.cfg02_TablaLectura = "Zonas_Facturacion"
                End If
            End If
            If _Tabla = "Representante" Then
                DecimalEditor.Visible = False
                SearchButton.Visible = True
                SearchLabel.Visible = True
                CodeEditor.Visible = True

                'Buscador
                SearchButton.Cfg03_ColumnasSQL = "Codigo,Nombre"
                SearchLabel.cfg03_ColumnaLectura = "Codigo"
                SearchLabel.cfg04_ColumnaMostrar = "Nombre"

                SearchButton.Cfg02_TablaSQL = "Representantes"
                SearchLabel.cfg02_TablaLectura = "Representantes"
            End If
            If _Tabla = "Tipo_Remesa" Then
                DecimalEditor.Visible = False
                SearchButton.Visible = True
                SearchLabel.Visible = True
                CodeEditor.Visible = True

                'Buscador
                SearchButton.Cfg02_TablaSQL = "Tipos_Remesas"
                SearchLabel.cfg02_TablaLectura = "Tipos_Remesas"
            End If
            ' Price type takes one digit, and the two payment-day columns below take up to two;
            ' these are input masks only, with no range check.
            If _Tabla = "Tipo_Precio" Then
                DecimalEditor.MaskInput = "n"
            End If
            If _Tabla = "Dia_Pago1" OrElse _Tabla = "Dia_Pago2" Then
                DecimalEditor.MaskInput = "nn"
            End If

            ' These TPV settings are picked from option groups instead of typed as numbers.
            If _Tabla = "Facturar_Desde_Tpv_Que_Hacer" Then
                DecimalEditor.Visible = False
                InvoiceOption.Visible = True
            End If
            If _Tabla = "Tpv_QueTarifaAplicar" Then
                DecimalEditor.Visible = False
                TariffOption.Visible = True
            End If

            If _Tabla = "Opcion_Documentos_Tpv" Then
                DecimalEditor.Visible = False
                DocumentOption.Visible = True
            End If

            If _Tabla = "Tipo_Redondeo" Then
                DecimalEditor.Visible = False
                RoundingOption.Visible = True
            End If
            If _Tabla = "Obligatoriedad_Combinado" Then
                DecimalEditor.Visible = False
                MandatoryOption.Visible = True
            End If
            If _Tabla = "Tipo_Asociacion_Combinado" Then
                DecimalEditor.Visible = False
                AssociationOption.Visible = True
            End If
            If _Tabla = "PuntoVerde_Por_Importe_Porcentaje" Then
                DecimalEditor.Visible = False
                GreenPointOption.Visible = True
            End If
            If _Tabla = "Hombre_Mujer" Then
                DecimalEditor.Visible = False
                GenderOption.Visible = True
            End If

        End If

        ' Int32 columns are edited as colours, so only the colour picker is shown.
        If _Tipo = "Int32" Then
            StringEditor.Visible = False
            BooleanEditor.Visible = False
            DecimalEditor.Visible = False
            SearchButton.Visible = False
            SearchLabel.Visible = False
            CodeEditor.Visible = False
            ColorPicker.Visible = True
        End If
        ' Dates use DateEditor alone.
        If _Tipo = "DateTime" Then
            StringEditor.Visible = False
            BooleanEditor.Visible = False
            DecimalEditor.Visible = False
            SearchButton.Visible = False
            SearchLabel.Visible = False
            CodeEditor.Visible = False
            ColorPicker.Visible = False
            DateEditor.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Writes the entered value to each target whose flag is set; a single click can update the
    ''' grid rows, the all-rows source and the linked articles. In each target the value comes from
    ''' the control that Cargar_Controles left visible. The form closes only after every enabled
    ''' write returns; an exception from a write leaves Close unreached.
    ''' </summary>
    Private Sub Aceptar(ByVal sender As Object, ByVal e As System.EventArgs)

        ' Grid target: values go through Modificar_Registro_UltraGrid, while the other two targets
        ' use Modificar_Registro_DataSource.
        If _EditaProduc = True Then

            If _Tipo = "String" Then
                ' Temporada and the sale series are entered in SerieEditor (see Cargar_Controles),
                ' so they are read from there.
                If _Tabla = "Temporada" Or _Tabla = "Serie_Venta_Tpv" Or _Tabla = "Serie_Venta_Tpv2" Or _Tabla = "Serie_Venta_Tpv3" Then
                    zClss.Modificar_Registro_UltraGrid(_Tabla, SerieEditor.Text)
                Else
                    zClss.Modificar_Registro_UltraGrid(_Tabla, StringEditor.Text)
                End If
            End If
            If _Tipo = "Boolean" Then
                zClss.Modificar_Registro_UltraGrid(_Tabla, BooleanEditor.Checked)
            End If
            If _Tipo = "Decimal" Then
                Dim ImporteAux As Decimal
                ' CodeEditor is read up front but its value is written only when the lookup is the
                ' visible control.
                ImporteAux = CodeEditor.ValueDecimal

                ' An empty number box (ValueObject is Nothing) writes nothing, so the rows keep
                ' their current values instead of being set to 0.
                If DecimalEditor.Visible = True AndAlso DecimalEditor.ValueObject IsNot Nothing Then
                    zClss.Modificar_Registro_UltraGrid(_Tabla, DecimalEditor.ValueDecimal)
                End If

                ' Option groups hold the choice in Value, which is converted with CInt before
                ' writing; an item whose Value is 2 writes the integer 2 to every row.
                If RoundingOption.Visible = True Then
                    zClss.Modificar_Registro_UltraGrid(_Tabla, CInt(RoundingOption.Value))
                End If
                If MandatoryOption.Visible = True Then
                    zClss.Modificar_Registro_UltraGrid(_Tabla, CInt(MandatoryOption.Value))
                End If
                If AssociationOption.Visible = True Then
                    zClss.Modificar_Registro_UltraGrid(_Tabla, CInt(AssociationOption.Value))
                End If
                If GreenPointOption.Visible = True Then
                    zClss.Modificar_Registro_UltraGrid(_Tabla, CInt(GreenPointOption.Value))
                End If
                If CodeEditor.Visible = True Then
                    zClss.Modificar_Registro_UltraGrid(_Tabla, ImporteAux)
                End If
                If Producto_Servicio.Visible = True Then
                    zClss.Modificar_Registro_UltraGrid(_Tabla, CInt(Producto_Servicio.Value))
                End If
                If OfferOption.Visible = True Then
                    zClss.Modificar_Registro_UltraGrid(_Tabla, CInt(OfferOption.Value))
                End If

            End If
            If _Tipo = "Int32" Then
                ' The colour is written as its OLE integer, which matches the Int32 column type.
                zClss.Modificar_Registro_UltraGrid(_Tabla, ColorPicker.ColorOle)
            End If
            If _Tipo = "DateTime" Then
                zClss.Modificar_Registro_UltraGrid(_Tabla, DateEditor.DateTime)
            End If
        End If

        ' All-rows target: writes through zClss_TodosConTodas for String, Boolean, Decimal and
        ' Int32 columns, using the same visibility tests as above but for fewer option groups.
        If _EditaAmas = True Then
            If _Tipo = "String" Then
                zClss_TodosConTodas.Modificar_Registro_DataSource(_Tabla, StringEditor.Text)
            End If
            If _Tipo = "Boolean" Then
                zClss_TodosConTodas.Modificar_Registro_DataSource(_Tabla, BooleanEditor.Checked)
            End If
            If _Tipo = "Decimal" Then
                ' As in the grid target, a blank number box leaves the existing values untouched.
                If DecimalEditor.Visible = True AndAlso DecimalEditor.ValueObject IsNot Nothing Then
                    zClss_TodosConTodas.Modificar_Registro_DataSource(_Tabla, DecimalEditor.ValueDecimal)
                End If
                If MandatoryOption.Visible = True Then
                    zClss_TodosConTodas.Modificar_Registro_DataSource(_Tabla, CInt(MandatoryOption.Value))
                End If
                If AssociationOption.Visible = True Then
                    zClss_TodosConTodas.Modificar_Registro_DataSource(_Tabla, CInt(AssociationOption.Value))
                End If

                If CodeEditor.Visible = True Then
                    zClss_TodosConTodas.Modificar_Registro_DataSource(_Tabla, CodeEditor.ValueDecimal)
                End If
            End If
            If _Tipo = "Int32" Then
                zClss_TodosConTodas.Modificar_Registro_DataSource(_Tabla, ColorPicker.ColorOle)
            End If
        End If
        ' Linked-articles target: like the grid target, but it also writes the invoice, document,
        ' tariff and gender option groups, and reads the three sale series from SerieEditor.
        If _EditaEnlace = True Then

            If _Tipo = "String" Then
                If _Tabla = "Serie_Venta_Tpv" Or _Tabla = "Serie_Venta_Tpv2" Or _Tabla = "Serie_Venta_Tpv3" Then
                    zClss_ArticulosEnlace.Modificar_Registro_DataSource(_Tabla, SerieEditor.Text)
                Else
                    zClss_ArticulosEnlace.Modificar_Registro_DataSource(_Tabla, StringEditor.Text)
                End If
            End If
            If _Tipo = "Boolean" Then
                zClss_ArticulosEnlace.Modificar_Registro_DataSource(_Tabla, BooleanEditor.Checked)
            End If
            If _Tipo = "Decimal" Then
                Dim Importe As Decimal
                Importe = CodeEditor.ValueDecimal
                ' Blank number box: no write, same rule as the other targets.
                If DecimalEditor.Visible = True AndAlso DecimalEditor.ValueObject IsNot Nothing Then
                    zClss_ArticulosEnlace.Modificar_Registro_DataSource(_Tabla, DecimalEditor.ValueDecimal)
                End If
                If RoundingOption.Visible = True Then
                    zClss_ArticulosEnlace.Modificar_Registro_DataSource(_Tabla, CInt(RoundingOption.Value))
                End If
                If MandatoryOption.Visible = True Then
                    zClss_ArticulosEnlace.Modificar_Registro_DataSource(_Tabla, CInt(MandatoryOption.Value))
                End If
                If AssociationOption.Visible = True Then
                    zClss_ArticulosEnlace.Modificar_Registro_DataSource(_Tabla, CInt(AssociationOption.Value))
                End If

                If GreenPointOption.Visible = True Then
                    zClss_ArticulosEnlace.Modificar_Registro_DataSource(_Tabla, CInt(GreenPointOption.Value))
                End If

                If InvoiceOption.Visible = True Then
                    zClss_ArticulosEnlace.Modificar_Registro_DataSource(_Tabla, CInt(InvoiceOption.Value))
                End If
                If DocumentOption.Visible = True Then
                    zClss_ArticulosEnlace.Modificar_Registro_DataSource(_Tabla, CInt(DocumentOption.Value))
                End If
                If TariffOption.Visible = True Then
                    zClss_ArticulosEnlace.Modificar_Registro_DataSource(_Tabla, CInt(TariffOption.Value))
                End If

                If CodeEditor.Visible = True Then
                    zClss_ArticulosEnlace.Modificar_Registro_DataSource(_Tabla, Importe)
                End If
                If GenderOption.Visible = True Then
                    zClss_ArticulosEnlace.Modificar_Registro_DataSource(_Tabla, CInt(GenderOption.Value))
                End If

            End If
            If _Tipo = "DateTime" Then
                zClss_ArticulosEnlace.Modificar_Registro_DataSource(_Tabla, DateEditor.DateTime)
            End If
        End If


        ' Closed only after every enabled target has been written.
        Me.Close()

    End Sub


#End Region


End Class
