' Loads the hotel transfer configuration for one terminal when the form is shown. If no row exists
' yet, it adds a new one carrying that terminal, so the screen opens on an editable record.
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

    ''' <summary>
    ''' The terminal whose hotel transfer is configured; whoever opens the screen sets it.
    ''' </summary>
    Public Property PC_Parametro As Object

#End Region

#Region " Inicio "

    Private Sub Inicio() Handles Me.Shown
        ' This must run before ConsultarDatos, which filters by IdTerminal; a value that cannot
        ' convert to Decimal throws here.
        Me.IdTerminal = CType(PC_Parametro, Decimal)
        With Me.ConfigDataSet
            ' Clearing first stops rows from an earlier showing from piling up with the new query
            ' results.
            .Config_TraspasoHotel.Clear()

            Me.ConsultarDatos()

            Me.TerminalEditor.Value = Me.IdTerminal
            Me.CodTerminalLabel.Text = Me.IdTerminal.ToString

            ' No stored configuration means a new row is created; only Terminal is filled.
            If .Config_TraspasoHotel.Count = 0 Then
                Dim Fila As DsConfig_TraspasoHotel.Config_TraspasoHotelRow = .Config_TraspasoHotel.NewConfig_TraspasoHotelRow()
                Fila.Terminal = Me.IdTerminal
                .Config_TraspasoHotel.AddConfig_TraspasoHotelRow(Fila)
            End If
        End With
    End Sub
#End Region


#Region " Validaciones y actualiación de datos "

    Private Sub Validaciones(ByRef Cancel As Boolean) Handles Me.cfg_AntesDeGrabarRegistro

    End Sub

    Private Sub AntesActualizarDatos() Handles Me.cfg_AntesDeGrabarRegistro

    End Sub

    Private Sub ConsultarDatos()
        Using ta As New zTableAdapter
            ' Fetches every column for rows whose Terminal matches, with IdTerminal bound as a SQL
            ' parameter.
            ta.FillConParametros(Me.ConfigDataSet.Config_TraspasoHotel, "*", "Config_TraspasoHotel", "Terminal=@Terminal", New List(Of SqlParameter) From {New SqlParameter("@Terminal", Me.IdTerminal)})
        End Using

    End Sub
#End Region

End Class
