' Partial form class that, when the form is first displayed, commits any pending edit on its
' configuration binding source; the Load handler is empty.
Imports CapaDatos
Imports System.Data.SqlClient
Imports CapaUtil
Imports CapaUtil.zPropiedadesGlobalesUsuario
Imports CapaUtil.zFormatear
Imports Etiquetas
Imports CapaDatos_Gestion
Imports FormsBasicos.FormsGestion.FormConfig_Empresa
Imports CapaUtil.ZGlobalVars

Public Class AutoFacturaConfigForm
    Public IsInitialized As Boolean

    Private Sub FormConfig_AutoFactura_ActivatedFirstTime() Handles Me.Shown
        ' Shown fires only on first display, so a pending edit on the current item reaches the
        ' underlying data once.
        ConfigBindingSource.EndEdit()

    End Sub

    Private Sub FormConfig_AutoFactura_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub


End Class
