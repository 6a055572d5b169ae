Imports CapaDatos
Imports CapaUtilidades
Imports Infragistics.Win.Misc
Imports System.Windows.Forms
Imports CapaDatosProcesos
Imports CapaUtil.Utilidades
Imports Infragistics.Win
Imports CapaUtil

''' <summary>
''' Reader settings screen, one record per terminal.
''' </summary>
Public Class WristbandConfigForm

    Private Sub FormPulseras_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ' Same table that ConfigBindingSource binds every editor on this form to.
        d_DatatableOrigen_ConTablasIniciada(ConfigDataSet.Config_PulserasProximidad, "")
        Me.ConfigData(ConfigDataSet.Config_PulserasProximidad)

        Return
    End Sub

    ''' <summary>
    ''' Reads the reader settings into the given table, every terminal's row when the filter is
    ''' empty (Config_PulserasProximidad holds one row per terminal).
    ''' </summary>
    Private Sub d_DatatableOrigen_ConTablasIniciada(ByVal tabla As DataTable, ByVal filtro As String)
        Call New CapaUtil.zTableAdapter().Fill(tabla, "*", tabla.TableName, filtro)
    End Sub

    ''' <summary>
    ''' Points ConfigBindingSource at the loaded table so every editor shows the rows just read.
    ''' </summary>
    Private Sub ConfigData(ByVal tabla As DataTable)
        ConfigBindingSource.DataMember = tabla.TableName
        ConfigBindingSource.ResetBindings(False)
    End Sub

End Class
