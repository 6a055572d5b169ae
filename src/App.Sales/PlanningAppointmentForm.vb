' Declares private state for a partial form class: typed data table and rows, a text editor
' reference, a numeric cap and a modified flag.
Imports CapaDatos
Imports CapaUtil

Partial Public Class PlanningAppointmentForm
    Private tpvDepartamentosAsociadosDataTable As DsPerfilesTpv.Tpv_DepartamentosAsociadosPerfilDataTable
    ''' <summary>
    ''' A Const is implicitly Shared in Visual Basic, so every form instance uses this single fixed
    ''' value.
    ''' </summary>
    Const fTopeArt As Decimal = 99999999
    Private NumRegistrosIzq As Decimal
    Private bDatosModificados As Boolean
    Private VendedorActivo As Integer
    Private Row As DsPlanning.Planning_CitaRow
    Private RowPrinterTicket As DsImpresoras.ImpresorasRow
    Private EditorTextoActivo As TellaNoEditorTexto
    Private ValorIntroducido As Decimal
End Class
