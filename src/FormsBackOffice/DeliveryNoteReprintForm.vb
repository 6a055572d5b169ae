Imports CapaDatos
Imports CapaRecursos
Imports CapaUtil
Imports CapaDatosProcesos
Imports ReportUtilCRXI
Imports Traducs.Traduc
Imports CapaDatosProcesos.clsUsuarios
Imports CapaDatosGestion
Imports ControlFiscal.clsPrintCRLimpiarIP
Imports ControlFiscal.clsPrintCREjecutarLimpiarIP

Public Class DeliveryNoteReprintForm
    Inherits FormBaseVisualConPie

    Dim blnaceptado As Boolean

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Controls exist only after InitializeComponent runs; its AcceptButton and CancelButton fields
    ''' shadow the Form properties instead of setting them.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private WithEvents pFoco As zClsFoco
#End Region

End Class
