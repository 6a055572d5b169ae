' Lets the user choose a date range, a series range and a type range, then lists the purchase
' delivery note headers that fall inside them in a grid. On load, Iniciar sets the default type
' range and the date masks, and registers the filter fields with zFoc. Leer_Click first empties
' the loaded tables and reloads the grid layout (LimpiarInforme), then FiltrarPedidos checks the
' dates, builds the WHERE text and fills AlbaranesC_Cabecera. Editing a grid cell or clicking
' BuscarTipoFin clears the results again.
Imports CapaDatos
Imports CapaUtil
Imports CapaDatos_Stocks
Imports CapaRecursos
Imports CapaTraduccion.Traducir

Imports Syncfusion.Windows.Forms.Tools
Imports System.Drawing
Imports Infragistics.Win.UltraWinGrid
Imports FormsBasicos

Public Class PurchaseDeliveryNotesForm
	Inherits CapaUtil.FormBaseVisual

	''''''' Propiedades de la clase '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
	Private WithEvents zFoc As zClsFoco		'Controlar la entrada a los campos


	''''''' Mètodes de la classe '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
	Private Sub FiltrarPedidos()
		Dim strWhere As String
		Dim op As New zOperacion("obteniendo trazabilidad")

		Me.Cursor = Cursors.WaitCursor

		Try
			op.AvanzarTarea()

			' A missing value and one equal to KNullValue both count as empty. Focus moves to the
			' field before the throw, so the user lands on the field that needs a date.
			If FechaInicial.Value Is Nothing OrElse FechaInicial.Value.Date = FechaInicial.KNullValue.Date Then
				FechaInicial.Focus()
				Throw New Exception("Fecha de factura " & TellaNoEditorFecha.TXTCampoObligatorio)
			End If

			If FechaFinal.Value Is Nothing OrElse FechaFinal.Value.Date = FechaFinal.KNullValue.Date Then
				FechaFinal.Focus()
				Throw New Exception("Fecha de factura " & TellaNoEditorFecha.TXTCampoObligatorio)
			End If

			'//////////////////////////////////////////////////////////////////////////////////////////////
			strWhere = ""

			' strWhere starts empty and each call passes a column, a value and an operator. The
			' six calls bound the date, the series and the type at both ends.
			GCAbono.AniadirWhere(strWhere, " AlbaranesC_Cabecera.Codigo ", FechaFinal.Value.ToString(formatoFecha), "<=")
			GCAbono.AniadirWhere(strWhere, " AlbaranesC_Cabecera.Codigo ", FechaInicial.Value.ToString(formatoFecha), ">=")
			GCAbono.AniadirWhere(strWhere, " AlbaranesC_Cabecera.Serie_Albaran ", SerieIni.Text, ">=")
			GCAbono.AniadirWhere(strWhere, " AlbaranesC_Cabecera.Serie_Albaran ", SerieFin.Text, "<=")
			GCAbono.AniadirWhere(strWhere, " AlbaranesC_Cabecera.Tipo_Albaran ", TipoIni.Text, ">=")
			GCAbono.AniadirWhere(strWhere, " AlbaranesC_Cabecera.Tipo_Albaran ", TipoFin.Text, "<=")

			op.AvanzarTarea()


			' The header table is cleared again here, although Leer_Click has already run
			' LimpiarInforme, so this method starts from an empty table whoever calls it.
			AlbaranesDataSet.AlbaranesC_Cabecera.Clear()
			GCAbono.Fill(AlbaranesDataSet, "AlbaranesC_Cabecera", strWhere)

			Grid.MostrarPrimeraLinea()
			Grid.Focus()

			op.AvanzarTarea()

			Grid.FrmPadre = Me

			' An empty result goes through the same Catch as a missing date, so the user sees it
			' as an informational message box.
			If Grid.Rows.Count = 0 Then
				Throw New Exception("No hay albaranes en las fechas indicadas en las que realizar la actualización del precio")
			End If

			op.FinTarea()

		Catch ex As Exception
			MessageBox.Show(ex.Message, "ACTUALIZAR PRECIO COSTE", MessageBoxButtons.OK, MessageBoxIcon.Information)
		Finally
			' The Finally block restores the cursor on both the success path and the error path.
			Me.Cursor = Cursors.Arrow
		End Try
	End Sub

	Private Sub Constructor(ByVal FrmPadreMenu As Form)
		zForm.Mostrar(Me, True, FrmPadreMenu)
	End Sub

	Private Sub Iniciar()
		' The type range defaults to 1 to 3 until the user changes it.
		TipoFin.Value = 3
		TipoIni.Value = 1

		Grid.FrmPadre = Me

		zFoc = New zClsFoco
		For Each Campo As Control In {SerieIni, SerieFin, TipoIni, BuscarTipoIni, TipoFin, BuscarTipoFin, FechaInicial, FechaFinal}
			zFoc.Add(Campo)
		Next
		' zClsFoco highlights the field with the focus.

		' Both dates are typed day/month/year; the dates they bound are read from
		' AlbaranesC_Cabecera.Codigo (FiltrarPedidos).
		FechaFinal.MaskInput = "dd/mm/yyyy"
		FechaInicial.MaskInput = "dd/mm/yyyy"

		FechaFinal.Focus()

	End Sub

	''' <summary>
	''' Drops the active row before emptying the header, line and subline tables, then reloads the
	''' grid layout for AlbaranesC_Cabecera.
	''' </summary>
	Private Sub LimpiarInforme()
		Grid.Select()
		Grid.ActiveRow = Nothing

		AlbaranesDataSet.AlbaranesC_Cabecera.Clear()
		AlbaranesDataSet.AlbaranesC_Lineas.Clear()
		AlbaranesDataSet.AlbaranesC_Sublineas.Clear()
		AlbaranesDataSet.AlbaranesC_Sublineas_TyC.Clear()

		GCAbono.CargaLayoutGridNormal(Grid, "AlbaranesC_Cabecera", True, True, , , , , , , , , , , , , True)

	End Sub

