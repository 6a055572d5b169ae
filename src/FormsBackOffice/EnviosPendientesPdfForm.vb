' Partial form class extending FormBaseVisualConPie that holds a read-only focus helper and a
' dataset field.
Imports CapaDatos.TiposCliente
Imports CapaUtil.Variaveis
Imports CapaUtil


Partial Public Class EnviosPendientesPdfForm
    Inherits CapaUtil.FormBaseVisualConPie


#Region "Variables"
    'Foco
    Private ReadOnly focoHelper As CapaUtil.zClsFoco
    ''' <summary>
    ''' Declared without an initializer, so it stays Nothing until something assigns it.
    ''' </summary>
    Private dsEnvios As CapaDatos_Comunicaciones.DsEnviosPendientesPDF

#End Region

End Class
