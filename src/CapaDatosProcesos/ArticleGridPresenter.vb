' Presents article lines in an Infragistics UltraGrid and carries two socket commands that send a
' notice to kitchen monitors. The presenter stores display settings through write-only properties,
' and ConfigureGrid lays out a single band with ten captioned, ordered columns, number masks built
' from zDecimales, and grouping by value. RowHeight and FontSize must be set before ConfigureGrid
' runs, because it compares them. The list command sends one notice per monitor through the shared
' EnviarAviso of the single command. EnviarAviso picks a WCF binding from the address and turns
' any failure into error text on that monitor's answer.
Imports System.Xml.XPath
Imports CapaUtil
Imports Traducs.Traducs

Public Class ArticleGridPresenter

	Private ReadOnly columnIndexes As Dictionary(Of String, Integer)
	Private ReadOnly columnNames As List(Of String)
	Private WithEvents articleGrid As Infragistics.Win.UltraWinGrid.UltraGrid
	Private Const DefaultFontSize As Single = 8.25
	Private ReadOnly layoutName As String
	Private ReadOnly savedColumnIndexes As Dictionary(Of String, Integer)
	Private ReadOnly savedColumnNames As List(Of String)
	Private isVisibleValue As Boolean
	Private isEditableValue As Boolean
	''' <summary>
	''' ConfigureGrid compares this value with fontSizeValue. Both start at 0, so if neither is set
	''' they count as equal.
	''' </summary>
	Private rowHeightValue As Single
	Private fontSizeValue As Single
	Private compactMode As Boolean

	''' <summary>
	''' Backing store for IsSelectable; only that setter writes it.
	''' </summary>
	Private Property SelectionEnabled As Boolean

	''' <summary>
	''' Every column named below must exist in band 0 of the bound grid, because each one is
	''' addressed by key through Columns.Item.
	''' </summary>
	Private Sub ConfigureGrid()
		With articleGrid.DisplayLayout
			' Bands and columns that appear after this layout is applied start hidden instead of
			' shown.
			.NewBandLoadStyle = Infragistics.Win.UltraWinGrid.NewBandLoadStyle.Hide
			.NewColumnLoadStyle = Infragistics.Win.UltraWinGrid.NewColumnLoadStyle.Hide
			' OutlookGroupBy allows rows to be grouped by column value, while the drag area for
			' grouping stays hidden.
			.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
			.GroupByBox.Hidden = True
			.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.None
			.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Vertical
			.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
			.Override.CellAppearance.BorderAlpha = Infragistics.Win.Alpha.Opaque
			.Override.RowAppearance.BorderAlpha = Infragistics.Win.Alpha.Opaque
			' Auto-sizing a column measures only the rows currently visible, not the whole data
			' set.
			.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.VisibleRows
			' Header clicks select instead of sort, columns cannot be selected, and only one row
			' at a time can be selected.
			.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.Select
			.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
			.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
			.Override.GroupByRowPadding = 0
			.Override.GroupByRowExpansionStyle = Infragistics.Win.UltraWinGrid.GroupByRowExpansionStyle.ExpansionIndicatorAndDoubleClick
			.Override.GroupByRowInitialExpansionState = Infragistics.Win.UltraWinGrid.GroupByRowInitialExpansionState.Expanded
			' Empty rows are drawn to fill the space below the last data row.
			.EmptyRowSettings.ShowEmptyRows = True

			.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
			With articleGrid.DisplayLayout.Bands(0)
				' Every column starts hidden. The lines below then order, caption, mask and align,
				' by name, the columns this layout uses.
				For Each Column As Infragistics.Win.UltraWinGrid.UltraGridColumn In .Columns
					Column.Hidden = True
				Next
				' Unidades through Motivo_Invitacion take display positions 0 to 9, left to right.
				.Columns.Item("Unidades").Header.VisiblePosition = 0
				.Columns.Item("Descripcion").Header.VisiblePosition = 1
				.Columns.Item("PrecioAlfa").Header.VisiblePosition = 2
				.Columns.Item("SupleAlfa").Header.VisiblePosition = 3
				.Columns.Item("DtoAlfa").Header.VisiblePosition = 4
				.Columns.Item("TotalAlfa").Header.VisiblePosition = 5
				.Columns.Item("Empleado").Header.VisiblePosition = 6
				.Columns.Item("Nivel_Impresion").Header.VisiblePosition = 7
				.Columns.Item("Submesa").Header.VisiblePosition = 8
				.Columns.Item("Motivo_Invitacion").Header.VisiblePosition = 9

				' Captions come from Traduc by numbered text.
				.Columns.Item("Unidades").Header.Caption = Traduc(3919)
				.Columns.Item("Descripcion").Header.Caption = Traduc(3794)
				.Columns.Item("PrecioAlfa").Header.Caption = Traduc(3530)
				.Columns.Item("SupleAlfa").Header.Caption = Traduc(4399)
				.Columns.Item("DtoAlfa").Header.Caption = Traduc(4161)
				.Columns.Item("TotalAlfa").Header.Caption = Traduc(3777)
				.Columns.Item("Empleado").Header.Caption = Traduc(4500)
				.Columns.Item("Nivel_Impresion").Header.Caption = Traduc(4502)
				.Columns.Item("Submesa").Header.Caption = Traduc(3431)
				.Columns.Item("Motivo_Invitacion").Header.Caption = Traduc(19998)

				' Masks go on the numeric columns (Precio, Suplemento and so on), while captions
				' and alignment go on the Alfa columns. Each mask is a signed number with ten
				' integer digits in locale format, and its decimals come from zDecimales. For
				' example, with zDecimales.Uds = 3 the mask reads {LOC}{double:-10.3}.
				.Columns.Item("Unidades").MaskInput = "{LOC}{double:-10." & zDecimales.Uds & "}"
				.Columns.Item("Precio").MaskInput = "{LOC}{double:-10." & zDecimales.Precio & "}"
				.Columns.Item("Suplemento").MaskInput = "{LOC}{double:-10." & zDecimales.PrecioParaTotal & "}"
				' Dto1_Importe and Total_Linea reuse Suplemento's mask, so all three follow
				' zDecimales.PrecioParaTotal.
				.Columns.Item("Dto1_Importe").MaskInput = .Columns.Item("Suplemento").MaskInput
				.Columns.Item("Total_Linea").MaskInput = .Columns.Item("Suplemento").MaskInput

				' Numbers are right-aligned, text is left-aligned, and Nivel_Impresion is centred.
				.Columns.Item("Unidades").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
				.Columns.Item("Descripcion").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Left
				.Columns.Item("PrecioAlfa").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
				.Columns.Item("SupleAlfa").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
				.Columns.Item("DtoAlfa").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
				.Columns.Item("TotalAlfa").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
				.Columns.Item("Empleado").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
				.Columns.Item("Nivel_Impresion").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Center
				.Columns.Item("Submesa").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
				.Columns.Item("Motivo_Invitacion").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Left
				' Each header copies its cell's alignment so captions line up with values.
				' Submesa's header is set to Right directly, which matches its cell.
				.Columns.Item("Unidades").Header.Appearance.TextHAlign = .Columns.Item("Unidades").CellAppearance.TextHAlign
				.Columns.Item("Descripcion").Header.Appearance.TextHAlign = .Columns.Item("Descripcion").CellAppearance.TextHAlign
				.Columns.Item("PrecioAlfa").Header.Appearance.TextHAlign = .Columns.Item("PrecioAlfa").CellAppearance.TextHAlign
				.Columns.Item("SupleAlfa").Header.Appearance.TextHAlign = .Columns.Item("SupleAlfa").CellAppearance.TextHAlign
				.Columns.Item("DtoAlfa").Header.Appearance.TextHAlign = .Columns.Item("DtoAlfa").CellAppearance.TextHAlign
				.Columns.Item("TotalAlfa").Header.Appearance.TextHAlign = .Columns.Item("TotalAlfa").CellAppearance.TextHAlign
				.Columns.Item("Empleado").Header.Appearance.TextHAlign = .Columns.Item("Empleado").CellAppearance.TextHAlign
				.Columns.Item("Nivel_Impresion").Header.Appearance.TextHAlign = .Columns.Item("Nivel_Impresion").CellAppearance.TextHAlign
				.Columns.Item("Submesa").Header.Appearance.TextHAlign = Infragistics.Win.HAlign.Right
				.Columns.Item("Motivo_Invitacion").Header.Appearance.TextHAlign = .Columns.Item("Motivo_Invitacion").CellAppearance.TextHAlign

				' These band-level overrides take precedence over the layout-wide ones above, so
				' GroupByRowPadding is -1 for this band, not 0.
				.Override.AllowGroupBy = Infragistics.Win.DefaultableBoolean.True
				.Override.GroupByRowPadding = -1
				' Traduc(15779) is used as a format string. Its {0} receives the literal [value]
				' token, which the grid replaces with each group's value.
				.Override.GroupByRowDescriptionMask = String.Format(Traduc(15779), "[value]")

				' When RowHeight equals FontSize, Descripcion's cell and header font sizes are set
				' to -1. For example, 12 and 12 trigger this, 12 and 10 do not, and leaving both
				' unset (0 and 0) also triggers it.
				If rowHeightValue = fontSizeValue Then
					.Columns.Item("Descripcion").CellAppearance.FontData.SizeInPoints = -1
					.Columns.Item("Descripcion").Header.Appearance.FontData.SizeInPoints = -1
				End If
			End With
		End With
	End Sub

	Public WriteOnly Property IsEditable() As Boolean
		Set(Value As Boolean)
			If Me.isEditableValue <> Value Then Me.isEditableValue = Value
		End Set
	End Property

	Public WriteOnly Property IsSelectable() As Boolean
		Set(Value As Boolean)
			If Me.SelectionEnabled <> Value Then Me.SelectionEnabled = Value
		End Set
	End Property

	''' <summary>
	''' Only Compact turns compactMode on; Default, or any other value cast to the enum, turns it
	''' off.
	''' </summary>
	Public WriteOnly Property Mode() As DisplayMode
		Set(Value As DisplayMode)
			Me.compactMode = (Value = DisplayMode.Compact)
		End Set
	End Property

	Public WriteOnly Property RowHeight() As Single
		Set(Value As Single)
			Me.rowHeightValue = Value
		End Set
	End Property

	Public WriteOnly Property FontSize() As Single
		Set(Value As Single)
			Me.fontSizeValue = Value
		End Set
	End Property

	''' <summary>
	''' IsVisible is the only readable setting; the others are write-only.
	''' </summary>
	Public Property IsVisible() As Boolean
		Get
			Return Me.isVisibleValue
		End Get
		Set(Value As Boolean)
			If Me.isVisibleValue <> Value Then Me.isVisibleValue = Value
		End Set
	End Property

	Enum DisplayMode
		[Default]
		Compact
	End Enum

