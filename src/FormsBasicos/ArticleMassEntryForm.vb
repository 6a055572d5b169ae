' Lets the user type many new articles into a grid and creates them all in one pass, optionally
' copying each one into article profiles. DibujarGrid sets the captions, order, widths and input
' limits of the grid columns, and hides option checkboxes that do not apply in the Pocket or TPV2
' modes. Grabar then walks the grid rows and builds each missing article from its row plus the
' shared checkboxes. It saves that article and pushes it to profiles in the mode the user picks.
' Codes come either from each row or from PedirCodigoAutomatico. Cargar_Datos empties the grid
' once a run finishes without stopping early.
Imports System.Windows.Forms
Imports CapaRecursos
Imports CapaUtil
Imports CapaDatos
Imports CapaDatosProcesos
Imports Infragistics
Imports Infragistics.Win.UltraWinGrid
Imports Traducs.Traducs
Imports CapaRecursos.BotonNaranja

Public Class ArticleMassEntryForm
    Private FocusHelper As CapaUtil.zClsFoco
    Private WithEvents BD As CapaDatosProcesos.DsEntradaMasivaArticulos.ArticulosDataTable
    Dim PisadoExcel As String
    Dim Excel As Boolean
    ''' <summary>
    ''' Pocket and TPV2 are mode flags that DibujarGrid reads to hide the Imp_Aux column and the
    ''' option checkboxes those modes do not use.
    ''' </summary>
    Dim Pocket As Boolean
    Dim TPV2 As Boolean
    Dim PvpExcel As Decimal
    ''' <summary>
    ''' When True, Grabar ignores the Codigo typed in each row and asks PedirCodigoAutomatico for a
    ''' fresh code for every row.
    ''' </summary>
    Dim SolicitaCodigoAutomatico As Boolean

    ''' <summary>
    ''' Only changes how the grid and checkboxes look; the data in ArticlesDataSet is not touched
    ''' here.
    ''' </summary>
    Private Sub DibujarGrid()
        With ArticlesGrid.DisplayLayout.Bands(0)
            .Columns("Codigo").Header.Caption = Traduc(1)
            .Columns("Descripcion").Header.Caption = Traduc(51)
            .Columns("Departamento").Header.Caption = Traduc(8791)
            .Columns("Desc_Departamento").Header.Caption = Traduc(1425)
            .Columns("PVP1").Header.Caption = Traduc(2837) + " 1"
            .Columns("PVP2").Header.Caption = Traduc(2837) + " 2"
            .Columns("PVP3").Header.Caption = Traduc(2837) + " 3"
            .Columns("PVP4").Header.Caption = Traduc(2837) + " 4"
            .Columns("PVP5").Header.Caption = Traduc(2837) + " 5"
            .Columns("Dto1").Header.Caption = String.Format(Traduc(22879), "1")
            .Columns("Dto2").Header.Caption = String.Format(Traduc(22879), "2")
            .Columns("Dto3").Header.Caption = String.Format(Traduc(22879), "3")
            .Columns("Dto4").Header.Caption = String.Format(Traduc(22879), "4")
            .Columns("Dto5").Header.Caption = String.Format(Traduc(22879), "5")
            .Columns("Codigo_Iva").Header.Caption = AppState.GeneralParams.Nombre_Impuesto_Corto
            .Columns("Porcen_Iva").Header.Caption = "%" + AppState.GeneralParams.Nombre_Impuesto_Corto
            .Columns("Desc_Graf_Lin1").Header.Caption = Traduc(15478) + " 1"
            .Columns("Desc_Graf_Lin2").Header.Caption = Traduc(15478) + " 2"
            .Columns("Desc_Graf_Lin3").Header.Caption = Traduc(15478) + " 3"
            .Columns("Imp_Aux").Header.Caption = Traduc(15479)
            .Columns("Coste_Manual").Header.Caption = Traduc(10574)
            .Columns("Importe_Coste").Header.Caption = Traduc(15480)

            ' Positions interleave each price with its discount (PVP1, Dto1, PVP2, Dto2 …), so the
            ' five price levels read as pairs after the department columns.
            .Columns("Codigo").Header.VisiblePosition = 0
            .Columns("Descripcion").Header.VisiblePosition = 1
            .Columns("Departamento").Header.VisiblePosition = 2
            .Columns("Desc_Departamento").Header.VisiblePosition = 3
            .Columns("PVP1").Header.VisiblePosition = 4
            .Columns("Dto1").Header.VisiblePosition = 5
            .Columns("PVP2").Header.VisiblePosition = 6
            .Columns("Dto2").Header.VisiblePosition = 7
            .Columns("PVP3").Header.VisiblePosition = 8
            .Columns("Dto3").Header.VisiblePosition = 9
            .Columns("PVP4").Header.VisiblePosition = 10
            .Columns("Dto4").Header.VisiblePosition = 11
            .Columns("PVP5").Header.VisiblePosition = 12
            .Columns("Dto5").Header.VisiblePosition = 13
            .Columns("Codigo_Iva").Header.VisiblePosition = 14
            .Columns("Porcen_Iva").Header.VisiblePosition = 15
            .Columns("Desc_Graf_Lin1").Header.VisiblePosition = 16
            .Columns("Desc_Graf_Lin2").Header.VisiblePosition = 17
            .Columns("Desc_Graf_Lin3").Header.VisiblePosition = 18
            .Columns("Imp_Aux").Header.VisiblePosition = 19
            .Columns("Coste_Manual").Header.VisiblePosition = 20
            .Columns("Importe_Coste").Header.VisiblePosition = 21

            .Columns("Codigo").Width = 100
            .Columns("Descripcion").Width = 250
            .Columns("Departamento").Width = 50
            .Columns("Desc_Departamento").Width = 150
            .Columns("PVP1").Width = 60
            .Columns("PVP2").Width = 60
            .Columns("PVP3").Width = 60
            .Columns("PVP4").Width = 60
            .Columns("PVP5").Width = 60
            .Columns("Codigo_Iva").Width = 60
            .Columns("Porcen_Iva").Width = 60
            .Columns("Desc_Graf_Lin1").Width = 100
            .Columns("Desc_Graf_Lin2").Width = 100
            .Columns("Desc_Graf_Lin3").Width = 100
            .Columns("Imp_Aux").Width = 120
            ' Imp_Aux input is capped at 25 characters and forced to upper case as the user types.
            .Columns("Imp_Aux").MaxLength = 25
            .Columns("Imp_Aux").CharacterCasing = CharacterCasing.Upper
            .Columns("Coste_Manual").Width = 80
            .Columns("Importe_Coste").Width = 80
            .Columns("Dto1").Width = 50
            .Columns("Dto2").Width = 50
            .Columns("Dto3").Width = 50
            .Columns("Dto4").Width = 50
            .Columns("Dto5").Width = 50
            ' These limits stop input at the grid: 40 characters for the description, 7 for each
            ' graphic line.
            .Columns("Descripcion").MaxLength = 40
            .Columns("Desc_Graf_Lin1").MaxLength = 7
            .Columns("Desc_Graf_Lin2").MaxLength = 7
            .Columns("Desc_Graf_Lin3").MaxLength = 7

            ' The two columns that pair with Departamento and Codigo_Iva get a yellow background
            ' to set them apart from the typed columns.
            .Columns("Desc_Departamento").CellAppearance.BackColor = Color.LightYellow
            .Columns("Porcen_Iva").CellAppearance.BackColor = Color.LightYellow

            If TPV2 = True OrElse Pocket = True Then
                .Columns("Imp_Aux").Hidden = True
            End If

        End With
        ' Unchecking as well as hiding matters because Grabar copies every checkbox's Checked
        ' value into each article, whether the box is visible or not.
        If FeatureFlags.ControlEdadActivo() = False Then
            SuitableForMinorsCheck.Visible = False
            SuitableForMinorsCheck.Checked = False
        End If
        ' In Pocket mode five options are hidden and forced off, so none of them reaches the saved
        ' articles.
        If Pocket = True Then
            NoWarningZeroCheck.Visible = False
            MenuDishCheck.Visible = False
            WarnOnPriceChangeCheck.Visible = False
            TwoForOneCheck.Visible = False
            NoInvitationSaleCheck.Visible = False
            NoWarningZeroCheck.Checked = False
            MenuDishCheck.Checked = False
            WarnOnPriceChangeCheck.Checked = False
            TwoForOneCheck.Checked = False
            NoInvitationSaleCheck.Checked = False
        End If
        ' TPV2 hides the same options as Pocket plus WeightItemCheck, and forces all six off.
        If TPV2 = True Then
            WeightItemCheck.Visible = False
            NoWarningZeroCheck.Visible = False
            WarnOnPriceChangeCheck.Visible = False
            TwoForOneCheck.Visible = False
            MenuDishCheck.Visible = False
            NoInvitationSaleCheck.Visible = False
            WeightItemCheck.Checked = False
            NoWarningZeroCheck.Checked = False
            WarnOnPriceChangeCheck.Checked = False
            TwoForOneCheck.Checked = False
            MenuDishCheck.Checked = False
            NoInvitationSaleCheck.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Creates an article for each grid row whose code does not exist yet, then copies the article
    ''' into profiles according to the user's choice. Existing codes are not rewritten, but the
    ''' profile steps still run for them.
    ''' </summary>
    Private Sub Grabar()
        Dim Art As ArticuloMantenimiento = New ArticuloMantenimiento(False, False, False, False, False, False, False, False, False, False, False)
        Dim row As DsEntradaMasivaArticulos.ArticulosRow
        Dim hayalguno As Integer = 0
        Dim i As Integer
        Dim cTableAdapter As CapaUtil.zTableAdapter = New CapaUtil.zTableAdapter
        Dim cTablePerfil As CapaUtil.zTableAdapter = New CapaUtil.zTableAdapter
        Dim PerfilesArticulos As ProfileLineValidator
        Dim DepartamentosPerfil As CapaDatos.DsPerfilesArticulos.Departamentos_PerfilesRow = Nothing
        Dim DepartamentosAsociadosPerfil As CapaDatos.DsPerfilesArticulos.DepartamentosAsociados_PerfilesRow = Nothing
        Dim rowperfileterminal As DataRow()
        Dim tableperfileterminal As DataTable = New DataTable
        Dim numerofilas As Integer
        Dim perfileterminal() As Decimal = Nothing
        Dim PvpManual As Decimal

        ' Answering No leaves everything as it was; the second button is the default.
        If CapaUtil.zInterCU.MessageBoxQuestion(Traduc(15481), MessageBoxDefaultButton.Button2, CapaUtil.zMsgBox.EstiloBasico.Normal, 0, False) = DialogResult.No Then Exit Sub

        ' After this dialog, hayalguno selects the profile mode. 2 means profiles picked by the
        ' user, 3 means profiles found through department links, and any other value means no
        ' profile copying.
        Using Frm As New ActionButtonsForm
            Frm.SeleccionarAsignacionPerfil(hayalguno, False, True, True, False, False)
        End Using

        ' If the user picks no terminal profile, the mode drops to 1. This keeps the per-profile
        ' loop below from reading GetUpperBound on a Nothing array.
        If hayalguno = 2 Then
            cTableAdapter.Fill(tableperfileterminal, "*", "Perfiles_Terminal", "", "", False, True, "")
            Using Frm As New ProfileSelectionForm
                perfileterminal = Frm.CuadroSeleccionPerfil(Traduc(5331), tableperfileterminal)
                If perfileterminal Is Nothing Then
                    hayalguno = 1
                End If
            End Using
        End If

        PerfilesArticulos = New ProfileLineValidator(True)

        Dim DepartamentosPerfiles As CapaDatos.DsPerfilesArticulos.Departamentos_PerfilesDataTable = New CapaDatos.DsPerfilesArticulos.Departamentos_PerfilesDataTable
        Dim DepartamentosAsociadosPerfiles As CapaDatos.DsPerfilesArticulos.DepartamentosAsociados_PerfilesDataTable = New CapaDatos.DsPerfilesArticulos.DepartamentosAsociados_PerfilesDataTable

        ' The department–profile link tables are filled only for modes 2 and 3. Otherwise they
        ' stay empty and no later Select could match anyway.
        If hayalguno > 1 Then
            cTablePerfil.Fill(DepartamentosPerfiles, "*", "Departamentos_Perfiles", "", "", False, True, "")
            cTablePerfil.Fill(DepartamentosAsociadosPerfiles, "*", "DepartamentosAsociados_Perfiles", "", "", False, True, "")
        End If

        Dim SplashEspere1 As New CapaUtil.SplashEspere

        SplashEspere1.zMostrar()

        ' Select() returns an array of the table's current rows, and every row goes through the
        ' same steps.
        For Each row In ArticlesDataSet.Articulos.Select
            ' PvpManual holds the article code, not a price. Each row gets its own automatic code
            ' when SolicitaCodigoAutomatico is set.
            If SolicitaCodigoAutomatico = True Then
                If PedirCodigoAutomatico(PvpManual) = False Then
                    ' When no automatic code is left, the run stops here. Rows handled before this
                    ' one stay saved, and the grid keeps all rows because Cargar_Datos is not
                    ' reached.
                    CapaUtil.zInterCU.MessageBoxOk(String.Format(Traduc(21144), 9999999999999L), MessageBoxIcon.Exclamation, CapaUtil.zMsgBox.EstiloBasico.Normal, 0, False)
                    SplashEspere1.zOcultar()
                    Exit Sub
                End If
            Else
                PvpManual = row.Codigo
            End If

            ' Only a code that Leer cannot find becomes a new article. An existing code keeps its
            ' stored data, and the row's values are ignored.
            If Art.Leer(PvpManual) = False Then

                ' Art is one object reused across all rows, so these options are set again before
                ' each new article.
                Art.MostrarMensajesError = False : Art.RecalcularCodigoBarras = True

                Art.NuevoConBloqueo(PvpManual)

                ' The row's single description fills the main, ticket, display and kitchen
                ' descriptions alike.
                Art.Article.Es_Articulo_Vendible_TPV = True
                Art.Article.Descripcion = row.Descripcion
                Art.Article.Cod_Depto_Venta = row.Departamento
                Art.Article.Descripcion_Ticket = row.Descripcion
                Art.Article.Descripcion_Display = row.Descripcion
                Art.Article.Descripcion_Cocina = row.Descripcion
                Art.Article.PVP1 = row.PVP1
                Art.Article.PVP2 = row.PVP2
                Art.Article.PVP3 = row.PVP3
                Art.Article.PVP4 = row.PVP4
                Art.Article.PVP5 = row.PVP5
                Art.Article.Dto1 = row.Dto1
                Art.Article.Dto2 = row.Dto2
                Art.Article.Dto3 = row.Dto3
                Art.Article.Dto4 = row.Dto4
                Art.Article.Dto5 = row.Dto5
                Art.Article.Codigo_IVA_Venta = row.Codigo_Iva
                Art.Article.Descripcion_Graf_Lin_1 = row.Desc_Graf_Lin1
                Art.Article.Descripcion_Graf_Lin_2 = row.Desc_Graf_Lin2
                Art.Article.Descripcion_Graf_Lin_3 = row.Desc_Graf_Lin3
                Art.Article.Impresora_Aux = row.Imp_Aux
                Art.Article.Activar_Coste_Manual_En_Ventas = row.Coste_Manual
                Art.Article.Coste_Manual = row.Importe_Coste
                ' Every flag from here on comes from the shared checkboxes, so all articles saved
                ' in one run get the same settings.
                Art.Article.Es_Confirmacion_Precio = PriceConfirmationCheck.Checked
                Art.Article.Es_Peso = WeightItemCheck.Checked
                Art.Article.Es_Comisionable = CommissionableCheck.Checked
                Art.Article.Es_Descripcion_Libre = FreeDescriptionCheck.Checked
                Art.Article.Es_No_Imprimir_Ticket_Si_Cero = NoPrintZeroCheck.Checked
                Art.Article.Es_No_Avisar_Si_Precio_O_Uds_Cero = NoWarningZeroCheck.Checked
                Art.Article.Es_Avisar_Modific_Precio_Peso = WarnOnPriceChangeCheck.Checked
                Art.Article.Es_Articulo_Dos_Por_Uno = TwoForOneCheck.Checked
                Art.Article.Es_PlatoDeMenu = MenuDishCheck.Checked
                Art.Article.Precio_Modificable = PriceEditableCheck.Checked
                Art.Article.NO_VenderComoInvitacion = NoInvitationSaleCheck.Checked
                Art.Article.Articulo_Apto_Menores = SuitableForMinorsCheck.Checked
                ' Department colours are inherited only when the general option is on and a
                ' department code above zero is set. If that department cannot be read, the
                ' article keeps the colours it already has.
                If AppState.GeneralParams.EnPlus_HeredarColorDepar = True Then
                    If Art.Article.Cod_Depto_Venta > 0 Then
                        Dim Dep As New DepartmentLookup(False, False)

                        If Dep.Leer(Art.Article.Cod_Depto_Venta) = True Then
                            Art.Article.Color_Fondo = Dep.CurrentRow.Color_Fondo
                            Art.Article.Color_Letra = Dep.CurrentRow.Color_Letra
                        End If
                    End If
                End If

                Art.RellenaNulosCabecera()
                Art.Grabar(False, True, True, True)
            End If

            ' Example: the user picks profiles 3 and 7, and the article's department is 12. The
            ' filters become "Perfil = 3 AND Cod_Departamento = 12", then the same with 7, and
            ' each matching link row causes one write of the article into that profile.
            If hayalguno = 2 Then
                For i = 0 To perfileterminal.GetUpperBound(0)
                    rowperfileterminal = DepartamentosPerfiles.Select("Perfil = " & perfileterminal(i).ToString & " AND Cod_Departamento = " & Art.Article.Cod_Depto_Venta)

                    ' The cast row is not read further; the number of matching links only decides
                    ' how many times the profile is read, filled and saved.
                    For numerofilas = 0 To rowperfileterminal.Length - 1
                        DepartamentosPerfil = CType(rowperfileterminal(numerofilas), CapaDatos.DsPerfilesArticulos.Departamentos_PerfilesRow)

                        If PerfilesArticulos.Leer(perfileterminal(i).ToString) Then
                            PerfilesArticulos.CopiarDatosArticulo(Art.Article, True)
                            PerfilesArticulos.Grabar(False, True, True, True)
                        End If
                    Next

                    ' Profiles where the article's department appears as an associated
                    ' SubDepartamento receive the article the same way.
                    rowperfileterminal = DepartamentosAsociadosPerfiles.Select("Perfil = " & perfileterminal(i).ToString & " AND SubDepartamento = " & Art.Article.Cod_Depto_Venta)

                    For numerofilas = 0 To rowperfileterminal.Length - 1
                        DepartamentosAsociadosPerfil = CType(rowperfileterminal(numerofilas), CapaDatos.DsPerfilesArticulos.DepartamentosAsociados_PerfilesRow)

                        If PerfilesArticulos.Leer(perfileterminal(i).ToString) Then
                            PerfilesArticulos.CopiarDatosArticulo(Art.Article, True)
                            PerfilesArticulos.Grabar(False, True, True, True)
                        End If
                    Next

                Next

            End If

            ' Mode 3 needs no user selection. Every profile linked to the article's department,
            ' directly or as a SubDepartamento, is read by the Perfil stored in the link row and
            ' receives the article.
            If hayalguno = 3 Then
                rowperfileterminal = DepartamentosPerfiles.Select("Cod_Departamento = " & Art.Article.Cod_Depto_Venta)

                For numerofilas = 0 To rowperfileterminal.Length - 1
                    DepartamentosPerfil = CType(rowperfileterminal(numerofilas), CapaDatos.DsPerfilesArticulos.Departamentos_PerfilesRow)

                    If PerfilesArticulos.Leer(DepartamentosPerfil.Perfil) Then
                        PerfilesArticulos.CopiarDatosArticulo(Art.Article, True)
                        PerfilesArticulos.Grabar(False, True, True, True)
                    End If
                Next

                rowperfileterminal = DepartamentosAsociadosPerfiles.Select("SubDepartamento = " & Art.Article.Cod_Depto_Venta)

                For numerofilas = 0 To rowperfileterminal.Length - 1
                    DepartamentosAsociadosPerfil = CType(rowperfileterminal(numerofilas), CapaDatos.DsPerfilesArticulos.DepartamentosAsociados_PerfilesRow)

                    If PerfilesArticulos.Leer(DepartamentosAsociadosPerfil.Perfil) Then
                        PerfilesArticulos.CopiarDatosArticulo(Art.Article, True)
                        PerfilesArticulos.Grabar(False, True, True, True)
                    End If
                Next
            End If

        Next
        ' Reached only after all rows were handled. The grid is then cleared for a new batch.
        SplashEspere1.zOcultar()
        Call Cargar_Datos()
    End Sub

    ''' <summary>
    ''' The next automatic article code (one above the highest); False when none is left.
    ''' </summary>
    Private Function PedirCodigoAutomatico(ByRef pCodigo As Decimal) As Boolean
        ' The returned object carries both the code and a success flag. pCodigo is written even on
        ' failure, so callers must check the return value before using it.
        Dim fCodigo As ToggleState = ArticleSynchronizer.GenerateAutomaticCode()
        pCodigo = fCodigo.Code
        Return fCodigo.Success
    End Function

    ''' <summary>
    ''' Starts a new entry: the saved rows leave the grid.
    ''' </summary>
    Private Sub Cargar_Datos()
        ' Clearing drops every row, including rows whose codes already existed and were skipped by
        ' Grabar.
        ArticlesDataSet.Articulos.Clear()
    End Sub
End Class
