' Sets up the orders grid's single band each time its layout initializes. It makes sure four extra
' columns exist, hides every column, then shows three fixed columns plus those enabled by the
' delivery configuration flags and the Sinqro switch. It then orders, captions, aligns and sizes
' them. If the visible widths fit inside the grid, the grid grows once into the row of horizontal
' scroll buttons, which are then hidden. deliveryConfig and sinqroEnabled must be assigned before
' the grid's layout initializes, since both are read here.
Imports System.Windows.Forms
Imports CapaUtil
Imports System.Data
Imports FormsBasicos
Imports CapaDatos
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win
Imports CapaRecursos
Imports Traducs.Traducs

Imports System.Drawing
Public Class DeliveryOrdersForm


#Region "Declaraciones"

  Private busyFlag As Boolean
  Private selectedTerminal As Integer
  Private selectedOrderNumber As Decimal
  Private selectedOrderNumbers() As Decimal
  Private ordersTable As DataTable 'Tabla donde se irán acumulando las comandas


  ''' <summary>
  ''' Its Comandas_* flags decide which optional columns the grid shows.
  ''' </summary>
  Private deliveryConfig As DsConfigSDO.ConfigSDORow

  Private orderAmount As Decimal
  Private orderDate As Date
  Private driverCode As Integer
  Private collectedAmount As Decimal
  Private pendingAmount As Decimal
  Private customerName As String
  Private changeAmount As Decimal

  Private canInvoice As Boolean
  Private canCollect As Boolean
  ''' <summary>
  ''' Shows or hides the three Sinqro columns as one group.
  ''' </summary>
  Private sinqroEnabled As Boolean
  ''' <summary>
  ''' Also keeps the 41-pixel growth below from running a second time if the layout initializes
  ''' again.
  ''' </summary>
  Private gridExpanded As Boolean 'El grid ya ocupa la fila de los botones de desplazamiento horizontal

#End Region

#Region "General"

