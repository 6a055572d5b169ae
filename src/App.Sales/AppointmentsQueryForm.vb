Imports CapaDatos
Imports CapaRecursos
Imports Infragistics.Win.UltraWinGrid

Partial Public Class AppointmentsQueryForm
    Inherits CapaUtil.FormBaseVisualConPie

#Region "PROPIEDADES/VARIABLES/ATRIBUTOS PRIVADAS"

    Private primeravez As Boolean = True
    Private PuedoIniciar As Boolean

#End Region

#Region "CONSTRUCTOR"

    ''' <summary>
    ''' Grid styling must follow InitializeComponent, which creates the grid.
    ''' </summary>
    Sub New()

        ' Llamada necesaria para el Diseñador.
        InitializeComponent()
        ' Añadir cualquier inicialización después de la llamada a InitializeComponent().

        'OBTENER MODELO DE GRID

        PlanningCitasTellaNoGrid.ConfigurarModeloBasico(CapaUtil.TellaNoGrid.ColorLayoutGrid.Amarillo)

    End Sub

#End Region

#Region "EVENTOS"

    Private Sub FormPlanningConsultarCitas_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        'CARGA INICIAL
        StartDateEditor.Value = Today
        ' Both editors are read-only, so the range starts as today to today.
        EndDateEditor.Value = Today
        '**********
        PuedoIniciar = True
        Me.ActiveControl = PlanningCitasTellaNoGrid
    End Sub

#End Region

End Class
