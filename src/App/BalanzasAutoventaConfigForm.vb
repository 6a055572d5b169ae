' A configuration form with an editable grid of article lines, which is checked when saving, and a
' button that opens printer maintenance. On load the grid is built, bound and given Excel-style
' hot keys, and the filter button is disabled.
Imports CapaUtil.Utilidades
Imports CapaUtil.Utilidades.Validaciones

Public Class BalanzasAutoventaConfigForm
    Private Tabla_Perfiles As DataTable
    Private Tabla_Lineas As DataTable

#Region " Inicialización del Formulario"
    Private Sub FrmConfig_BalanzasAutoventa_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        AccessibleName = "FrmConfig_BalanzasAutoventa"
        Me.Configurar_Grid()
        Me.btnFiltrar.Enabled = False

    End Sub
    ''' <summary>
    ''' The order matters: columns are added first, then table defaults and Enlazar, and finally
    ''' CrearBinding before Codigo_Articulo is made read-only.
    ''' </summary>
    Private Sub Configurar_Grid()

        Me.Terminal.Enabled = False
        With LinesGrid
            'CREAMOS LAS COLUMNAS NECESARIAS
            .Columnas.Add("Terminal", "Terminal", False)
            .Columnas.Add("Linea", "Linea", False)
            .Columnas.Add("Codigo_Articulo", "Código.", 200, DataGridViewContentAlignment.MiddleCenter)
            .Columnas.Add("Descripcion", "Descripción Artículo.", 390)
            .Columnas.Add("Numero_Identificador", "N.Identificador ", 100, DataGridViewContentAlignment.MiddleCenter)
            .Columnas.Add("Posicion", "Posicion", 90, DataGridViewContentAlignment.MiddleRight, "N0")

            .AsignarTooltipColumna("Codigo_Articulo", "El Código de la etiquueta cuando la llega a la pasarela.")
            .AsignarTooltipColumna("Numero_Identificador", "El Número Identificador CODIGO-BARAS-ID-IMPORTE-UNIDADES")

            'CARGAMOS NUESTRAS TABLAS DONDE TRABAJAREMOS CON LA INFORMACION DEL GRID
            .Tabla.Columns("Numero_Identificador").DefaultValue = 1
            ' New rows get Numero_Identificador = 1 because the table column's DefaultValue is set
            ' before the grid is bound.
            .Enlazar()

            'ASIGNAMOS LOS HOT-KEY QUE DESEAMOS TRABAJAR (LO NORMAL SON LOS DE EXCEL)
            .HotKeysExcel = True
            .CrearBinding()
            .SoloLectura("Codigo_Articulo")
        End With
    End Sub

    Private Sub FormBase_BotonGuardar(ByVal Grabar As Boolean) Handles MyBase.BotonGuardar
        If Grabar Then
            ' Only a save request (Grabar True) is validated; if the grid is invalid, the handler
            ' returns early.
            If Not LinesGrid.ValidarGrid() Then
                Exit Sub
            End If
        End If

    End Sub

    Private Sub TellaNoBotonMto1_BotonClick(ByVal sender As Object, ByVal e As CapaUtil.ClickBotonEventArgs) Handles PrinterMaintenanceButton.BotonClick
        ' The action depends on the clicked item's name: only "Impresoras" is handled, and any
        ' other name does nothing.
        Select Case e.XtrData.Name
            Case "Impresoras" : Dispositivo.Mto_Impresora(Impresora, PrinterDescriptionLabel)
        End Select
    End Sub

#End Region

End Class
