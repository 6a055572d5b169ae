' Records a presence movement (a reason code, a start date, an end date and an employee code) and
' shows that employee's existing movements in a grid. On load, the form creates the movements
' table and fills in defaults: the reason "Formacion", a start date on the first day of the
' previous month, and an end date of now. The employee is picked through a search button, and the
' reason through a search button or typed text that is checked when the field is left. Saving,
' whether from SaveButton, AddButton or DespuesAnyadir, checks that the reason exists and that the
' movement is not a duplicate. It then queues the four fields on AccesoDatos, runs the base custom
' save and reloads the grid.
Imports CapaDatos
Imports CapaDatos_Gestion
Imports Traducs
Imports CapaUtil
Imports System.Math

Public Class PresenceMovementForm2

#Region "Declaraciones del form"

    Private WithEvents Foco As CapaUtil.zClsFoco
    Private NumeroRegistrosTabla As Decimal = 0
    ''' <summary>
    ''' Full row of the employee picked in BuscarEmpleado_Click, reread by code so its Nombre can
    ''' fill the label.
    ''' </summary>
    Private DataRowEmpleado As DsCamareros.CamarerosRow
    ''' <summary>
    ''' Replaced by ExisteMovimiento and after each save; it is Nothing after a check that finds no
    ''' match.
    ''' </summary>
    Private DTMovimientosPresencia As DsControlPresencia.Control_PresenciaDataTable
    Private IdMovimiento As Decimal = 0
    Private Anyo As String

#End Region


#Region "Constructor del form"

#End Region

