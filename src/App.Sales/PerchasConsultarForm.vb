' Declares private state for this form: one ImpresorasRow and an Integer selection.
Imports CapaUtil.Utilidades
Imports CapaUtil
Imports CapaDatos

Public Class PerchasConsultarForm
#Region " Atributos "
    Private Percha As DsImpresoras.ImpresorasRow
    Private ArmarioSeleccionado As Integer
#End Region

End Class
