' Puts the form into add mode by appending a blank row to the configuration binding source when
' the base form raises its control-configuration event.
Imports Utilidades
Imports Utilidades.IOUtilidades

Imports CapaUtil
Imports CapaUtil.Utilidades.LOG

Imports CapaDatos.DsConfig_InformeEmailPersonalizadoCierreTableAdapters
Imports CapaDatos.CDBNul

Partial Public Class ClosingEmailReportForm
    Inherits CapaUtil.zFormBase

#Region "INICIAR EDICION ( ULTIMAS LINEAS DEL _Load )"

    Private Sub IniciarEdicion() Handles Me.cfg_ConfigurarControles

        ' AddNew makes the new row current, so bound controls edit it until the edit is ended or
        ' cancelled.
        Me.ConfigBindingSource.AddNew()


    End Sub
#End Region
End Class
