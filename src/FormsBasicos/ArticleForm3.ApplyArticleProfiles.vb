' Lets the user detach the current article from the terminal profiles it belongs to.
' ApplyArticleProfiles first looks for direct rows in Articulos_Perfil. If there are none and the
' article is sellable at the TPV, it looks instead at profiles assigned to the article's sales
' department through Departamentos_Perfiles or DepartamentosAsociados_Perfiles. In both paths an
' ActionButtonsForm sets Opcion: 1 cancels, 2 lets the user pick profiles in ProfileSelectionForm,
' and 3 applies to every linked profile. Each affected profile is loaded into one shared
' ProfileArticleMaintenance, unlinked from Articulo.Datos and saved.
Partial Class ArticleForm3
    Implements IArticleOfferFormTranslatable

    Private Sub ApplyArticleProfiles()
        Dim TA As New CapaUtil.zTableAdapter
        Dim DTApPerf As New CapaDatos.DsPerfilesArticulos.Articulos_PerfilDataTable
        Dim FilaArtPerfil As CapaDatos.DsPerfilesArticulos.Articulos_PerfilRow
        ' Opcion starts at 0 and is handed to Escribir_Mandamiento; later steps read it back as
        ' the chosen action.
        Dim Opcion As Integer = 0

        ' The block is skipped only when the article is inactive and also sellable at the TPV;
        ' every other combination goes on to the profile lookup.
        If Not Articulo.Datos.Articulo_Inactivo OrElse Not Articulo.Datos.Es_Articulo_Vendible_TPV Then
            'Compruebo si ese articulo esta asociados a algun perfil
            TA.Fill(DTApPerf, "*", "Articulos_Perfil", "Cod_Articulo = " & Articulo.Datos.Codigo.ToString, "", False, True, "")

            ' Direct article links take priority; department-level profiles are only considered
            ' when the article has no Articulos_Perfil rows at all.
            If DTApPerf.Rows.Count > 0 Then
                Dim Mant_DescUnidades As ProfileArticleMaintenance

                Using MndPerfil As New ActionButtonsForm
                    ' The article path calls Escribir_Mandamiento with flags (False, True, False,
                    ' True, False); the department path at 84 uses a different set.
                    MndPerfil.Escribir_Mandamiento(Opcion, False, True, False, True, False)
                End Using

                ' The maintenance object is created for any value other than 1, but only 2 and 3
                ' match a Case below; any other value, such as an unchanged 0, does nothing
                ' further.
                If Opcion <> 1 Then
                    Mant_DescUnidades = New ProfileArticleMaintenance(True)

                    Dim NombresPerfiles As String = ""

                    Dim FilasPerfil As DataRow()
                    Dim i As Integer = 0

                    Select Case Opcion
                        Case 2 'Por Perfiles
                            Using Perfiles As New ProfileSelectionForm
                                Dim ValoresPerfiles() As Decimal
                                Dim DTPT As New DataTable
                                Dim TAPerfiles As New CapaUtil.zTableAdapter

                                'Saco los perfiles asociados a ese articulo
                                FilasPerfil = DTApPerf.Select()

                                'Saco los nombres de los perfiles que tiene ese articulo
                                For i = 0 To FilasPerfil.Length - 1
                                    FilaArtPerfil = FilasPerfil(i)
                                    ' Joins each linked profile into one OR filter, so profiles 5
                                    ' and 8 give "Codigo = 5 OR Codigo = 8". DTApPerf has at least
                                    ' one row here, so the filter is never empty.
                                    If NombresPerfiles = "" Then
                                        NombresPerfiles = "Codigo = " & FilaArtPerfil.Perfil.ToString
                                    Else
                                        NombresPerfiles = NombresPerfiles & " OR " & "Codigo = " & FilaArtPerfil.Perfil.ToString
                                    End If
                                Next

                                'Saco los codigos de los perfiles asociados a ese articulo
                                TAPerfiles.Fill(DTPT, "*", "Perfiles_Terminal", NombresPerfiles, "", False, True, "")
                                ' Elegir_Perfiles receives only the Perfiles_Terminal rows matched
                                ' by that filter and returns the chosen profile codes, or Nothing,
                                ' which the next check treats as nothing to do.
                                ValoresPerfiles = Perfiles.Elegir_Perfiles(Traducs.Traducs.Traduc(5331), DTPT)

                                If Not ValoresPerfiles Is Nothing Then
                                    For i = 0 To ValoresPerfiles.GetUpperBound(0)
                                        ' Each Decimal code is converted to text for Leer, so 5D
                                        ' becomes "5". The unlink and save happen only when Leer
                                        ' reports that the profile was loaded.
                                        If CType(Mant_DescUnidades, CapaUtil.zMantenimiento).Leer(ValoresPerfiles(i).ToString) Then
                                            Mant_DescUnidades.Desvincular_Articulo_Perfil(Articulo.Datos)

                                            ' Every profile is saved right after its own unlink,
                                            ' so the save runs once per profile rather than once
                                            ' for the whole batch.
                                            CType(Mant_DescUnidades, CapaUtil.zMantenimiento).Grabar(False, True, True, True)
                                        End If
                                    Next
                                End If
                            End Using
                        ' Acts on every row of DTApPerf with no selection dialog. Unlike case 2,
                        ' the Perfil column is passed to Leer directly.
                        Case 3 'Para todos
                            FilasPerfil = DTApPerf.Select
                            For Each FilaArtPerfil In FilasPerfil
                                If CType(Mant_DescUnidades, CapaUtil.zMantenimiento).Leer(FilaArtPerfil.Perfil) Then
                                    Mant_DescUnidades.Desvincular_Articulo_Perfil(Articulo.Datos)

                                    CType(Mant_DescUnidades, CapaUtil.zMantenimiento).Grabar(False, True, True, True)
                                End If
                            Next
                    End Select
                End If
            Else
                ' An article that has no direct links and is not sellable at the TPV falls through
                ' with no dialog and no change.
                If Articulo.Datos.Es_Articulo_Vendible_TPV Then
                    Dim MndPerfil As ProfileArticleMaintenance
                    Dim Departamento_Perfiles As CapaDatos.DsPerfilesArticulos.Departamentos_PerfilesDataTable
                    Dim Departamento_Perfil As CapaDatos.DsPerfilesArticulos.Departamentos_PerfilesRow
                    Dim SubDepartamentos_Perfiles As CapaDatos.DsPerfilesArticulos.DepartamentosAsociados_PerfilesDataTable
                    Dim SubDepartamentos_Perfil As CapaDatos.DsPerfilesArticulos.DepartamentosAsociados_PerfilesRow

                    Using Mandamiento As New ActionButtonsForm
                        Mandamiento.Escribir_Mandamiento(Opcion, False, True, True, False, False)
                    End Using

                    If Opcion <> 1 Then
                        Dim NombresPerfiles As String = ""

                        Dim FilasPerfil As DataRow()
                        Dim i As Integer = 0

                        ' Here Desvincular_Articulo_Perfil is called with a second argument of
                        ' True in every case, unlike the one-argument calls in the article path.
                        MndPerfil = New ProfileArticleMaintenance(True)

                        'Comprobamos si tiene perfil para el departamento o para departamento asociado
                        Departamento_Perfiles = New CapaDatos.DsPerfilesArticulos.Departamentos_PerfilesDataTable
                        SubDepartamentos_Perfiles = New CapaDatos.DsPerfilesArticulos.DepartamentosAsociados_PerfilesDataTable

                        ' Both tables are filtered by the article's sales department: one by
                        ' Cod_Departamento and the other by the SubDepartamento column.
                        TA.Fill(Departamento_Perfiles, "*", "Departamentos_Perfiles", "Cod_Departamento = " & Articulo.Datos.Cod_Depto_Venta.ToString, "", False, True, "")
                        TA.Fill(SubDepartamentos_Perfiles, "*", "DepartamentosAsociados_Perfiles", "SubDepartamento = " & Articulo.Datos.Cod_Depto_Venta.ToString, "", False, True, "")

                        Select Case Opcion
                            Case 2 'Por Perfiles
                                Using Perfiles As New ProfileSelectionForm
                                    Dim ValoresPerfiles() As Decimal
                                    Dim DTPT As New DataTable
                                    Dim TAPerfiles As New CapaUtil.zTableAdapter

                                    'Saco los perfiles asociados a ese departamento
                                    FilasPerfil = Departamento_Perfiles.Select("Cod_Departamento = " & Articulo.Datos.Cod_Depto_Venta.ToString)
                                    ' Collects profile codes from the department rows first and
                                    ' then appends those from the associated-department rows into
                                    ' the same OR filter.
                                    For i = 0 To FilasPerfil.Length - 1
                                        Departamento_Perfil = CType(FilasPerfil(i), CapaDatos.DsPerfilesArticulos.Departamentos_PerfilesRow)
                                        If NombresPerfiles = "" Then
                                            NombresPerfiles = "Codigo = " & Departamento_Perfil.Perfil.ToString
                                        Else
                                            NombresPerfiles = NombresPerfiles & " OR " & "Codigo = " & Departamento_Perfil.Perfil.ToString
                                        End If
                                    Next

                                    FilasPerfil = SubDepartamentos_Perfiles.Select("SubDepartamento = " & Articulo.Datos.Cod_Depto_Venta.ToString)
                                    For i = 0 To FilasPerfil.Length - 1
                                        SubDepartamentos_Perfil = CType(FilasPerfil(i), CapaDatos.DsPerfilesArticulos.DepartamentosAsociados_PerfilesRow)
                                        If NombresPerfiles = "" Then
                                            NombresPerfiles = "Codigo = " & SubDepartamentos_Perfil.Perfil.ToString
                                        Else
                                            NombresPerfiles = NombresPerfiles & " OR " & "Codigo = " & SubDepartamentos_Perfil.Perfil.ToString
                                        End If
                                    Next

                                    ' When neither table has a row, the method returns before the
                                    ' Perfiles_Terminal query, which would otherwise run with an
                                    ' empty filter.
                                    If NombresPerfiles = "" Then Exit Sub

                                    'Saco los codigos de los perfiles asociados a ese departamento
                                    TAPerfiles.Fill(DTPT, "*", "Perfiles_Terminal", NombresPerfiles, "", False, True, "")
                                    ' The dialog lists the union of department and
                                    ' associated-department profiles. A code present in both
                                    ' tables appears twice in the filter but only once in the
                                    ' result set.
                                    ValoresPerfiles = Perfiles.Elegir_Perfiles(Traducs.Traducs.Traduc(5331), DTPT)

                                    If Not ValoresPerfiles Is Nothing Then
                                        For i = 0 To ValoresPerfiles.GetUpperBound(0)
                                            'Para el departamento
                                            FilasPerfil = Departamento_Perfiles.Select("Perfil = " & ValoresPerfiles(i).ToString)
                                            ' The loaded table rows only decide how many times the
                                            ' body runs. A profile chosen once but listed in both
                                            ' tables, or in several rows, is read, unlinked and
                                            ' saved once for each matching row.
                                            For Each Departamento_Perfil In FilasPerfil
                                                If CType(MndPerfil, CapaUtil.zMantenimiento).Leer(ValoresPerfiles(i).ToString) Then
                                                    MndPerfil.Desvincular_Articulo_Perfil(Articulo.Datos, True)
                                                    CType(MndPerfil, CapaUtil.zMantenimiento).Grabar(False, True, True, True)
                                                End If
                                            Next

                                            'Para los subdepartamentos
                                            FilasPerfil = SubDepartamentos_Perfiles.Select("Perfil = " & ValoresPerfiles(i).ToString)
                                            ' Same as the loop above, but over
                                            ' associated-department rows whose Perfil equals the
                                            ' chosen code. It reuses the same MndPerfil instance,
                                            ' which Leer reloads on each pass.
                                            For Each SubDepartamentos_Perfil In FilasPerfil
                                                If CType(MndPerfil, CapaUtil.zMantenimiento).Leer(ValoresPerfiles(i).ToString) Then
                                                    MndPerfil.Desvincular_Articulo_Perfil(Articulo.Datos, True)
                                                    CType(MndPerfil, CapaUtil.zMantenimiento).Grabar(False, True, True, True)
                                                End If
                                            Next
                                        Next
                                    End If
                                End Using
                            ' Case 3 skips the dialog and walks every loaded row of both
                            ' department tables. If both are empty, both loops are empty and
                            ' nothing is saved.
                            Case 3 'Para Todos
                                FilasPerfil = Departamento_Perfiles.Select()
                                For Each Departamento_Perfil In FilasPerfil
                                    If CType(MndPerfil, CapaUtil.zMantenimiento).Leer(Departamento_Perfil.Perfil) Then
                                        MndPerfil.Desvincular_Articulo_Perfil(Articulo.Datos, True)
                                        CType(MndPerfil, CapaUtil.zMantenimiento).Grabar(False, True, True, True)
                                    End If
                                Next

                                ' Associated-department profiles are handled after the direct
                                ' department ones. A profile present in both is processed twice,
                                ' once in each loop.
                                FilasPerfil = SubDepartamentos_Perfiles.Select()
                                For Each SubDepartamentos_Perfil In FilasPerfil
                                    If CType(MndPerfil, CapaUtil.zMantenimiento).Leer(SubDepartamentos_Perfil.Perfil) Then
                                        MndPerfil.Desvincular_Articulo_Perfil(Articulo.Datos, True)
                                        CType(MndPerfil, CapaUtil.zMantenimiento).Grabar(False, True, True, True)
                                    End If
                                Next
                        End Select
                    End If
                End If
            End If
        End If
    End Sub

End Class
