Imports CapaNegocio
Imports CapaDatos
Imports CapaUtil
Imports System.Data.SqlClient

Public Class LocalesForm
#Region "--- >>> DECLARACIONES <<< ---"

#End Region

#Region "--- >>> CONFIGURACION <<< ---"

    Public Overrides Sub ConfigurarAntesDelInicializar()
        ' Set in the before-initialize hook, so the base form already has this table when it
        ' initializes.
        Me.Cfg_TablaEHCS = cGlobal.CONST_TABLA_EHCS_BASICO_LOCALES
    End Sub

    Public Overrides Sub ConfigurarDespuesDelInicializar()
    End Sub

#End Region

#Region "--- >>> CARGA E INICIALIZACION <<< ---"
#End Region

#Region "--- >>> FUNCIONAMIENTO <<< ---"
#End Region

End Class
