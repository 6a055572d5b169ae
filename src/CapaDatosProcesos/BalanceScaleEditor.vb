' Holds the state of a scale-based editing session: weight, scale code, article, department and
' auto-sale tables, a cash drawer journal entry, packing profile and printer. It reports to its
' host through three events: a message with an icon, a dialog, and a weight change carrying price
' and reference.
Imports System.Windows.Forms

Partial Public Class BalanceScaleEditor

	Implements IDisposable

	Private xPeso As Decimal
	Public _scaleCode As String
	Private xTblArticulos As CapaDatos.DsArticulos.ArticulosDataTable
	Private xTblDepartamentos As CapaDatos.DsDepartamentos.DepartamentosDataTable
	Private xCodigoDepartamento As String
	Private xTblBalanzasAutoventa As CapaDatos.DsBalanzasAutoventa.AutoventaDataTable
	Private xDrAutoventa As CapaDatos.DsBalanzasAutoventa.AutoventaRow
	Private xDrComanda As CashDrawerJournal
	Private xEtiquetaEmpaquetado As Boolean
	Private xImpresora As CapaUtil.zIImpresor
	Private xDrPerfil_DeEmpaquetado As CapaDatos.DsPerfilDeEmpaquetado.Perfil_DeEmpaquetadoRow
	Private xDrBalanzasAutoventa As CapaDatos.DsBalanzasAutoventa.BalanzasAutoventaRow
	Private xProducto As Decimal
	Private xReferenciaLeida As String

	Public Event MessageIconRaised As MessageIconHandler
	Public Event DialogRaised As DialogHandler
	Public Event WeightChanged As WeightChangedHandler

	Public Delegate Sub MessageIconHandler(ByVal message As String, ByVal icon As MessageBoxIcon)
	''' <summary>
	''' The answer comes back through ByRef result, so the raising code reads it after RaiseEvent
	''' returns; with no subscriber, result keeps the value it had before.
	''' </summary>
	Public Delegate Sub DialogHandler(ByVal message As String, ByVal buttons As MessageBoxButtons, ByVal icon As MessageBoxIcon, ByVal defaultButton As MessageBoxDefaultButton, ByRef result As DialogResult)
	Public Delegate Sub WeightChangedHandler(ByVal weight As Decimal, ByVal price As Decimal, ByVal reference As String)

End Class
