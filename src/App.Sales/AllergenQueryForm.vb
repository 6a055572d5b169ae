' Declares a form class that holds only private per-instance state: typed rows from the
' DsParametrosTpv and DsPerfilesTpv datasets, a TallaColorCopa value and a DataTable.
Imports CapaDatos.DsParametrosTpv
Imports CapaDatos.DsPerfilesTpv
Imports System.Windows.Forms, CapaUtil.ModTiposTPV
Imports CapaUtil
Imports CapaDatos

Public Class AllergenQueryForm

	Private bProcesando As Boolean
	Private nDepartamentoSel As Integer

	''' <summary>
	''' These row references start as Nothing, so any read must come after an assignment.
	''' </summary>
	Dim tArticulo As DsParametrosTpv.Tpv_ArticulosRow
	Dim tArticuloPerfil As DsPerfilesTpv.Tpv_ArticulosPerfilRow

	Dim TallaColorCopaSel As CapaUtil.ModTiposTpv.TallaColorCopa

	''' <summary>
	''' This table starts as Nothing until a DataTable is assigned.
	''' </summary>
	Dim liTablaAlergiasGrupo As DataTable
End Class
