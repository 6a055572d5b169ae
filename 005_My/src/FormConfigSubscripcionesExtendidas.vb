Imports CapaDatosProcesos.ZTPV
Imports CapaUtil
Imports FormsBasicos
Imports Infragistics.Win.UltraWinGrid

Public Class FormConfigSubscripcionesExtendidas
#Region "Cabecera"
    Overrides Sub AlCargar()

        Me.TabControl.SelectedTab = Me.TabControl.Tabs(0)


        ' Adds a new row so the bound editors have a current row to edit.
        DsConfigSubscripcionesExtendidas.Config_SubscripcionesExtendidas.AddConfig_SubscripcionesExtendidasRow()

    End Sub

    Overrides Sub Consultar()
    End Sub

    Overrides Sub Primero()
    End Sub

    Overrides Sub Siguiente()
    End Sub

    Overrides Sub Anterior()
    End Sub


    Overrides Sub Ultimo()
    End Sub


    Overrides Sub AlEntrarEdicion()


    End Sub

    Overrides Sub AlSalirDeEdicion()

    End Sub


    Overrides Sub Modificacion()

        ' Validate runs first so the focused editor's value reaches the row before EndEdit commits
        ' it to the table.
        Me.Validate()

        ConfigBindingSource.EndEdit()
        Me.ValidateChildren()

    End Sub

    Overrides Sub Borrar()
    End Sub


    Overrides Function HayDatosEnPantalla() As Boolean
        Return Me.ValidateChildren
    End Function

    Overrides Function ObtenerTablaPrincipal() As DataTable
        Return DsConfigSubscripcionesExtendidas.Config_SubscripcionesExtendidas
    End Function
#End Region


End Class
