Imports CapaUtil

Partial Public Class SalesNoteExportForm
    Inherits FormBaseVisualConPie


#Region " CONSTRUCTORES / DISPOSE.. : Constructores Públicos y Dispose"
    ''' <summary>
    ''' The name given to the base matches Me.Name in InitializeComponent, which also fills the
    ''' inherited PanelPie and PanelPpal.
    ''' </summary>
    Public Sub New()

        'Deshabilitamos el botón de Salir, impedir Cursor Ocupado y definimos la descripción del Formulario
        MyBase.New(True, False, EnumModosDeTrabajoBasicos.MantenimientoSinPK, "FormExportAlbaVentas", "EXPORTACIÓN DE ALBARANES DE VENTA")

#Region " El código de Inicialización es de DISEÑO "
        ' El Diseñador de Windows Forms requiere la siguiente llamada
        InitializeComponent()
#End Region

    End Sub

#End Region


End Class