End Class

''' <summary>
''' Sends one notice to every monitor in Vin.Monitores and answers with a list holding one entry per
''' monitor, in input order.
''' </summary>
Public Class SetKitchenMonitorNoticeListCommand
	Inherits CapaUtil.BdpSocketCommand(Of LantaZa.EstadoEntrega_Comandos_InOut.wsInputSetAvisoMonitorCocina, List(Of LantaZa.EstadoEntrega_Comandos_InOut.wsOutputSetAvisoMonitorCocina))

	''' <summary>
	''' Reflection on the running getter yields its declaring class, so sID is this class's own
	''' name.
	''' </summary>
	Public Overrides ReadOnly Property sID As String
		Get
			Return System.Reflection.MethodInfo.GetCurrentMethod.DeclaringType.Name
		End Get
	End Property

	''' <summary>
	''' Sends the notice to each monitor through the kitchen service; one answer per monitor.
	''' </summary>
	Public Overrides Sub EjecutarProceso(Vin As LantaZa.EstadoEntrega_Comandos_InOut.wsInputSetAvisoMonitorCocina, Vo As List(Of LantaZa.EstadoEntrega_Comandos_InOut.wsOutputSetAvisoMonitorCocina), Session As CapaUtil.IBdpSocketSessionInfo)
		' EnviarAviso catches its own failures, so an unreachable monitor adds an entry with an
		' error and the loop carries on. An empty Monitores gives an empty list.
		For Each Monitor As String In Vin.Monitores
			Vo.Add(SetKitchenMonitorNoticeCommand.EnviarAviso(Vin, Monitor))
		Next
	End Sub

	''' <summary>
	''' Without an error the list is empty. With an error it holds a single entry that carries only
	''' ErrorMessage.
	''' </summary>
	Public Overrides Function CrearObjetoSalida(sError As String) As List(Of LantaZa.EstadoEntrega_Comandos_InOut.wsOutputSetAvisoMonitorCocina)
		Dim Lista As New List(Of LantaZa.EstadoEntrega_Comandos_InOut.wsOutputSetAvisoMonitorCocina)
		If sError <> "" Then Lista.Add(New LantaZa.EstadoEntrega_Comandos_InOut.wsOutputSetAvisoMonitorCocina With {.ErrorMessage = sError})
		Return Lista
	End Function

	Public Overrides Sub onDispose()
	End Sub

End Class
''' <summary>
''' Sends the same notice to a single monitor: only the first address in Vin.Monitores is used, and
''' the answer is one object.
''' </summary>
Public Class SetKitchenMonitorNoticeCommand
	Inherits CapaUtil.BdpSocketCommand(Of LantaZa.EstadoEntrega_Comandos_InOut.wsInputSetAvisoMonitorCocina, LantaZa.EstadoEntrega_Comandos_InOut.wsOutputSetAvisoMonitorCocina)

	Public Overrides ReadOnly Property sID As String
		Get
			Return System.Reflection.MethodInfo.GetCurrentMethod.DeclaringType.Name
		End Get
	End Property

	''' <summary>
	''' Sends the notice to the first monitor given.
	''' </summary>
	Public Overrides Sub EjecutarProceso(Vin As LantaZa.EstadoEntrega_Comandos_InOut.wsInputSetAvisoMonitorCocina, Vo As LantaZa.EstadoEntrega_Comandos_InOut.wsOutputSetAvisoMonitorCocina, Session As CapaUtil.IBdpSocketSessionInfo)
		' With no monitors, FirstOrDefault gives Nothing. StartsWith then throws inside
		' EnviarAviso's Try, so the answer comes back with that exception's text and no Monitor.
		Dim Respuesta = EnviarAviso(Vin, Vin.Monitores.FirstOrDefault)
		' Vo is the object passed in, so the fields are copied into it instead of the reference
		' being replaced.
		Vo.Monitor = Respuesta.Monitor
		Vo.Resultado = Respuesta.Resultado
		Vo.ErrorMessage = Respuesta.ErrorMessage
	End Sub

	''' <summary>
	''' The kitchen service's Aviso at the monitor's address (net.tcp or http, as the order closing
	''' reaches it); the error text where it can't be reached.
	''' </summary>
	Friend Shared Function EnviarAviso(Vin As LantaZa.EstadoEntrega_Comandos_InOut.wsInputSetAvisoMonitorCocina, Monitor As String) As LantaZa.EstadoEntrega_Comandos_InOut.wsOutputSetAvisoMonitorCocina
		' Monitor is recorded before the Try, so even a failed answer says which monitor it
		' belongs to.
		Dim Respuesta As New LantaZa.EstadoEntrega_Comandos_InOut.wsOutputSetAvisoMonitorCocina With {.Monitor = Monitor}
		Try
			Dim binding As System.ServiceModel.Channels.Binding
			If Monitor.StartsWith("net.tcp", StringComparison.OrdinalIgnoreCase) Then
				binding = New System.ServiceModel.NetTcpBinding()
			Else
				binding = New System.ServiceModel.BasicHttpBinding()
			End If
			Dim cocina As New ClienteWCFCocina.CocinaClient(binding, New System.ServiceModel.EndpointAddress(Monitor))
			' Resultado is whatever Aviso returns. On an exception it keeps its default and only
			' ErrorMessage is set.
			Respuesta.Resultado = cocina.Aviso(Vin.Mensaje, Vin.Terminal, Vin.CodEmpleado, Vin.NombreEmpleado)
			cocina.Close()
		Catch ex As Exception
			Respuesta.ErrorMessage = ex.Message
		End Try
		Return Respuesta
	End Function

	''' <summary>
	''' Unlike the list command, this error answer is created even when sError is empty.
	''' </summary>
	Public Overrides Function CrearObjetoSalida(sError As String) As LantaZa.EstadoEntrega_Comandos_InOut.wsOutputSetAvisoMonitorCocina
		Return New LantaZa.EstadoEntrega_Comandos_InOut.wsOutputSetAvisoMonitorCocina With {.ErrorMessage = sError}
	End Function

	Public Overrides Sub onDispose()
	End Sub


End Class