#Region "Métodos Generales"

  ''' <summary>
  ''' Handles every InitializeLayout of the grid, so each step must give the same result when
  ''' repeated; the Exists checks and the gridExpanded guard provide that.
  ''' </summary>
  Private Sub OrdersGrid_InitializeLayout(ByVal sender As Object, ByVal e As System.EventArgs) Handles OrdersGrid.InitializeLayout
    Dim band As UltraGridBand = OrdersGrid.DisplayLayout.Bands(0)


    ' These columns are added as unbound columns when the data source lacks them, so the name
    ' lookups below always find them.
    If Not band.Columns.Exists("DireccionNumero") Then band.Columns.Add("DireccionNumero")

    If Not band.Columns.Exists("Sinqro_Marketplace") Then band.Columns.Add("Sinqro_Marketplace")
    If Not band.Columns.Exists("Sinqro_IdComanda") Then band.Columns.Add("Sinqro_IdComanda")
    If Not band.Columns.Exists("Sinqro_Hora") Then band.Columns.Add("Sinqro_Hora")

    Dim ContadorColumnas As Integer
    ' Everything is hidden first, so any column from the data source that is not shown explicitly
    ' below stays hidden.
    For ContadorColumnas = 0 To band.Columns.Count - 1
      band.Columns(ContadorColumnas).Hidden = True
    Next

    band.Columns("Terminal").Hidden = False
    band.Columns("Numero_Comanda").Hidden = False
    band.Columns("Nombre_Repartidor").Hidden = False
    band.Columns("Nombre_Cliente").Hidden = Not deliveryConfig.Comandas_Nombre
    band.Columns("DireccionNumero").Hidden = Not deliveryConfig.Comandas_Direccion

    band.Columns("Nombre_Zona").Hidden = Not deliveryConfig.Comandas_Zona
    band.Columns("Tel_Fijo_Cliente").Hidden = Not deliveryConfig.Comandas_TelFijo
    band.Columns("Tel_Movil_Cliente").Hidden = Not deliveryConfig.Comandas_TelMovil

    band.Columns("Hora_Apertura").Hidden = Not deliveryConfig.Comandas_HoraInicio
    band.Columns("Sinqro_Marketplace").Hidden = Not sinqroEnabled
    ' Both Sinqro columns copy the marketplace column's state, so the three appear or vanish
    ' together.
    band.Columns("Sinqro_IdComanda").Hidden = band.Columns("Sinqro_Marketplace").Hidden
    band.Columns("Sinqro_Hora").Hidden = band.Columns("Sinqro_Marketplace").Hidden



    ' Positions are fixed whether or not a column is visible; hidden columns simply leave no gap.
    band.Columns("Terminal").Header.VisiblePosition = 0
    band.Columns("Numero_Comanda").Header.VisiblePosition = 1
    band.Columns("Nombre_Repartidor").Header.VisiblePosition = 2

    band.Columns("Nombre_Cliente").Header.VisiblePosition = 3
    band.Columns("Nombre_Zona").Header.VisiblePosition = 4
    band.Columns("DireccionNumero").Header.VisiblePosition = 5
    band.Columns("Tel_Fijo_Cliente").Header.VisiblePosition = 6
    band.Columns("Tel_Movil_Cliente").Header.VisiblePosition = 7
    band.Columns("Hora_Apertura").Header.VisiblePosition = 8
    band.Columns("Sinqro_Marketplace").Header.VisiblePosition = 9
    band.Columns("Sinqro_IdComanda").Header.VisiblePosition = 10
    band.Columns("Sinqro_Hora").Header.VisiblePosition = 11

    band.Columns("Terminal").Header.Caption = Traduc(4383)
    band.Columns("Numero_Comanda").Header.Caption = Traduc(4384)
    band.Columns("Nombre_Repartidor").Header.Caption = Traduc(4385)

    band.Columns("Nombre_Cliente").Header.Caption = Traduc(4041)
    band.Columns("DireccionNumero").Header.Caption = Traduc(3993)

    band.Columns("Nombre_Zona").Header.Caption = Traduc(4386)
    band.Columns("Tel_Fijo_Cliente").Header.Caption = Traduc(4387)
    band.Columns("Tel_Movil_Cliente").Header.Caption = Traduc(4388)


    band.Columns("Hora_Apertura").Header.Caption = Traduc(4389)
    band.Columns("Sinqro_Marketplace").Header.Caption = Traduc(7162)
    band.Columns("Sinqro_IdComanda").Header.Caption = Traduc(1)
    band.Columns("Sinqro_Hora").Header.Caption = Traduc(21415)


    ' Opening time is shown as hours and minutes only.
    band.Columns("Hora_Apertura").MaskInput = "{LOC}hh:mm"

    band.Columns("Terminal").CellAppearance.TextHAlign = HAlign.Right
    band.Columns("Numero_Comanda").CellAppearance.TextHAlign = HAlign.Right

    band.Columns("Tel_Fijo_Cliente").CellAppearance.TextHAlign = HAlign.Right
    band.Columns("Tel_Movil_Cliente").CellAppearance.TextHAlign = HAlign.Right

    band.Columns("Hora_Apertura").CellAppearance.TextHAlign = HAlign.Right
    band.Columns("Sinqro_Hora").CellAppearance.TextHAlign = HAlign.Right

    ' These pixel widths feed the sum below; the Sinqro marketplace and id columns keep their
    ' current width.
    band.Columns("Terminal").Width = 55
    band.Columns("Numero_Comanda").Width = 65
    band.Columns("Nombre_Repartidor").Width = 200
    band.Columns("Nombre_Cliente").Width = 270
    band.Columns("DireccionNumero").Width = 340
    band.Columns("Nombre_Zona").Width = 220
    band.Columns("Tel_Fijo_Cliente").Width = 110
    band.Columns("Tel_Movil_Cliente").Width = 110
    band.Columns("Hora_Apertura").Width = 55
    band.Columns("Sinqro_Hora").Width = 55

    Dim ancho As Integer
    ancho = 0

    Dim i As Integer
    ' Only visible columns count: for example, Terminal 55 + Numero_Comanda 65 + Nombre_Repartidor
    ' 200 + Hora_Apertura 55 gives 375.
    For i = 0 To band.Columns.Count - 1

      If Not band.Columns(i).Hidden Then
        ancho = ancho + band.Columns(i).Width
      End If
    Next

    ' A sum such as 375 against a grid 800 wide means no horizontal scrolling is needed, so the
    ' scroll button row can be taken over.
    If ancho <= OrdersGrid.Width AndAlso Not gridExpanded Then
      ' tamaño del grid
      gridExpanded = True

      ' The grid grows by 41 pixels, and the vertical end and down buttons move by the same amount
      ' so they stay at the grid's lower edge.
      OrdersGrid.Height = OrdersGrid.Height + 41

      VerticalEndButton.Top = VerticalEndButton.Top + 41

      DownButton.Top = DownButton.Top + 41

      LeftButton.Visible = False
      HorizontalHomeButton.Visible = False
      RightButton.Visible = False
      HorizontalEndButton.Visible = False

      ' Columns stretch to fill the widened grid, so the hidden horizontal buttons are not needed.
      OrdersGrid.DisplayLayout.AutoFitStyle = AutoFitStyle.ResizeAllColumns
    End If

    band = Nothing
  End Sub

#End Region

#End Region

End Class
