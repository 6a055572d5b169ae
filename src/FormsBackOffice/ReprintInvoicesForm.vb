' Declares part of a form class that inherits CapaUtil.FormBaseVisualConPie and holds one
' event-bound CapaUtil.zClsFoco field.
#Region " Sentencias Imports"

Imports CapaUtil.FuncionesUtiles
Imports CapaUtil.zOperacionesConstantes
Imports CapaRecursos
Imports CapaUtil
Imports CapaDatosProcesos
Imports CapaDatos
Imports Infragistics.Win

#End Region

Partial Public Class ReprintInvoicesForm

    Inherits CapaUtil.FormBaseVisualConPie

#Region " Código generado por el Diseñador de Windows Forms "

    ''' <summary>
    ''' WithEvents lets methods declared with Handles on this field receive its events; the field
    ''' stays Nothing until assigned.
    ''' </summary>
    Dim WithEvents fco_BtnBuscarTerminal As CapaUtil.zClsFoco

#End Region

#Region " Declaraciones de campos/propiedades a nivel de formulario "

#End Region

#Region " Declaraciones y Procedimientos para desbloquear o bloquear botones "

#End Region

#Region " Métodos y Procedimientos "


#End Region

End Class
