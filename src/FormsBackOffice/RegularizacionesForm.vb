' Declares the RegularizacionesForm class on top of zFormBase and gives it one string field,
' strAux, which its members can share.
Imports System.Windows.Forms
Imports Infragistics.Win.UltraWinGrid
Imports CapaUtil
Imports Infragistics.Win.UltraWinEditors
Imports System.Data.SqlClient
Imports CapaUtil.Utilidades
Imports CapaUtil.ToolStripRENVEREL
Imports CapaUtil.Cultura
Imports CapaUtil.Construcción
Imports CapaUtil.zHerramientas
Imports CapaDatos_Stocks.DatosRegularizaciones
Imports CapaDatos_Gestion.DatosMotivos
Imports CapaDatos_Gestion.DatosAlmacenes
Imports System.Windows.Forms.KeyEventArgs
Imports System.Deployment.Application
Imports CapaUtil.Impresoras
Imports ReportUtilCRXI.zReportUtil
Imports ReportUtilCRXI.Utilidades
Imports CapaDatos_Comunicaciones.DatosEMPRESAS
Imports ControlFiscal.Utilidades
Imports System.Drawing
Imports ControlFiscal
Imports FormsBasicos
Imports CapaDatosProcesos.zDatosFicheros
Imports CapaDatos_Stocks
Imports CapaDatos_Gestion

Public Class RegularizacionesForm
    Inherits zFormBase

#Region "Globales"

    ''' <summary>
    ''' Dim at class level declares a Private field, so strAux is visible only inside this class and
    ''' holds Nothing until something assigns it.
    ''' </summary>
    Dim strAux As String

#End Region

End Class
