' Form over the extended subscriptions configuration table: loading adds a blank row, saving first
' commits pending edits, and that table is returned as the main data.
Imports CapaDatosProcesos.ZTPV
Imports CapaUtil
Imports FormsBasicos
Imports Infragistics.Win.UltraWinGrid

Public Class FormConfigSubscripcionesExtendidas
#Region "Cabecera"
    Private Sub AlCargar() Handles Me.Load

        Me.TabControl.SelectedTab = Me.TabControl.Tabs(0)


        ' Each load appends one new blank row, so the table holds a record to edit.
        DsConfigSubscripcionesExtendidas.Config_SubscripcionesExtendidas.AddConfig_SubscripcionesExtendidasRow(DsConfigSubscripcionesExtendidas.Config_SubscripcionesExtendidas.NewConfig_SubscripcionesExtendidasRow())

    End Sub

    Sub Consultar()
    End Sub

    Sub Primero()
    End Sub

    Sub Siguiente()
    End Sub

    Sub Anterior()
    End Sub


    Sub Ultimo()
    End Sub


    Private Sub AlEntrarEdicion() Handles Me.cfg_EntrarModo3_Edicion


    End Sub

    Sub AlSalirDeEdicion()

    End Sub


    Private Sub Modificacion() Handles Me.cfg_AntesDeGrabarRegistro

        ' Validating first pushes the focused control's value through its binding before EndEdit
        ' commits the pending row edit.
        Me.Validate()

        ConfigBindingSource.EndEdit()
        Me.ValidateChildren()

    End Sub

    Sub Borrar()
    End Sub


    Function HayDatosEnPantalla() As Boolean
        ' Returns False when any child control fails validation.
        Return Me.ValidateChildren
    End Function

    Function ObtenerTablaPrincipal() As DataTable
        Return DsConfigSubscripcionesExtendidas.Config_SubscripcionesExtendidas
    End Function
#End Region


End Class