#Region " Windows Form Designer generated code "

    Private Sub New()
        MyBase.New()

        'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
        'Llamada necesaria para el Diseñador
        InitializeComponent()

    End Sub


#End Region


	''''''' Areas de esta clase donde subcrtibo eventos de otros objetos ''''''''''''''''''''''''''''''''''''
	Private Sub Leer_Click(ByVal sender As System.Object, ByVal e As System.Object) Handles Leer.Click

		' Count is an Integer used as a Boolean, so a count of 0 skips this block and any other
		' count, such as 5, runs it.
		If Grid.Rows.Count Then
			Grid.MostrarPrimeraLinea()
			Grid.Select()
		End If

		' The tables are cleared before the new read, so results from a previous filter never
		' remain on screen.
		LimpiarInforme()

		FiltrarPedidos()


	End Sub

	Private Sub Funcion6_Click(ByVal sender As System.Object, ByVal e As System.Object) Handles Funcion6.Click
		Me.Close()
	End Sub

	Private Sub FormConsultaalbaranesCompra_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
		Call Iniciar()
	End Sub

	Private Sub Grid_CellChange(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles Grid.CellChange
		' Any edit in the grid clears the loaded results, but only once LblTipoIni has been set.
		If Not LblTipoIni Is Nothing Then
			LimpiarInforme()
		End If

	End Sub

	Private Sub BuscarTipoFin_Click(ByVal sender As System.Object, ByVal e As System.Object) Handles BuscarTipoFin.Click
		LimpiarInforme()
	End Sub


	Private Sub Leer_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Leer.LostFocus

	End Sub


    Private Sub BuscarTipoIni_Click_1(ByVal sender As Object, ByVal e As EventArgs) Handles BuscarTipoIni.Click

    End Sub
End Class
