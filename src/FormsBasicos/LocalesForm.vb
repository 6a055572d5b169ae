' Wires the locales form's data: on the table-activation event, the configuration object receives
' a maintenance object, this form's dataset and its binding source.
Imports CapaNegocio
Imports CapaDatos
Imports CapaUtil
Imports System.Data.SqlClient

Public Class LocalesForm
#Region "--- >>> DECLARACIONES <<< ---"

#End Region

#Region "--- >>> CONFIGURACION <<< ---"

    Private Sub ConfigurarAntesDelInicializar(ByVal c As zClsMtoCfgForm) Handles Me.cfg_ActivarTabla
        c.Ref_Mto = New CapaDatosProcesos.LocalesMaintenance
        c.Ref_DataSet = LocalesDataSet
        c.AddBs(LocalesBindingSource)
    End Sub

    ''' <summary>
    ''' Has an empty body, so the control-configuration event changes nothing here.
    ''' </summary>
    Private Sub ConfigurarDespuesDelInicializar() Handles Me.cfg_ConfigurarControles
    End Sub

#End Region

#Region "--- >>> CARGA E INICIALIZACION <<< ---"
#End Region

#Region "--- >>> FUNCIONAMIENTO <<< ---"
#End Region

End Class
