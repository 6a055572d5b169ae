#Region "Imports"
Imports CapaDatos
Imports CapaDatos.DsParametrosTpv
Imports CapaDatos.Engine
Imports CapaRecursos
Imports CapaUtil
Imports CapaUtil.zFormatStr
Imports Infragistics.Win.UltraWinGrid
#End Region

Partial Public Class EncargosApuntarForm
    Inherits CapaUtil.FormBaseVisualConPie
    Private mTablaFormasDePago As FormasDePagoDataTable
    Private mParamTerminal As ParametrosDelTerminalRow
    Private mFechaValor As Date
    Private mFechadeValor As Date
    Private mPrevision As Integer
    Private mCambiada As Boolean
    Private mImpresora As DsImpresoras.ImpresorasRow
    Private mEntregaCta As Decimal
    Private mAcuenta As Decimal
    Private mConArticulos As Boolean
    ''' <summary>
    ''' The order (LibretaEncargos_Cabecera.Numero) whose lines are shown; the opener sets it first.
    ''' </summary>
    Friend NumeroLibretaEnc As Decimal

#Region "Load"
#End Region

#Region "Cargar Formulario"
    Private Sub VisualizarDatos()
        ' Inicializamos los necesarios pero en concreto cargamos el grid de LibretaEncargos
        ConfigurarPantalla()
        ConfigurarGrid()
    End Sub
#End Region

#Region "Preparar Grid"
    Private Sub ConfigurarGrid()
        LineasBindingSource.DataSource = DatosLibretaEncargos.LibretaEncargos_Lineas
        ' Only the lines of order NumeroLibretaEnc are loaded. This runs after the grid is bound
        ' to this table, so the grid tracks the rows as they arrive.
        Using Adaptador As New CapaUtil.zTableAdapter
            Adaptador.FillRawconParametros(DatosLibretaEncargos.LibretaEncargos_Lineas, "SELECT * FROM LibretaEncargos_Lineas WHERE Numero = @Numero", False, True, New List(Of System.Data.SqlClient.SqlParameter) From {New System.Data.SqlClient.SqlParameter("@Numero", NumeroLibretaEnc)})
        End Using
    End Sub

    Private Sub ConfigurarPantalla()
        ' The title reads NumeroLibretaEnc when this runs, so it must already hold the order's
        ' number before VisualizarDatos is called.
        Me.Text = "Apuntar Encargo Nº " & NumeroLibretaEnc.ToString
    End Sub
#End Region

    Private Sub BotonCancelar_Click(sender As Object, e As EventArgs) Handles BotonCancelar.Click
        Close()
    End Sub
End Class
