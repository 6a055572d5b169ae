' Exports sales data for the current user and company, driven by a sales profile, a terminal
' range, dates and a target path. On load the form applies the base layout and translation, checks
' that the user has a row in TB_UsuGesEmp and sets p if so, checks the point-of-sale configuration
' for the current profile, and clears the inputs. The profile button opens a search over the
' company's profiles and writes the chosen code into ProfileCodeValue. It then attaches tx_lbl,
' which validates later edits of that code and stores it. Changing the start date rebuilds the
' export file name from the terminal range, and the export button runs EXP_delimitado and reports
' its result.
Imports CapaRecursos
Imports CapaDatos
Imports CapaUtil.clases

Public Class SalesExportForm
    Inherits CapaUtil.FormBaseVisualConPie

    ''' <summary>
    ''' Profile code used by CargarConfiguracion; it stays 0 until tx_lbl finds the typed code among
    ''' the company's profiles.
    ''' </summary>
    Private intCodPerfilVentas As Integer
    ''' <summary>
    ''' True only when Load found the user's TB_UsuGesEmp row; FechaInicial_ValueChanged checks it
    ''' before building a path.
    ''' </summary>
    Private p As Boolean

    Sub New()
        InitializeComponent()

    End Sub

    Private Sub FormPVPEnCurso_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            ' Formateo del Formulario  
            MyBase.AplicarFormatoBasico()

            lng_Idioma.TraducirFormulario(Me)

            StatusLabel.Text = FrasesTextoExportVentas.textoestado

            Dim strSql As String

            strSql = "Select uge_dirpervend From TB_UsuGesEmp where uge_codigo ='" & UsuarioSistema.Codigo & "' and uge_codgio='" & EmpresaSistema.Codigo & "'"
            Dim dt As DataTable = EjecutarSqlSTR(strSql)


            ' A Nothing result stops Load before the configuration check and the clearing of the
            ' controls.
            If dt Is Nothing Then
                CapaUtil.clases.MensajeBox.Show(FrasesTextoExportVentas.NoUsuarios, MsgBoxStyle.Information + MsgBoxStyle.OkOnly, Me.Text)
                Exit Sub
            End If
            If dt.Rows.Count = 0 Then
                CapaUtil.clases.MensajeBox.Show(FrasesTextoExportVentas.MsjNoFichero, MsgBoxStyle.Information + MsgBoxStyle.OkOnly, Me.Text)
                Me.intCodPerfilVentas = 0
            Else
                p = True
            End If

            ' At load no profile has been chosen, so this queries with code 0.
            CargarConfiguracion()
            VaciarTodosControles(PanelPpal)
            StatusLabel.Visible = False
        Catch ex As Exception
            CapaUtil.clases.tarea.EscribirExcepcion(ex, Me.Text, Me.Name, CapaUtil.clases.EjecutandoDesde.Forms)
        End Try
    End Sub

    Private Sub CargarConfiguracion()
        Dim strsql As String

        ' The terminal comes from the profile's cod_terminal through the subquery. Only a Nothing
        ' result is acted on here.
        strsql = "select * from ptoventa where pve_termin = ( select cod_terminal from vta_nuevoperfil where cod_perfil = '" & CInt(Me.intCodPerfilVentas) & "')"

        Dim dt As DataTable = CapaDatos.EjecutarSqlSTR(strsql)
        If dt Is Nothing Then
            CapaUtil.clases.MensajeBox.Show(FrasesTextoExportVentas.NoConfiguracion, MsgBoxStyle.Information + MsgBoxStyle.OkOnly, Me.Text)
            Exit Sub
        End If

    End Sub

    Private Sub btn_codigo_perfil_Click(sender As System.Object, e As System.EventArgs) Handles ProfileCodeButton.Click
        Try
            Dim str_SQL As String
            str_SQL = "select " &
                        "cod_perfil,desc_perfil,cod_terminal,des_cta_banco," &
                        "cta_banco,desc_agente " &
                        "from Vta_NuevoPerfil" &
                        " Where codi_emp = '" & EmpresaSistema.Codigo & "'" &
                        " Order by cod_perfil Desc"
            With formBuscar_Pdv
                .Sql = str_SQL
                .ShowDialog()
                ' Requires Accept in the dialog and at least one result row, so cancelling leaves
                ' the current code untouched.
                If .Pulsado_Aceptar = True AndAlso .DS_ResultadosSQL IsNot Nothing AndAlso .DS_ResultadosSQL.Rows.Count > 0 Then

                    ' tx_lbl is attached only on the line after the assignment, so this code is
                    ' written without being checked. Later edits of the box are checked by tx_lbl.
                    RemoveHandler ProfileCodeValue.TextChanged, AddressOf tx_lbl
                    Me.ProfileCodeValue.Text = lib_bbdd.ValorColumnaActual(.DGR_Resultados.ActiveRow, "cod_perfil")
                    AddHandler ProfileCodeValue.TextChanged, AddressOf tx_lbl

                End If
            End With
        Catch formBqex As CapaUtil.EX_FormBuscar
            tarea.EscribirExcepcion(formBqex, Me.Text)
        Catch ex As Exception
            tarea.EscribirExcepcion(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Looks up the typed code among the current company's profiles, reports when it is missing,
    ''' stores it when found, and repeats the user-row check from Load.
    ''' </summary>
    Private Sub tx_lbl(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim strSql As String
        strSql = "select " &
                 "cod_perfil,desc_perfil,cod_terminal,des_cta_banco," &
                 "cta_banco,desc_agente " &
                 "from Vta_NuevoPerfil" &
                 " Where codi_emp = '" & EmpresaSistema.Codigo & "'" &
        " and cod_perfil = '" & Me.ProfileCodeValue.Text.Replace("'", "''") & "'" &
        " order by cod_perfil desc"

        Dim dt As DataTable = EjecutarSqlSTR(strSql)
        If dt Is Nothing OrElse dt.Rows.Count = 0 Then
            CapaUtil.clases.MensajeBox.Show(FrasesTextoExportVentas.MsjNoExisteCli, MsgBoxStyle.Information + MsgBoxStyle.OkOnly, Me.Text)
            Exit Sub
        End If

        ' The text is converted to Integer when it is assigned to the field.
        Me.intCodPerfilVentas = Me.ProfileCodeValue.Text

        Dim sql As String

        sql = "Select uge_dirpervend From TB_UsuGesEmp where uge_codigo ='" & UsuarioSistema.Codigo & "' and uge_codgio='" & EmpresaSistema.Codigo & "'"
        Dim dti As DataTable = EjecutarSqlSTR(sql)

        ' This is the last step, so the message needs no early exit.
        If dti Is Nothing OrElse dti.Rows.Count = 0 Then
            CapaUtil.clases.MensajeBox.Show(FrasesTextoExportVentas.NoUsuarios, MsgBoxStyle.Information + MsgBoxStyle.OkOnly, Me.Text)
        End If
    End Sub

    ''' <summary>
    ''' Empties the terminal, path, type, profile and date fields, shows both panels and puts focus
    ''' on the profile code. Called at the end of Load and by the start-date button.
    ''' </summary>
    Private Sub VaciarTodosControles(ByVal Panel As Panel)
        Try

            Me.StartTerminalValue.Text = ""
            Me.EndTerminalValue.Text = ""
            Me.ExportPathValue.Text = ""
            Me.ExportTypeValue.Text = ""
            Me.ProfileCodeValue.Text = ""
            Me.StartDateCaption.Text = ""
            Me.EndDateCaption.Text = ""
            Me.FechaInicial.Text = ""
            Me.EndDate.Text = ""

            Me.Panel1.Visible = True
            Me.Panel2.Visible = True

            Me.ProfileCodeValue.Focus()

        Catch ex As Exception
            tarea.EscribirExcepcion(ex, Me.Text & "-" & Me.Etiqueta)
        End Try
    End Sub

    Private Sub btn_Exportar_Click(sender As System.Object, e As System.EventArgs) Handles ExportButton.Click
        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor

        Try
            If Me.EXP_delimitado() Then

                ' The confirmation is shown inside the Espera block, which is disposed only after
                ' the user closes the message.
                Using FuncionesGlobales.Espera(Me)
                    MensajeBox.Show(FrasesTextoExportVentas.msjExportOK, MsgBoxStyle.Information + MsgBoxStyle.OkOnly, Me.Text)
                End Using
            Else
                MensajeBox.Show(FrasesTextoExportVentas.MsjExportError, MsgBoxStyle.Information + MsgBoxStyle.OkOnly, Me.Text)
            End If

        Catch ex As Exception
            tarea.EscribirExcepcion(ex, Me.Text, Me.Name)
        Finally
            ' Runs in Finally, so the wait cursor is cleared even when the export throws.
            Me.Cursor = System.Windows.Forms.Cursors.Default


        End Try
    End Sub

    Private Sub FechaInicial_ValueChanged(sender As Object, e As System.EventArgs) Handles FechaInicial.ValueChanged

        ' p is only set in Load when the user row exists; without it date changes never rebuild
        ' the path. Nor do they while a terminal field is empty or not a number, as after clearing.
        If p = True AndAlso IsNumeric(StartTerminalValue.Text) AndAlso IsNumeric(EndTerminalValue.Text) Then

            Dim file As String

            Dim terinit As Long
            Dim termifin As Long

            Dim rutadir As String
            Dim resultado As String

            Dim dtinici As Date
            Dim dtefina As Date
            Dim directorio As String
            Dim Fechauno As String
            Dim FechaDOS As String

            ' The IsNumeric checks above make these implicit Long conversions succeed for
            ' whole-number input.
            terinit = StartTerminalValue.Text
            termifin = EndTerminalValue.Text
            rutadir = ExportPathValue.Text
            ' After an earlier change the box holds a file path: its folder is taken again.
            If rutadir.EndsWith(".txt") Then rutadir = rutadir.Substring(0, rutadir.LastIndexOf("\"))

            dtinici = tarea.ToDateTime(FechaInicial.Text)
            dtefina = tarea.ToDateTime(EndDate.Text)

            ' Only the start date goes into the name; the end date is formatted but not used.
            Fechauno = Format(dtinici, "yyyyMMdd")
            FechaDOS = Format(dtefina, "yyyyMMdd")
            file = terinit & "-" & termifin & "-" & Fechauno & ".txt"

            resultado = file

            ' For example, folder D with terminals 3 and 7 gives D\3-7-<start date as
            ' yyyyMMdd>.txt, which replaces the box's contents.
            directorio = rutadir & "\" & terinit & "-" & termifin & "-" & Fechauno & ".txt"
            ExportPathValue.Text = directorio

        End If

    End Sub

    Private Sub BuscarFec1_Click(sender As Object, e As System.EventArgs) Handles StartDateButton.Click
        ' The start-date button clears every field, including the profile code.
        VaciarTodosControles(PanelPpal)

    End Sub

    Private Sub btn_Salir_Click_1(sender As System.Object, e As System.EventArgs) Handles ExitButton.Click
        Jalsavelnda(System.Windows.Forms.Keys.Escape)
    End Sub

End Class