#Region "Procedimientos del form"

    ''' <summary>
    ''' Puts the default reason and dates on screen and resolves the default reason code.
    ''' </summary>
    Private Sub NuevoRegistro()

        ' coger el año anterior , mes anterior , y des del dia primero a final de mes
        ' Como final de mes , metemos la fecha de hoy
        Dim InicioAnyo As String
        Dim InicioMes As String

        Motivo.Text = "Formacion"

        ' In January the year steps back one and the month becomes "12"; otherwise, for example,
        ' current month 7 gives 6.
        InicioAnyo = Year(Now)

        If Month(Now) = 1 Then
            InicioAnyo = Year(Now) - 1
            InicioMes = "12"
        Else
            InicioMes = Month(Now) - 1
            ' Months 10 to 12 already have two digits; others get a leading zero, so 6 becomes
            ' "06" and the start text has the form year/06/01.
            If InicioMes = 10 Then
                InicioMes = "10"
            ElseIf InicioMes = 11 Then
                InicioMes = "11"
            ElseIf InicioMes = 12 Then
                InicioMes = "12"
            Else
                InicioMes = "0" & InicioMes
            End If

        End If

        FechaInicial.Value = InicioAnyo & "/" & InicioMes & "/01"
        EndDateEditor.Value = Now

        ' Looks up "Formacion" so ReasonCodeEditor holds its code before any save.
        Motivo_Validar()

    End Sub


#End Region

#Region "Operaciones del formulario"
    Private Sub PresenceMovementForm2_Cargar(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Cargar

        DTMovimientosPresencia = New DsControlPresencia.Control_PresenciaDataTable
        NuevoRegistro()

    End Sub

    Private Sub PresenceMovementForm2_PonerFoco() Handles Me.PonerFoco
    End Sub


    Private Sub btnSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitButton.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Does nothing if the search returns no row; otherwise it shows the name and code and moves
    ''' focus to SaveButton.
    ''' </summary>
    Private Sub BuscarEmpleado_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BuscarEmpleado.Click
        Dim FilaEmpleado As CapaDatos.DsCamareros.CamarerosRow = CType(BuscarEnCamareros(), CapaDatos.DsCamareros.CamarerosRow)
        If FilaEmpleado Is Nothing Then Exit Sub
        Dim CodigoEmpleado As Decimal = FilaEmpleado.Cod_Camarero
        DataRowEmpleado = ReadOneRow(CodigoEmpleado)

        EmployeeNameLabel.Value = DataRowEmpleado.Nombre
        Empleado.Value = CodigoEmpleado

        SaveButton.Focus()

    End Sub

    ''' <summary>
    ''' Adds the custom parameter whenever the base maintenance raises
    ''' MantenimientoDatosCustomSqlConArroba.
    ''' </summary>
    Private Sub Mantenimiento_Datos_Opcionales_SqlConArroba() Handles Me.MantenimientoDatosCustomSqlConArroba
        AccesoDatos.AñadirParametroSql("@NuevoId", NumeroRegistrosTabla, System.Data.SqlDbType.Decimal)

    End Sub
    ''' <summary>
    ''' Filters stored movements on both converted dates and the employee code; returns True if any
    ''' row matches, leaving the rows in DTMovimientosPresencia.
    ''' </summary>
    Private Function ExisteMovimiento() As Boolean

        Dim cadena As String

        cadena = "fecha_inicio='" & CapaUtil.CFechas.FechaEuropeoAmericano(FechaInicial.Value) & "' and Fecha_Final='" & CapaUtil.CFechas.FechaEuropeoAmericano(EndDateEditor.Value) & "' and Cod_Camarero=" & Empleado.Value

        DTMovimientosPresencia = New DsControlPresencia.Control_PresenciaDataTable
        AccesoDatos.Read(DTMovimientosPresencia, cadena)


        If DTMovimientosPresencia.Rows.Count > 0 Then
            Return True
        End If


        DTMovimientosPresencia = Nothing

        Return False

    End Function
    ''' <summary>
    ''' Steps run in order: parse the reason code, confirm it exists, reject duplicates, queue the
    ''' fields, save, reload. Any failed check returns before anything is queued.
    ''' </summary>
    Private Sub btnActualizar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveButton.Click, Me.DespuesAnyadir

        '   Empleado
        '   Motivo
        Dim NumeroRegistros As Decimal
        Dim Sw As Decimal = 0
        Dim CodigoMotivoNumero As Integer

        ' buscar si exite el motivo
        If Not Integer.TryParse(ReasonCodeEditor.Text, CodigoMotivoNumero) Then
            MensajeAdvertencia("No existe ese Motivo")
            Exit Sub
        End If
        NumeroRegistros = fi_NumeroRegistros("Cod_Motivo=" & CodigoMotivoNumero, CapaDatos_Gestion.RegistroMaestro.Tablas.TBMotivosPresencia)

        ' Si no exite , no se puede meter movimiento
        If NumeroRegistros = 0 Then
            MensajeAdvertencia("No existe ese Motivo")
            Exit Sub
        End If

        ' ver si ya existe el movimiento
        ' Fecha inicial + fecha final + camarero
        If ExisteMovimiento() = True Then

            'Si la accion es desdoblar y mover , no se trata como un error ya que es lo que se necesita
            ' El usuario podria por error , querer meter dos veces el mismo movimiento
            If Sw = 0 Then

                MensajeAdvertencia("Ya existe ese movimiento")
                Return

            End If


        End If


        ' Fields must be added to AccesoDatos before MyBase.Mantenimiento_GuardarCustom, which
        ' saves what was queued; dates go through the same conversion used in the duplicate
        ' filter.
        AccesoDatos.Add(vValorRowCampo:=ReasonCodeEditor.Text,
                        vNombreCampo:=CapaDatos_Gestion.Tablas_Maestros.Motivos_Presencia.Campos.Cod_Motivo,
                        vTipoCampoSql:=SqlDbType.Int)

        AccesoDatos.Add(vValorRowCampo:=CapaUtil.CFechas.FechaEuropeoAmericano(FechaInicial.Value),
                        vNombreCampo:=Tablas_Maestros.Presencia.Campos.Fecha_Inicio,
                        vTipoCampoSql:=SqlDbType.DateTime)

        AccesoDatos.Add(vValorRowCampo:=CapaUtil.CFechas.FechaEuropeoAmericano(EndDateEditor.Value),
                        vNombreCampo:=Tablas_Maestros.Presencia.Campos.Fecha_Final,
                        vTipoCampoSql:=SqlDbType.DateTime)

        AccesoDatos.Add(vValorRowCampo:=Empleado.Value,
                        vNombreCampo:=Tablas_Maestros.Presencia.Campos.Codigo_Camarero,
                        vTipoCampoSql:=SqlDbType.Int)


        MyBase.Mantenimiento_GuardarCustom()

        DTMovimientosPresencia = New DsControlPresencia.Control_PresenciaDataTable
        ' Reloads every movement of this employee, not only the new one, and binds them to the
        ' grid.
        AccesoDatos.Read(DTMovimientosPresencia, "Cod_Camarero=" & Empleado.Value)

        ExistingBindingSource.DataSource = DTMovimientosPresencia

    End Sub

    ''' <summary>
    ''' Matches the upper-cased text against the reasons; with no match, Motivo and ReasonCodeEditor
    ''' keep whatever they held.
    ''' </summary>
    Private Sub Motivo_Validar()
        Dim dataRow As DsMotivosPresencia.Motivos_PresenciaRow
        Dim Value As String

        Value = Motivo.Text.ToUpper
        dataRow = ReadMotivoPresencia(Value)
        If dataRow Is Nothing Then Exit Sub

        Motivo.Text = dataRow.Motivo
        ReasonCodeEditor.Text = dataRow.Cod_Motivo


    End Sub

    Private Sub BuscarMotivo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReasonSearchButton.Click
        Dim dataRow As DsMotivosPresencia.Motivos_PresenciaRow

        ' Starts the search from the current reason text; a cancelled search changes nothing.
        dataRow = CType(BuscarEnMotivosPresencia(Motivo.Value), DsMotivosPresencia.Motivos_PresenciaRow)
        If dataRow Is Nothing Then Exit Sub

        Motivo.Text = dataRow.Motivo
        ReasonCodeEditor.Text = dataRow.Cod_Motivo

    End Sub

    Private Sub Motivo_Leave(sender As Object, e As EventArgs) Handles Motivo.Leave
        Motivo_Validar()

    End Sub

#End Region


    Private Sub BuscarFechaFinal_Click(sender As Object, e As EventArgs) Handles EndDateSearchButton.Click
        ' Opens the date finder at today's date with no time part; StartDateSearchButton does the
        ' same for the start date.
        EndDateEditor.Value = CapaUtil.BuscadorFechas.BuscarFecha(New Date(Year(Now), Month(Now), Day(Now)))
    End Sub

    Private Sub BuscarFechaInicial_Click(sender As Object, e As EventArgs) Handles StartDateSearchButton.Click
        FechaInicial.Value = CapaUtil.BuscadorFechas.BuscarFecha(New Date(Year(Now), Month(Now), Day(Now)))
    End Sub

    Private Sub BtnAnyadir_Click(sender As Object, e As EventArgs) Handles AddButton.Click
        ' Reuses the save path, so adding follows the same checks as SaveButton.
        btnActualizar_Click(sender, Nothing)
    End Sub
End Class
