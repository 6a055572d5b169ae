' Loads a planning's definition and one day's appointments from the database into a DsPlanning
' data set, and lays the definition out on an appointment viewer. The constructor just stores the
' viewer and the data set. Cargar with a code must run before Cargar with a date, because the date
' overload takes the planning code from the row that the first one kept in mCita. Schedule lines
' become the viewer's rows and service or employee lines become its columns, each keyed by its
' Linea number.
Imports CapaDatos

Public Class AppointmentPlanner

#Region "DECLARACIONES"

    Public Event AppointmentChanged As AppointmentHandler

    ''' <summary>
    ''' First Planning row read by Cargar(codigo), or Nothing when that code has no row;
    ''' Cargar(fecha) reads its Codigo and falls back to 0 when it is Nothing.
    ''' </summary>
    Private mCita As DsPlanning.PlanningRow
    Private mFechaCita As Date
    Private mObjetoPlanning As DsPlanning

    ''' <summary>
    ''' WithEvents lets this class handle the viewer's events through Handles clauses;
    ''' Cargar(codigo) is what initialises the viewer's grid.
    ''' </summary>
    Private WithEvents mControlVisorResidente As CapaUtil.IVisorCitas

    Private mDatosCita As DsPlanning.Planning_CitaRow

#End Region

    ''' <summary>
    ''' Cancel is ByRef so a handler can set it, and the code that raises AppointmentChanged sees
    ''' the new value.
    ''' </summary>
    Public Delegate Sub AppointmentHandler(mCitaNew As DsPlanning.Planning_CitaRow, ByRef Cancel As Boolean)

    ''' <summary>
    ''' A planner that lays its plannings out on the viewer and reads them into the data set.
    ''' </summary>
    Public Sub New(ByVal visor As CapaUtil.IVisorCitas, ByVal datos As DsPlanning)
        mControlVisorResidente = visor
        mObjetoPlanning = datos
    End Sub

    ''' <summary>
    ''' Reads a planning (Planning), its schedule lines (Planning_Horario, the viewer's rows:
    ''' interval boundaries in line order) and its services or employees (Planning_Servicios_Empleados,
    ''' the columns), and lays the grid out with the counts the planning shows at once.
    ''' </summary>
    Public Sub Cargar(ByVal codigo As Decimal)
        ' A factory rather than one list, so each fill gets its own new SqlParameter objects
        ' instead of sharing one instance.
        Dim parametros As Func(Of List(Of SqlClient.SqlParameter)) =
            Function() New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Codigo", codigo)}
        Dim ta As New CapaUtil.zTableAdapter
        ta.FillConParametros(mObjetoPlanning.Planning, "*", "Planning", "Codigo = @Codigo", parametros())
        ta.FillConParametros(mObjetoPlanning.Planning_Horario, "*", "Planning_Horario", "Codigo = @Codigo", parametros(), "Linea")
        ta.FillConParametros(mObjetoPlanning.Planning_Servicios_Empleados, "*", "Planning_Servicios_Empleados", "Codigo = @Codigo", parametros(), "Linea")
        mCita = If(mObjetoPlanning.Planning.Rows.Count > 0, mObjetoPlanning.Planning(0), Nothing)

        ' Keyed by Linea, so a repeated Linea keeps the last description read; a null Descripcion
        ' becomes an empty string.
        Dim filas As New Dictionary(Of Integer, String)
        For Each horario As DataRow In mObjetoPlanning.Planning_Horario.Rows
            filas(CInt(horario("Linea"))) = If(horario.IsNull("Descripcion"), "", CStr(horario("Descripcion")))
        Next
        Dim columnas As New Dictionary(Of Integer, String)
        For Each servicio As DataRow In mObjetoPlanning.Planning_Servicios_Empleados.Rows
            columnas(CInt(servicio("Linea"))) = If(servicio.IsNull("Descripcion"), "", CStr(servicio("Descripcion")))
        Next
        ' Ten rows and ten columns unless the planning gives a positive, non-null count; with no
        ' planning row both defaults stay.
        Dim filasVisibles As Short = 10, columnasVisibles As Short = 10
        If mCita IsNot Nothing Then
            If Not mCita.IsNull("HorariosVisibles") AndAlso mCita.HorariosVisibles > 0 Then filasVisibles = CShort(mCita.HorariosVisibles)
            If Not mCita.IsNull("ServiciosVisibles") AndAlso mCita.ServiciosVisibles > 0 Then columnasVisibles = CShort(mCita.ServiciosVisibles)
        End If
        ' The viewer is left untouched when the planning has no schedule lines, but an empty
        ' column set alone does not stop initialisation.
        If mControlVisorResidente IsNot Nothing AndAlso filas.Count > 0 Then
            mControlVisorResidente.InicializarFilasYColumnas(filas, columnas, filasVisibles, columnasVisibles)
        End If
    End Sub

    ''' <summary>
    ''' Reads the appointments of the loaded planning on the date, with their articles.
    ''' </summary>
    Public Sub Cargar(ByVal fecha As Date)
        ' Truncating to midnight makes the window below the half-open day [Desde, Hasta): a time
        ' of 14:30 queries from that midnight up to, but not including, the next one.
        mFechaCita = fecha.Date
        Dim codigo As Decimal = If(mCita Is Nothing, 0D, mCita.Codigo)
        Dim parametros As Func(Of List(Of SqlClient.SqlParameter)) =
            Function() New List(Of SqlClient.SqlParameter) From {
                New SqlClient.SqlParameter("@Codigo", codigo),
                New SqlClient.SqlParameter("@Desde", mFechaCita),
                New SqlClient.SqlParameter("@Hasta", mFechaCita.AddDays(1))}
        Dim ta As New CapaUtil.zTableAdapter
        ta.FillConParametros(mObjetoPlanning.Planning_Cita, "*", "Planning_Cita", "CodPlanning = @Codigo AND Fecha >= @Desde AND Fecha < @Hasta", parametros())
        ta.FillConParametros(mObjetoPlanning.Planning_Cita_Articulo, "*", "Planning_Cita_Articulo", "CodPlanning = @Codigo AND Fecha >= @Desde AND Fecha < @Hasta", parametros())
    End Sub

End Class
