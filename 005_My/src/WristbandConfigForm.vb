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

End Class
