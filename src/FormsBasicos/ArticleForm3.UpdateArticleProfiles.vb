' After an article record is saved, copies the article's data into the terminal profiles linked to
' it. The links come from the article's own Articulos_Perfil rows. When there are none and the
' article is flagged Es_Articulo_Vendible_TPV, they come instead from the profiles of its sales
' department in Departamentos_Perfiles and DepartamentosAsociados_Perfiles. A button form returns
' a mode: mode 2 shows a picker limited to the linked profiles, and mode 3 takes them all. Each
' chosen profile is loaded into one shared ProfileLineValidator, given the article data and saved.
Partial Class ArticleForm3
    Implements IDesignedForm

    ''' <summary>
    ''' Runs on cfg_DespuesDeGrabarRegistro, so the values copied into profiles are those of the
    ''' record just saved. It ends early, with nothing saved, when the picker returns Nothing or
    ''' when no department profile is found.
    ''' </summary>
    Private Sub UpdateArticleProfiles() Handles Me.cfg_DespuesDeGrabarRegistro
        Dim drPerfil As CapaDatos.DsPerfilesArticulos.Articulos_PerfilRow
        Dim dt As New CapaDatos.DsPerfilesArticulos.Articulos_PerfilDataTable
        Dim bpMantenimiento As Integer

        ' SeleccionarAsignacionPerfil sets this mode. From the branches below: 1 changes nothing, 2 lets the user pick
        ' profiles, and 3 updates every linked profile. Any other value, including 0, applies
        ' nothing.
        bpMantenimiento = 0
        ' Work is skipped only when the article is both inactive and flagged
        ' Es_Articulo_Vendible_TPV; an active article, or one without that flag, goes on.
        If Articulo.Article.Articulo_Inactivo = False _
            OrElse Articulo.Article.Es_Articulo_Vendible_TPV = False Then

            Dim ta As New CapaUtil.zTableAdapter
            ' The filter is a plain text condition built from the article code, so code 120 gives
            ' "Cod_Articulo = 120".
            ta.Fill(dt, "*", "Articulos_Perfil", "Cod_Articulo = " & Articulo.Article.Codigo.ToString, , False)

            ' Direct article links take priority; the department route in the ElseIf below is
            ' tried only when this table is empty.
            If dt.Rows.Count > 0 Then

                Using frmPreguntar As New ActionButtonsForm
                    ' The form is disposed before the mode is tested, so the mode must come back
                    ' through bpMantenimiento.
                    frmPreguntar.SeleccionarAsignacionPerfil(bpMantenimiento, False, True, False, True, False)
                End Using

                If bpMantenimiento <> 1 Then

                    ' One validator is reused for every profile, and each Leer reloads it before
                    ' the copy and save; a profile whose Leer returns False is skipped.
                    Dim zmPerfil As New ProfileLineValidator(True)

                    If bpMantenimiento = 2 Then

                        Using frmSelecPerfiles As New ProfileSelectionForm

                            Dim dtTemp As New DataTable
                            Dim taT As New CapaUtil.zTableAdapter
                            Dim strDatos As String = ""
                            Dim Perfiles() As Decimal
                            Dim i As Integer
                            Dim aSelect() As DataRow


                            ' Builds an OR filter of the linked profile codes: profiles 4 and 9
                            ' give "Codigo = 4 OR Codigo = 9". dt has at least one row here, so
                            ' the filter is never empty.
                            aSelect = dt.Select
                            For i = 0 To aSelect.Length - 1
                                drPerfil = aSelect(i)
                                If strDatos = "" Then
                                    strDatos = "Codigo = " & drPerfil.Perfil.ToString
                                Else
                                    strDatos = strDatos & " OR Codigo = " & drPerfil.Perfil.ToString
                                End If
                            Next
                            taT.Fill(dtTemp, "*", "Perfiles_Terminal", strDatos, , False)


                            ' The picker offers only the Perfiles_Terminal rows matched by that
                            ' filter.
                            Perfiles = frmSelecPerfiles.CuadroSeleccionPerfil(Traducs.Traducs.Traduc(5331), dtTemp)

                            ' A Nothing result ends the whole handler, so no profile is updated;
                            ' otherwise each returned code is loaded and saved.
                            If Perfiles Is Nothing Then Exit Sub
                            For i = 0 To Perfiles.GetUpperBound(0)

                                If zmPerfil.Leer(Perfiles(i).ToString) = True Then
                                    zmPerfil.CopiarDatosArticulo(Articulo.Article)
                                    zmPerfil.Grabar(, True)
                                End If

                            Next

                        End Using

                    ElseIf bpMantenimiento = 3 Then
                        Dim aSelect() As DataRow


                        ' Mode 3 skips the picker and updates every profile row linked to the
                        ' article.
                        aSelect = dt.Select
                        For i = 0 To aSelect.Length - 1
                            drPerfil = aSelect(i)
                            If zmPerfil.Leer(drPerfil.Perfil) = True Then
                                zmPerfil.CopiarDatosArticulo(Articulo.Article)
                                zmPerfil.Grabar(, True)
                            End If

                        Next
                    End If

                End If

            ElseIf Articulo.Article.Es_Articulo_Vendible_TPV = True Then

                Using frmPreguntar As New ActionButtonsForm
                    ' This branch asks with different SeleccionarAsignacionPerfil options from the article branch.
                    frmPreguntar.SeleccionarAsignacionPerfil(bpMantenimiento, False, True, True, False, False)
                End Using

                If bpMantenimiento <> 1 Then

                    Dim zmPerfil As New ProfileLineValidator(True)
                    Dim dtDepto As New CapaDatos.DsPerfilesArticulos.Departamentos_PerfilesDataTable
                    Dim drDepto As CapaDatos.DsPerfilesArticulos.Departamentos_PerfilesRow
                    Dim dtSubDepto As New CapaDatos.DsPerfilesArticulos.DepartamentosAsociados_PerfilesDataTable
                    Dim drSubDepto As CapaDatos.DsPerfilesArticulos.DepartamentosAsociados_PerfilesRow
                    ' Both tables are filtered by the article's sales department, as
                    ' Cod_Departamento in one and as SubDepartamento in the other. ta is the
                    ' adapter created for the article lookup above.
                    ta.Fill(dtDepto, "*", "Departamentos_Perfiles", "Cod_Departamento = " & Articulo.Article.Cod_Depto_Venta.ToString, , False)
                    ta.Fill(dtSubDepto, "*", "DepartamentosAsociados_Perfiles", "SubDepartamento = " & Articulo.Article.Cod_Depto_Venta.ToString, , False)

                    If bpMantenimiento = 2 Then

                        Using frmSelecPerfiles As New ProfileSelectionForm

                            Dim dtTemp As New DataTable
                            Dim taT As New CapaUtil.zTableAdapter
                            Dim strDatos As String = ""
                            Dim Perfiles() As Decimal
                            Dim i As Integer
                            Dim aSelect() As DataRow


                            ' Codes from both department tables go into one OR filter, department
                            ' rows first and then associated rows.
                            aSelect = dtDepto.Select("Cod_Departamento = " & Articulo.Article.Cod_Depto_Venta.ToString)
                            For i = 0 To aSelect.Length - 1
                                drDepto = aSelect(i)
                                If strDatos = "" Then
                                    strDatos = "Codigo = " & drDepto.Perfil.ToString
                                Else
                                    strDatos = strDatos & " OR Codigo = " & drDepto.Perfil.ToString
                                End If
                            Next

                            aSelect = dtSubDepto.Select("SubDepartamento = " & Articulo.Article.Cod_Depto_Venta.ToString)
                            For i = 0 To aSelect.Length - 1
                                drSubDepto = aSelect(i)
                                If strDatos = "" Then
                                    strDatos = "Codigo = " & drSubDepto.Perfil.ToString
                                Else
                                    strDatos = strDatos & " OR Codigo = " & drSubDepto.Perfil.ToString
                                End If
                            Next

                            ' Unlike the article branch, both tables may be empty here; with no
                            ' filter there is no picker and nothing to update.
                            If strDatos = "" Then Exit Sub

                            taT.Fill(dtTemp, "*", "Perfiles_Terminal", strDatos, , False)


                            Perfiles = frmSelecPerfiles.CuadroSeleccionPerfil(Traducs.Traducs.Traduc(5331), dtTemp)

                            If Perfiles Is Nothing Then Exit Sub
                            For i = 0 To Perfiles.GetUpperBound(0)
                                ' A chosen profile is applied once per matching row. For example,
                                ' profile 7 listed once in each table is loaded, copied and saved
                                ' twice.
                                aSelect = dtDepto.Select("Perfil = " & Perfiles(i).ToString)
                                For k = 0 To aSelect.Length - 1
                                    drDepto = aSelect(k)
                                    If zmPerfil.Leer(Perfiles(i).ToString) = True Then
                                        ' The department branch always passes True as the second
                                        ' CopiarDatosArticulo argument, while the article branch leaves
                                        ' it out.
                                        zmPerfil.CopiarDatosArticulo(Articulo.Article, True)
                                        zmPerfil.Grabar(, True)
                                    End If
                                Next

                                aSelect = dtSubDepto.Select("Perfil = " & Perfiles(i).ToString)
                                For k = 0 To aSelect.Length - 1
                                    drSubDepto = aSelect(k)
                                    If zmPerfil.Leer(Perfiles(i).ToString) = True Then
                                        zmPerfil.CopiarDatosArticulo(Articulo.Article, True)
                                        zmPerfil.Grabar(, True)
                                    End If
                                Next
                            Next

                        End Using

                    ElseIf bpMantenimiento = 3 Then
                        Dim aSelect() As DataRow

                        ' Mode 3 walks every row of both department tables, so a profile found in
                        ' both is also saved more than once.
                        aSelect = dtDepto.Select
                        For i = 0 To aSelect.Length - 1
                            drDepto = aSelect(i)
                            If zmPerfil.Leer(drDepto.Perfil) = True Then
                                zmPerfil.CopiarDatosArticulo(Articulo.Article, True)
                                zmPerfil.Grabar(, True)
                            End If

                        Next

                        aSelect = dtSubDepto.Select
                        For i = 0 To aSelect.Length - 1
                            drSubDepto = aSelect(i)
                            If zmPerfil.Leer(drSubDepto.Perfil) = True Then
                                zmPerfil.CopiarDatosArticulo(Articulo.Article, True)
                                zmPerfil.Grabar(, True)
                            End If

                        Next
                    End If

                End If
            End If
        End If

    End Sub


End Class
