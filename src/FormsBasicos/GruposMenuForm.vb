' Windows form for the menu-groups table, configured on Load and hooked into the base form's add
' cycle. Before an add it resets the dataset, reloads languages and may veto the add; after the
' add it fills the record's default text.
Imports CapaUtil
Imports CapaDatos
Imports Infragistics.Win.UltraWinTabControl
Imports System.Windows.Forms
Imports System.Data.SqlClient

Public Class GruposMenuForm

    '----------------------------------------------------------------------------------------------
    '   VARIABLES 
    '----------------------------------------------------------------------------------------------

    Dim pbol_CargaOK As Boolean = False

    '----------------------------------------------------------------------------------------------
    '   Añadir Registro
    '----------------------------------------------------------------------------------------------

    Private Sub GruposMenu_Cargar(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' The flag stays False until every setup step below has run.
        pbol_CargaOK = False

        Me.IdDataSource = CAD_EMPRESAS

        Me.Tabla_SQL = tGruposMenu
        Me.Opcion_Menu_Indice = winMenuPrin_IndiceGruposMenu
        Me.Permisos_ConsultaMenuContextual = False

        MenuGroupsDataSet.Idiomas.Merge(zFuncionesDataBase.LeerIdiomas())

        Me.ToolTip.SetToolTip(Me.CodigoBuscar, zTxtNota_Buscador)

        pbol_CargaOK = True

    End Sub

    Private Sub GrupoCab_AntesAnyadir(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.AntesAnyadir

        Me.MenuGroupsDataSet.Clear()
        MenuGroupsDataSet.Idiomas.Merge(zFuncionesDataBase.LeerIdiomas())

        Me.MainTabControl.SelectedTab = Me.MainTabControl.Tabs(pTabDatosGenerales)

        ' Adding is refused when an authenticated entity does not match this business, or when the
        ' current centre is neither central nor the only one.
        If pbol_EntidadAutentificada And Not Me.Negocio_CoincideConNegocioAutentificado Then
            e.Cancel = True
        Else
            If zFuncionesEmpresas.CentroActualEsCentralOUnico() Then
                Me.MenuGroupsDataSet.GruposMenu.Entidad.Value = 1
                Me.MenuGroupsDataSet.GruposMenu.CodEntidad.Value = CodEntidad
            Else
                e.Cancel = True
            End If
        End If

    End Sub


    Private Sub GrupoCab_DespuesDeAnyadir(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DespuesAnyadir
        ' This reads Idiomas.CodEntidad, which the reload in AntesAnyadir has just filled.
        MenuGroupsDataSet.GruposMenu.TextoNoInformado.Value = Negocio.Idioma_TextoNoReferenciado(MenuGroupsDataSet.Idiomas.CodEntidad.Value)
    End Sub

End Class
