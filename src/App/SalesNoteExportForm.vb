Imports CapaUtil

Partial Public Class SalesNoteExportForm
    Inherits FormBaseVisualConPie


#Region " CONSTRUCTORES / DISPOSE.. : Constructores Públicos y Dispose"
    ''' <summary>
    ''' The name given to the base matches Me.Name in InitializeComponent, which also fills the
    ''' inherited PanelPie and PanelPpal.
    ''' </summary>
    Public Sub New()

        'El nombre (FormExportAlbaVentas) y la descripción del Formulario los da InitializeComponent
        MyBase.New()

#Region " El código de Inicialización es de DISEÑO "
        ' El Diseñador de Windows Forms requiere la siguiente llamada
        InitializeComponent()
#End Region

    End Sub

#End Region


End Class
