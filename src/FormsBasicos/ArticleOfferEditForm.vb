' Sets up the offer-entry controls of an article form and copies the article being edited into
' terminal profile records. ConfigureOfferEditors picks the hospitality or the commerce editor set
' from FeatureFlags.IsHospitalityMode, registers each editor with FocusManager, then sets the
' initial edit mode and centres the offer subgroups. PropagateArticleToProfiles reads the Articulo
' field, asks the user how to assign it, and for each chosen profile runs ProfileLineValidator's
' Leer, CopiarDatosArticulo and Grabar in that order. FocusManager and ojyKeyboard must be
' assigned before ConfigureOfferEditors runs, because it calls methods on both.
Imports CapaDatos
Imports CapaDatos.DsArticulos

Imports CapaUtil.zClsFoco
Imports CapaRecursos.BotonNaranja
Imports CapaUtil
Imports CapaUtil.zModTipos
Imports CapaUtil.ClsUtilitats
Imports CapaUtil.ClsAutoScale

Imports Traducs.Traducs

Partial Public Class ArticleOfferEditForm

    ''' <summary>
    ''' Declared WithEvents so the form can handle its events; it holds every registered editor with
    ''' its value kind, third argument and optional restriction.
    ''' </summary>
    Private WithEvents FocusManager As zClsFoco
    ''' <summary>
    ''' The article whose offers the form edits (its header), the one pushed to the terminal
    ''' profiles.
    ''' </summary>
    Private Articulo As New CapaDatosProcesos.ArticuloMantenimiento(False, False, False, False, False, False, False, False, False, False, False)

    ''' <summary>
    ''' Must be non-Nothing when ConfigureOfferEditors reaches its last step, which links this form
    ''' to the keyboard through it.
    ''' </summary>
    Private ojyKeyboard As CapaUtil.zFormTeclado
    Private stateFlag As Boolean
    Private selectAllDisabled As Boolean

    ''' <summary>
    ''' The two branches are mutually exclusive: each hides or disables the other layout's group and
    ''' registers only its own editors. The shared steps after End If then apply edit filters and
    ''' the initial mode once, to whichever set was registered.
    ''' </summary>
    Private Sub ConfigureOfferEditors()
        If FeatureFlags.IsHospitalityMode() Then
            CommerceOffersGroup.Enabled = False
            CommerceOffersGroup.Visible = False

            ' One SiempreValidar restriction is built here and attached only to GiftDeptEditorHos,
            ' the only hospitality editor given a restriction.
            Dim ltObligatorio = New CapaUtil.zClsRestriccion(zModTipos.TipoRes.SiempreValidar)

            FocusManager.Add(OfferTypeOptionHos, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
            ' The third argument follows the value kind: 0D for Unidades, Porcentaje and
            ' PrecioParaTotal editors, FechaMinima for dates, and Nothing for Ninguna editors.
            FocusManager.Add(EveryQtyEditorHos, zModTipos.TipoRes.Unidades, 0D, Nothing)
            FocusManager.Add(GiftQtyEditorHos, zModTipos.TipoRes.Unidades, 0D, Nothing)
            FocusManager.Add(GiftDeptEditorHos, zModTipos.TipoRes.Unidades, 0D, ltObligatorio)
            FocusManager.Add(GiftTextBoxHos, zModTipos.TipoRes.Ninguna, Nothing, Nothing)


            ' The hospitality group is disabled but stays visible, while the commerce group above
            ' is both disabled and hidden.
            Me.GroupBoxOfertasHOS.Enabled = False
            ' Centres the gift group horizontally and places it 220 units down, scaled by
            ' ProporcionHeight. Example: container 600 wide, group 400 wide, ratio 1.5 gives
            ' Floor(200 / 2) = 100 and 220 * 1.5 = 330, so the point is (100, 330).
            GiftOfferGroupHos.Location = New System.Drawing.Point(Math.Floor((Me.GroupBoxOfertasHOS.Width - GiftOfferGroupHos.Width) / 2), _
                                                                  220 * ProporcionHeight())
        Else

            ' In commerce mode the hospitality group is hidden entirely, so none of its editors
            ' are registered or shown.
            Me.GroupBoxOfertasHOS.Enabled = False
            Me.GroupBoxOfertasHOS.Visible = False

            ' Two separate SiempreValidar restriction objects are built, so the gift article
            ' editor and the gift department editor each get their own instance.
            Dim ltObligArticuloRegalo = New CapaUtil.zClsRestriccion(zModTipos.TipoRes.SiempreValidar)
            Dim ltObligDepartamentoRegalo = New CapaUtil.zClsRestriccion(zModTipos.TipoRes.SiempreValidar)

            ' Both offer dates use the FechaCorta kind with CapaUtil.zSQL.FechaMinima() as their
            ' third argument.
            FocusManager.Add(Fecha_Inicial_Oferta, zModTipos.TipoRes.FechaCorta, CapaUtil.zSQL.FechaMinima(), Nothing)
            FocusManager.Add(Fecha_Final_Oferta, zModTipos.TipoRes.FechaCorta, CapaUtil.zSQL.FechaMinima(), Nothing)
            FocusManager.Add(Prefijo_Texto_Oferta, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
            FocusManager.Add(Tipo_Oferta_Activa, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
            FocusManager.Add(Oferta1_Precio, zModTipos.TipoRes.PrecioParaTotal, 0D, Nothing)
            FocusManager.Add(Oferta1_Dto, zModTipos.TipoRes.Porcentaje, 0D, Nothing)
            FocusManager.Add(Oferta2_Cada_x_Uds, zModTipos.TipoRes.Unidades, 0D, Nothing)
            FocusManager.Add(Oferta2_x_Uds_Regalo, zModTipos.TipoRes.Unidades, 0D, Nothing)
            FocusManager.Add(Oferta2_Plu_Regalo, zModTipos.TipoRes.Unidades, 0D, ltObligArticuloRegalo)
            FocusManager.Add(Oferta2_Dep_Regalo, zModTipos.TipoRes.Unidades, 0D, ltObligDepartamentoRegalo)
            FocusManager.Add(Oferta2_Descrip_Regalo, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

            FocusManager.Add(Oferta3_Primeras_x_Uds, zModTipos.TipoRes.Unidades, 0D, Nothing)
            FocusManager.Add(Oferta3_TipoPrecio_Primeras, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
            FocusManager.Add(Oferta3_Precio_Primeras, zModTipos.TipoRes.PrecioParaTotal, 0D, Nothing)
            FocusManager.Add(Oferta3_Siguientes_x_Uds, zModTipos.TipoRes.Unidades, 0D, Nothing)
            FocusManager.Add(Oferta3_Precio_Siguientes, zModTipos.TipoRes.PrecioParaTotal, 0D, Nothing)

            FocusManager.Add(Oferta4_Cada_x_Uds, zModTipos.TipoRes.Unidades, 0D, Nothing)
            FocusManager.Add(Oferta4_Precio, zModTipos.TipoRes.PrecioParaTotal, 0D, Nothing)

            ' Oferta5 repeats the same four editors (from units, to units, price, discount) for
            ' four tiers, numbered 1 to 4.
            FocusManager.Add(Oferta5_Desde_x_Uds_1, zModTipos.TipoRes.Unidades, 0D, Nothing)
            FocusManager.Add(Oferta5_Hasta_x_Uds_1, zModTipos.TipoRes.Unidades, 0D, Nothing)
            FocusManager.Add(Oferta5_Precio_1, zModTipos.TipoRes.PrecioParaTotal, 0D, Nothing)
            FocusManager.Add(Oferta5_Descuento_1, zModTipos.TipoRes.Porcentaje, 0D, Nothing)

            FocusManager.Add(Oferta5_Desde_x_Uds_2, zModTipos.TipoRes.Unidades, 0D, Nothing)
            FocusManager.Add(Oferta5_Hasta_x_Uds_2, zModTipos.TipoRes.Unidades, 0D, Nothing)
            FocusManager.Add(Oferta5_Precio_2, zModTipos.TipoRes.PrecioParaTotal, 0D, Nothing)
            FocusManager.Add(Oferta5_Descuento_2, zModTipos.TipoRes.Porcentaje, 0D, Nothing)

            FocusManager.Add(Oferta5_Desde_x_Uds_3, zModTipos.TipoRes.Unidades, 0D, Nothing)
            FocusManager.Add(Oferta5_Hasta_x_Uds_3, zModTipos.TipoRes.Unidades, 0D, Nothing)
            FocusManager.Add(Oferta5_Precio_3, zModTipos.TipoRes.PrecioParaTotal, 0D, Nothing)
            FocusManager.Add(Oferta5_Descuento_3, zModTipos.TipoRes.Porcentaje, 0D, Nothing)

            FocusManager.Add(Oferta5_Desde_x_Uds_4, zModTipos.TipoRes.Unidades, 0D, Nothing)
            FocusManager.Add(Oferta5_Hasta_x_Uds_4, zModTipos.TipoRes.Unidades, 0D, Nothing)
            FocusManager.Add(Oferta5_Precio_4, zModTipos.TipoRes.PrecioParaTotal, 0D, Nothing)
            FocusManager.Add(Oferta5_Descuento_4, zModTipos.TipoRes.Porcentaje, 0D, Nothing)

            Me.CommerceOffersGroup.Enabled = False

            ' All five commerce subgroups get the same top, 220 * ProporcionHeight(), and are each
            ' centred on CommerceOffersGroup's width, so they share one spot inside it.
            Me.PriceOrDiscountGroup.Location = New System.Drawing.Point(Math.Floor((Me.CommerceOffersGroup.Width - Me.PriceOrDiscountGroup.Width) / 2), _
                                                                         220 * ProporcionHeight())
            Me.GiftOfferGroup.Location = New System.Drawing.Point(Math.Floor((Me.CommerceOffersGroup.Width - Me.GiftOfferGroup.Width) / 2), _
                                                                   220 * ProporcionHeight())
            Me.SecondUnitsGroup.Location = New System.Drawing.Point(Math.Floor((Me.CommerceOffersGroup.Width - Me.SecondUnitsGroup.Width) / 2), _
                                                                     220 * ProporcionHeight())
            Me.SetOfferGroup.Location = New System.Drawing.Point(Math.Floor((Me.CommerceOffersGroup.Width - Me.SetOfferGroup.Width) / 2), _
                                                                  220 * ProporcionHeight())
            Me.GroupBoxOferta5.Location = New System.Drawing.Point(Math.Floor((Me.CommerceOffersGroup.Width - Me.GroupBoxOferta5.Width) / 2), _
                                                                    220 * ProporcionHeight())
        End If

        ' Runs after either branch, so the edit filters cover only the editors that branch
        ' registered.
        FocusManager.AsignarFiltrosEdicion(Me, Nothing, Nothing)
        FocusManager.AsignarModoEdicion(TipoModoMto.Inicial, True)

        ProfileValueLabel.Text = "0"
        ProfileDescriptionLabel.Text = Traduc(21023)

        ' Save and Cancel both start disabled, alongside the Inicial edit mode set above.
        SaveButton.Enabled = False
        CancelButton.Enabled = False

        AllArticlesLabel.BackColor = Color.Lime


        ' Enlazamos el formulario al teclado
        ojyKeyboard.zEnlazarFormularioATeclado(Me)

    End Sub

    ''' <summary>
    ''' Chooses between two sources of profiles. If the article has its own Articulos_Perfil rows,
    ''' those profiles are used. Otherwise, if the article is TPV-saleable, the profiles of its
    ''' sales department are used. The value the dialog leaves in nMarcar decides what happens: 1
    ''' ends without writing, 2 opens a profile picker, 3 writes every listed profile, and any other
    ''' value writes nothing.
    ''' </summary>
    Private Sub PropagateArticleToProfiles()

        Dim oCapa As zTableAdapter
        Dim otAPE_P As CapaDatos.DsPerfilesArticulos.Articulos_PerfilDataTable = New CapaDatos.DsPerfilesArticulos.Articulos_PerfilDataTable
        Dim drAPE_P As CapaDatos.DsPerfilesArticulos.Articulos_PerfilRow

        Dim rAPEP As ProfileLineValidator
        Dim otDP_P As CapaDatos.DsPerfilesArticulos.Departamentos_PerfilesDataTable
        Dim drDP_P As CapaDatos.DsPerfilesArticulos.Departamentos_PerfilesRow
        Dim otDAP_P As CapaDatos.DsPerfilesArticulos.DepartamentosAsociados_PerfilesDataTable
        Dim drDAP_P As CapaDatos.DsPerfilesArticulos.DepartamentosAsociados_PerfilesRow

        Dim nMarcar As Integer = 0

        ' The method stops only when the article is both inactive and TPV-saleable; an inactive
        ' article that is not saleable still goes on.
        If Articulo.Article.Articulo_Inactivo AndAlso Articulo.Article.Es_Articulo_Vendible_TPV Then Exit Sub

        oCapa = New zTableAdapter
        oCapa.Fill(otAPE_P, "*", "Articulos_Perfil", "Cod_Articulo = " & Articulo.Article.Codigo.ToString, "", False, True, "")
        ' When the article has rows of its own, the department path is skipped entirely, even for
        ' a saleable article.
        If otAPE_P.Rows.Count > 0 Then
            'En Articulos_Perfil

            Using oBotones As New ActionButtonsForm
                ' The boolean flags passed here differ from those in the department branch below
                ' in their fourth and fifth positions.
                oBotones.SeleccionarAsignacionPerfil(nMarcar, False, True, False, True, False)
            End Using
            If nMarcar = 1 Then Exit Sub
            ' The validator is created only once the user has chosen something other than 1.
            rAPEP = New ProfileLineValidator(True)

            If nMarcar = 2 Then
                Using oCapaDatos As ProfileSelectionForm = New ProfileSelectionForm
                    Dim dt As DataTable = New DataTable
                    Dim oCapaPerfiles As zTableAdapter = New zTableAdapter
                    Dim listPerfiles() As Decimal
                    Dim Filtro As String = ""

                    ' Builds an OR filter over the profile codes, for example rows for profiles 3
                    ' and 7 give "Codigo = 3 OR Codigo = 7". The Rows.Count check above guarantees
                    ' at least one term.
                    For Each drAPE_P In otAPE_P.Select
                        If Filtro = "" Then
                            Filtro = "Codigo = " & drAPE_P.Perfil.ToString
                        Else
                            Filtro = Filtro & " OR Codigo = " & drAPE_P.Perfil.ToString
                        End If
                    Next

                    oCapaPerfiles.Fill(dt, "*", "Perfiles_Terminal", Filtro, "", False, True, "")
                    ' Returns the chosen profile codes as Decimal, or Nothing, which ends the
                    ' method without writing.
                    listPerfiles = oCapaDatos.CuadroSeleccionPerfil(Traduc(5331), dt)

                    If listPerfiles Is Nothing Then Exit Sub

                    For i As Integer = 0 To listPerfiles.GetUpperBound(0)
                        ' Data is copied and saved only when Leer succeeds for that profile;
                        ' profiles it cannot read are skipped silently.
                        If rAPEP.Leer(listPerfiles(i).ToString) Then
                            rAPEP.CopiarDatosArticulo(Articulo.Article)
                            rAPEP.Grabar(False, True, True, True)
                        End If
                    Next
                End Using

            ElseIf nMarcar = 3 Then
                ' Option 3 writes to every Articulos_Perfil row of the article without showing the
                ' picker.
                For Each drAPE_P In otAPE_P.Select
                    If rAPEP.Leer(drAPE_P.Perfil) Then
                        rAPEP.CopiarDatosArticulo(Articulo.Article)
                        rAPEP.Grabar(False, True, True, True)
                    End If
                Next
            End If

        ElseIf Articulo.Article.Es_Articulo_Vendible_TPV Then
            'En Departamentos_Perfiles , DepartamentosAsociados_Perfiles

            Using oBotones As New ActionButtonsForm
                oBotones.SeleccionarAsignacionPerfil(nMarcar, False, True, True, False, False)
            End Using
            If nMarcar = 1 Then Exit Sub
            rAPEP = New ProfileLineValidator(True)

            otDP_P = New CapaDatos.DsPerfilesArticulos.Departamentos_PerfilesDataTable
            otDAP_P = New CapaDatos.DsPerfilesArticulos.DepartamentosAsociados_PerfilesDataTable
            ' Loads the department profile rows whose Cod_Departamento matches the article's sales
            ' department, and the associated-department rows whose SubDepartamento matches it.
            oCapa.Fill(otDP_P, "*", "Departamentos_Perfiles", "Cod_Departamento = " & Articulo.Article.Cod_Depto_Venta.ToString, "", False, True, "")
            oCapa.Fill(otDAP_P, "*", "DepartamentosAsociados_Perfiles", "SubDepartamento = " & Articulo.Article.Cod_Depto_Venta.ToString, "", False, True, "")

            If nMarcar = 2 Then
                Using oCapaDatos As ProfileSelectionForm = New ProfileSelectionForm
                    Dim dt As DataTable = New DataTable
                    Dim oCapaPerfiles As zTableAdapter = New zTableAdapter
                    Dim listPerfiles() As Decimal
                    Dim Filtro As String = ""

                    ' This Select repeats the filter already used in Fill, so it returns every
                    ' loaded row.
                    For Each drDP_P In otDP_P.Select("Cod_Departamento = " & Articulo.Article.Cod_Depto_Venta.ToString)
                        If Filtro = "" Then
                            Filtro = "Codigo = " & drDP_P.Perfil.ToString
                        Else
                            Filtro = Filtro & " OR Codigo = " & drDP_P.Perfil.ToString
                        End If
                    Next

                    For Each drDAP_P In otDAP_P.Select("SubDepartamento = " & Articulo.Article.Cod_Depto_Venta.ToString)
                        If Filtro = "" Then
                            Filtro = "Codigo = " & drDAP_P.Perfil.ToString
                        Else
                            Filtro = Filtro & " OR Codigo = " & drDAP_P.Perfil.ToString
                        End If
                    Next

                    ' With no profile rows in either table the filter stays empty, so the picker
                    ' is not shown and nothing is written.
                    If Filtro = "" Then Exit Sub

                    oCapaPerfiles.Fill(dt, "*", "Perfiles_Terminal", Filtro, "", False, True, "")
                    listPerfiles = oCapaDatos.CuadroSeleccionPerfil(Traduc(5331), dt)

                    If listPerfiles Is Nothing Then Exit Sub

                    For i As Integer = 0 To listPerfiles.GetUpperBound(0)
                        ' Each chosen profile is written once for each matching row in each table.
                        ' Example: profile 5 with one Departamentos_Perfiles row and one
                        ' DepartamentosAsociados_Perfiles row goes through two Leer,
                        ' CopiarDatosArticulo and Grabar cycles.
                        For Each drDP_P In otDP_P.Select("Perfil = " & listPerfiles(i).ToString)
                            If rAPEP.Leer(listPerfiles(i).ToString) Then
                                ' The department branch passes True as the second CopiarDatosArticulo
                                ' argument; the Articulos_Perfil branch does not.
                                rAPEP.CopiarDatosArticulo(Articulo.Article, True)
                                rAPEP.Grabar(False, True, True, True)
                            End If
                        Next
                        For Each drDAP_P In otDAP_P.Select("Perfil = " & listPerfiles(i).ToString)
                            If rAPEP.Leer(listPerfiles(i).ToString) Then
                                rAPEP.CopiarDatosArticulo(Articulo.Article, True)
                                rAPEP.Grabar(False, True, True, True)
                            End If
                        Next
                    Next
                End Using

            ElseIf nMarcar = 3 Then
                ' Option 3 writes every loaded row of both tables without the picker; if both
                ' tables are empty, nothing is written.
                For Each drDP_P In otDP_P.Select
                    If rAPEP.Leer(drDP_P.Perfil) Then
                        rAPEP.CopiarDatosArticulo(Articulo.Article, True)
                        rAPEP.Grabar(False, True, True, True)
                    End If
                Next
                For Each drDAP_P In otDAP_P.Select
                    If rAPEP.Leer(drDAP_P.Perfil) Then
                        rAPEP.CopiarDatosArticulo(Articulo.Article, True)
                        rAPEP.Grabar(False, True, True, True)
                    End If
                Next
            End If

        End If

    End Sub

End Class
