Imports CapaUtil
Imports CapaRecursos.BotonNaranja
Imports CapaDatosProcesos
Imports System.IO
Imports System.Text
Imports CapaDatos.DsSeries
Imports Infragistics.Win.UltraWinGrid

Partial Public Class InvoiceProcessForm

#Region " DECLARACIONES "

    Private WithEvents fco As CapaUtil.zClsFoco
    Private sLector As StreamReader
    Private sTipoCodificacion As Encoding
    Private dtSeriesTodas As SeriesDataTable
    Private dtSeries As SeriesDataTable
    Dim urSerie As UltraGridRow

#End Region

#Region " CARGA FORM "

    Private Sub fBuscarSerieGestionRENVEREL_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DeclaracionObjetos()
    End Sub

    Private Sub FormFacturacionGestionRENVEREL_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        TellaNoFuncion.CambiarIMEs(CapaRecursos.Enumeraciones.zls_Ingles)
        ' Panel2 starts hidden at the same location as Panel1 and holds the error log, so the base
        ' form is given that panel and text box as its error view.
        Me.gVentana = ErrorLogTextBox
        Me.gPanelFunciones = Panel2
        ' Focus is set in Shown rather than Load because a control on a form that is not yet
        ' visible cannot take focus.
        InitialClientTextBox.Focus()

    End Sub

    Private Sub DeclaracionObjetos()

        MyBase.Icon = My.Resources.ICO

        ' FUNCIONES
        Me.EscapeExitButton.ConfigurarBoton(TellaNoBotonSinFoco.TipoBoton.Salir)
        ' This runs on Load, after the designer has set this button to Seleccionar.
        Me.PrintButton.ConfigurarBoton(TellaNoBotonSinFoco.TipoBoton.Imprimir)

        ' foco

        Me.fco = New CapaUtil.zClsFoco
        AddHandler fco.FocoCambiado, AddressOf FocoCambiado

    End Sub

#End Region

#Region " EVENTOS FORMULARIO "

    Private Sub RespetarMinimo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RespectMinimumCheckBox.Click

        ' Click is raised after the checkbox has toggled, by mouse or space bar, so Checked
        ' already holds the new state. The series grid is enabled only while the minimum is
        ' respected.
        Me.GridSeries.ActivarGrid(Me.RespectMinimumCheckBox.Checked)

    End Sub

#End Region

#Region " BUSCAR LOS DATOS "

    Private Sub BuscarCliente1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles InitialClientSearchButton.Click

        ' The label is filled before the search window opens because the same label is passed to
        ' it.
        Me.InitialClientDescriptionLabel.Value = CapString.SacarNumerosCadena(Me.InitialClientTextBox.Text + Space(6))
        Me.InitialClientDescriptionLabel.VerFechaLimite = CapDate.dFechaMinimaLimite
        TellaNoBusquedasF.fMostrarVentanaBusqueda(Me, Me.InitialClientTextBox, Me.InitialClientDescriptionLabel, 0, CapaRecursos.zEnumsCodigoFormularios.BUSCARCLIENTEBUSQUEDA, CInt(CapaConstantesComerciales.Enumeraciones.ZLS_Producto))

    End Sub

    Private Sub BuscarCliente2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles FinalClientSearchButton.Click

        Me.FinalClientDescriptionLabel.Value = CapString.SacarNumerosCadena(Me.FinalClientTextBox.Text + Space(6))
        Me.FinalClientDescriptionLabel.VerFechaLimite = CapDate.dFechaMinimaLimite
        TellaNoBusquedasF.fMostrarVentanaBusqueda(Me, Me.FinalClientTextBox, Me.FinalClientDescriptionLabel, 0, CapaRecursos.zEnumsCodigoFormularios.BUSCARCLIENTEBUSQUEDA, CInt(CapaConstantesComerciales.Enumeraciones.ZLS_Producto))

    End Sub

    Private Sub BuscarSerie2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SearchSeriesButton.Click
        Dim frmTmp As New FormBasicoListado("LISTADO DE SERIES", "GestionRENVEREL", "CodigoSerie")

        frmTmp.HelpContextStr = "XcF76AB3A"
        frmTmp.ConSeleccion = True

        frmTmp.AddColumnaGridIngles("CodigoSerie", "Código", False, CapaUtil.CResGrid.Anchura_Codigo, CResGrid.Alineacion_Izq)
        frmTmp.AddColumnaGridIngles("DescripcionSerie", "Descripción", False, CapaUtil.CResGrid.Anchura_Descripcion, CResGrid.Alineacion_Izq)

        frmTmp.SQL = "Select CodigoSerie, DescripcionSerie From Series Order By CodigoSerie"
        frmTmp.ShowDialog()

        ' When the list is closed without a selection, the previous destination series and its
        ' description stay unchanged.
        If frmTmp.Resultado Then
            Me.DestinationSeriesDescriptionLabel.VerFechaLimite = CapDate.dFechaMinimaLimite
            frmTmp.ColocarValores(DestinationSeriesTextBox, DestinationSeriesDescriptionLabel)
        End If
    End Sub

    Private Sub BuscarFecha1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles InitialDateSearchButton.Click

        Dim Fecha As System.DateTime
        If Me.InitialDateEditor.Value Is Nothing Then
            Fecha = Today
        ElseIf Me.InitialDateEditor.Date = CapDate.dFechaMinimaLimite Then
            Fecha = Today
        Else
            Fecha = Me.InitialDateEditor.Date
        End If
        FMuestraCalendario.Fecha = Fecha

        fSeleccionarFechaEnEditor(Fecha, Me.InitialDateEditor)
    End Sub

    Private Sub BuscarFecha2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles FinalDateSearchButton.Click

        Dim Fecha As System.DateTime
        If Me.FinalDateEditor.Value Is Nothing Then
            Fecha = Today
        ElseIf Me.FinalDateEditor.Date = CapDate.dFechaMinimaLimite Then
            Fecha = Today
        Else
            Fecha = Me.FinalDateEditor.Date
        End If
        FMuestraCalendario.Fecha = Fecha

        fSeleccionarFechaEnEditor(Fecha, Me.FinalDateEditor)
    End Sub

    Private Sub BuscarFecha3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles InvoiceDateSearchButton.Click

        Dim Fecha As System.DateTime
        If Me.IssueDateEditor.Value Is Nothing Then
            Fecha = Today
        ElseIf Me.IssueDateEditor.Date = CapDate.dFechaMinimaLimite Then
            Fecha = Today
        Else
            Fecha = Me.IssueDateEditor.Date
        End If
        FMuestraCalendario.Fecha = Fecha

        fSeleccionarFechaEnEditor(Fecha, Me.IssueDateEditor)
    End Sub


    Private Sub BuscarFecha4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OperationDateSearchButton.Click

        Dim Fecha As System.DateTime
        If Me.OperationDateEditor.Value Is Nothing Then
            Fecha = Today
        ElseIf Me.OperationDateEditor.Date = CapDate.dFechaMinimaLimite Then
            Fecha = Today
        Else
            Fecha = Me.OperationDateEditor.Date
        End If
        FMuestraCalendario.Fecha = Fecha

        fSeleccionarFechaEnEditor(Fecha, Me.OperationDateEditor)
    End Sub
#End Region

End Class
