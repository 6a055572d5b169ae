' Lets the user set the inputs of an invoicing run: an initial and final customer code, a
' destination series, four dates (initial, final, issue and operation) and whether the series grid
' can be edited. Load sets the icon, the button styles and the focus helper. Shown switches the
' keyboard to English when it can and stores the error log box and the function panel in fields.
' Each search button opens a CapaUtil dialog (a search window or a calendar) and writes the pick
' back into its box, label or date editor, leaving them as they were on cancel.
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
    ''' <summary>
    ''' The error log the invoicing writes to and the panel that holds it.
    ''' </summary>
    Private gVentana As System.Windows.Forms.TextBox
    Private gPanelFunciones As System.Windows.Forms.Panel

#End Region

#Region " CARGA FORM "

    Private Sub fBuscarSerieGestionRENVEREL_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DeclaracionObjetos()
    End Sub

    Private Sub FormFacturacionGestionRENVEREL_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        ' Typing starts in English (the codes and numbers the screen asks for).
        Dim Ingles As InputLanguage = InputLanguage.FromCulture(New Globalization.CultureInfo("en"))
        ' FromCulture gives Nothing when no English layout is installed, so the current keyboard
        ' is then left as it is.
        If Ingles IsNot Nothing Then InputLanguage.CurrentInputLanguage = Ingles
        ' These two fields are set in Shown, not Load, so they stay Nothing until the form has
        ' first been shown.
        Me.gVentana = ErrorLogTextBox
        Me.gPanelFunciones = Panel2
        InitialClientTextBox.Focus()

    End Sub

    Private Sub DeclaracionObjetos()

        MyBase.Icon = My.Resources.ICO

        ' FUNCIONES
        Me.EscapeExitButton.VerBotonComo = TellaNoBotonSinFoco.TipoBoton.Salir
        Me.PrintButton.VerBotonComo = TellaNoBotonSinFoco.TipoBoton.Imprimir

        ' foco

        Me.fco = New CapaUtil.zClsFoco

    End Sub

#End Region

#Region " EVENTOS FORMULARIO "

    Private Sub RespetarMinimo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RespectMinimumCheckBox.Click

        ' The series grid can be edited only while the box is checked; Click runs after the check
        ' state toggles, so the new state is read.
        Me.GridSeries.Enabled = Me.RespectMinimumCheckBox.Checked

    End Sub

#End Region

#Region " BUSCAR LOS DATOS "

    Private Sub BuscarCliente1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles InitialClientSearchButton.Click

        ' The label is filled from the typed text before the dialog opens, so this value stays if
        ' the search is cancelled.
        Me.InitialClientDescriptionLabel.Value = CapString.SacarNumerosCadena(Me.InitialClientTextBox.Text + Space(6))
        Me.InitialClientDescriptionLabel.VerFechaLimite = zSQL.FechaMinima
        BuscarCliente(Me.InitialClientTextBox, Me.InitialClientDescriptionLabel)

    End Sub

    Private Sub BuscarCliente2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles FinalClientSearchButton.Click

        Me.FinalClientDescriptionLabel.Value = CapString.SacarNumerosCadena(Me.FinalClientTextBox.Text + Space(6))
        Me.FinalClientDescriptionLabel.VerFechaLimite = zSQL.FechaMinima
        BuscarCliente(Me.FinalClientTextBox, Me.FinalClientDescriptionLabel)

    End Sub

    Private Sub BuscarSerie2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SearchSeriesButton.Click
        ' The list of series (code and description) is a search window of CapaUtil.
        Dim Series As New DataTable("Series")
        ' The adapter is disposed once the table is filled, before the dialog opens; rows come
        ' ordered by CodigoSerie.
        Using Ta As New zTableAdapter
            Ta.FillRaw(Series, "Select CodigoSerie, DescripcionSerie From Series Order By CodigoSerie", True, True)
        End Using
        Using frmTmp As New zFormBuscador
            frmTmp.EnlaceDatos(Series)

            ' On cancel the destination code, its description and its date limit are all left
            ' untouched.
            If frmTmp.ShowDialog(Me) = DialogResult.OK Then
                ' Unlike the customer searches, the date limit is set only when a series is
                ' actually picked.
                Me.DestinationSeriesDescriptionLabel.VerFechaLimite = zSQL.FechaMinima
                DestinationSeriesTextBox.Text = frmTmp.RowSeleccionado("CodigoSerie").ToString
                DestinationSeriesDescriptionLabel.Value = frmTmp.RowSeleccionado("DescripcionSerie")
            End If
        End Using
    End Sub

    Private Sub BuscarFecha1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles InitialDateSearchButton.Click

        Dim Fecha As System.DateTime
        ' The calendar opens on today when the editor is empty or holds zSQL.FechaMinima, and
        ' otherwise on the date already shown. For example, an editor showing FechaMinima opens on
        ' today rather than on that minimum.
        If Me.InitialDateEditor.Value Is Nothing Then
            Fecha = Today
        ElseIf Me.InitialDateEditor.DateTime = zSQL.FechaMinima Then
            Fecha = Today
        Else
            Fecha = Me.InitialDateEditor.DateTime
        End If

        fSeleccionarFechaEnEditor(Fecha, Me.InitialDateEditor)
    End Sub

    Private Sub BuscarFecha2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles FinalDateSearchButton.Click

        Dim Fecha As System.DateTime
        If Me.FinalDateEditor.Value Is Nothing Then
            Fecha = Today
        ElseIf Me.FinalDateEditor.DateTime = zSQL.FechaMinima Then
            Fecha = Today
        Else
            Fecha = Me.FinalDateEditor.DateTime
        End If

        fSeleccionarFechaEnEditor(Fecha, Me.FinalDateEditor)
    End Sub

    Private Sub BuscarFecha3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles InvoiceDateSearchButton.Click

        Dim Fecha As System.DateTime
        If Me.IssueDateEditor.Value Is Nothing Then
            Fecha = Today
        ElseIf Me.IssueDateEditor.DateTime = zSQL.FechaMinima Then
            Fecha = Today
        Else
            Fecha = Me.IssueDateEditor.DateTime
        End If

        fSeleccionarFechaEnEditor(Fecha, Me.IssueDateEditor)
    End Sub


    Private Sub BuscarFecha4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OperationDateSearchButton.Click

        Dim Fecha As System.DateTime
        If Me.OperationDateEditor.Value Is Nothing Then
            Fecha = Today
        ElseIf Me.OperationDateEditor.DateTime = zSQL.FechaMinima Then
            Fecha = Today
        Else
            Fecha = Me.OperationDateEditor.DateTime
        End If

        fSeleccionarFechaEnEditor(Fecha, Me.OperationDateEditor)
    End Sub
    ''' <summary>
    ''' The customer search (code and fiscal name of Clientes): the code chosen goes into the box
    ''' and the name into the label.
    ''' </summary>
    Private Sub BuscarCliente(ByVal Codigo As Infragistics.Win.UltraWinEditors.UltraTextEditor, ByVal Nombre As TellaNoLabelFormat)
        ' The search is bound to the Clientes table with its Codigo and Nombre_Fiscal columns; the
        ' code comes from CodSeleccionado and the name from the selected row.
        Using Buscador As New zFormBuscador
            Buscador.EnlaceDatos("Clientes", "Codigo,Nombre_Fiscal")
            If Buscador.ShowDialog(Me) = DialogResult.OK Then
                Codigo.Text = Buscador.CodSeleccionado
                Nombre.Value = Buscador.RowSeleccionado("Nombre_Fiscal")
            End If
        End Using
    End Sub

    ''' <summary>
    ''' The calendar (CapaUtil's FormCalendario) opens on Fecha; the day chosen goes into the editor.
    ''' </summary>
    Private Sub fSeleccionarFechaEnEditor(ByVal Fecha As Date, ByVal Editor As TellaNoEditorFecha)
        Using Calendario As New FormCalendario
            Dim Cancelado As Boolean
            Calendario.Seleccionar(Cancelado, Fecha)
            ' The editor is written only when Cancelado is False after Seleccionar. It receives
            ' the local Fecha, which differs from the starting day only if Seleccionar writes back
            ' into it.
            If Not Cancelado Then Editor.Value = Fecha
        End Using
    End Sub
#End Region

End Class
