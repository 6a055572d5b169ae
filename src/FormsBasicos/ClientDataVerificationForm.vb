' Defines a form, built on FormBaseVisualConPie, whose only members are private fields: a typed
' data table from DsInformesPuente, two string arrays and several Boolean flags.
Imports CapaDatos
Imports CapaDatos_Comunicaciones
Imports CapaDatosProcesos
Imports CapaDatos_Gestion
Imports CapaDatos_Stocks
Imports CapaUtil
Imports Traducs.General
Imports Traducs.Busquedas
Imports Traducs.MuestroError
Imports ControlFiscal
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win
Imports System.Data.SqlClient

Public Class ClientDataVerificationForm
    Inherits FormBaseVisualConPie

#Region "Declaraciones"


    Private mDatosCliente As CapaDatosProcesos.DsInformesPuente.DtValidacionesClientesDataTable
    Private mHuboCambios As Boolean
    Private mAltaEntidadJuridica As Boolean
    ''' <summary>
    ''' Both string arrays start as Nothing rather than empty, so any loop or Length check on them
    ''' needs a Nothing test first.
    ''' </summary>
    Private mCamposaVer() As String
    Private mCamposANoDepurar() As String
    ''' <summary>
    ''' Like every Boolean field here, this starts as False until assigned.
    ''' </summary>
    Private _Aceptar As Boolean
    Private _Salir As Boolean
    Private _EliminarCliente As Boolean
    Private mValidarCamposAAceptar As Boolean
    Private mSalirLimpio As Boolean

#End Region

End Class
