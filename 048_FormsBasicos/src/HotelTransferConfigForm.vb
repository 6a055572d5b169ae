Option Strict On
Option Explicit On

Imports Infragistics.Win.UltraWinEditors
Imports System.Windows.Forms
Imports CapaDatos
Imports CapaUtil
Imports System.Data.SqlClient

Public Class HotelTransferConfigForm
    Inherits zFormBase

#Region " Campos "

    Private IdTerminal As Decimal

#End Region

#Region " Inicio "

    Private Sub Inicio() Handles Me.Shown
        Me.IdTerminal = CType(PC_Parametro, Decimal)
        With Me.ConfigDataSet
            ' Cleared first so rows from an earlier showing are not mixed with the new query.
            .Config_TraspasoHotel.Clear()

            Me.ConsultarDatos()

            Me.TerminalEditor.Value = Me.IdTerminal
            Me.CodTerminalLabel.Text = Me.IdTerminal

            ' No saved row for this terminal: add one keyed by IdTerminal so the bound editors
            ' have a record to edit.
            If .Config_TraspasoHotel.Count = 0 Then .Config_TraspasoHotel.AddConfig_TraspasoHotelRow(Me.IdTerminal)
        End With
    End Sub
#End Region


#Region " Validaciones y actualiación de datos "

    Private Sub Validaciones(ByRef Cancel As Boolean) Handles Me.cfg_AntesDeGrabarRegistro

    End Sub

    Private Sub AntesActualizarDatos() Handles Me.cfg_AntesDeGrabarRegistro

    End Sub

    Private Sub ConsultarDatos()
        Dim bd As New BdDatosProc
        Dim S As New CapaDatos.FuncionesSqlClient(bd)

        S.FillWithParams(Me.ConfigDataSet, S.S_Call_Config_TraspasoHotels, Me.IdTerminal)
        bd.CerrarConexion()

    End Sub
#End Region

End Class
