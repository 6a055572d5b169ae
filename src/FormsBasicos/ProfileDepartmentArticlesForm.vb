' Sets up a maintenance form for a profile made of a header record and three line tables. The
' three handlers respond to events from the form's configuration framework. ActivarTabla hands
' over the validator, the dataset and the binding sources. OrdenControles registers the controls
' in order. ConfigurarGrids links the code lookup and ties one grid manager to each line table. It
' then lays out which grid columns are visible, their widths, captions and positions. Departments
' and their associated departments share one grid as two bands, while articles have a grid of
' their own.
Imports System.Drawing.Text
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win
Imports AlvaLio.EnumWeb
Imports CapaDatos
Imports CapaUtil
Imports Traducs

Partial Public Class ProfileDepartmentArticlesForm
    Private PuntAntesCambioLinea As Integer

    Private IndicePerfilActual As Integer
    Private FilaPerfilGridEn_Modo_Edicion As DataRow
    Private PermitirCopiarArticulosAperfil As Boolean

    ' The profile being edited with its departments (Lin 1), articles (Lin 2) and the departments
    ' associated with each department (Lin 3); a grid manager for each line table.
    Private Mantenimiento As New CapaDatosProcesos.ProfileLineValidator(True)
    Private cfgCol_Departamentos As New zClsGestorUltraGrid
    Private cfgCol_DepartamentosAsociados As New zClsGestorUltraGrid
    Private cfgCol_Articulos As New zClsGestorUltraGrid

    ''' <summary>
    ''' Gives the framework object c the validator and the dataset it loads and saves through, then
    ''' registers the binding sources that expose each table to the controls.
    ''' </summary>
    Private Sub ActivarTabla(ByVal c As zClsMtoCfgForm) Handles Me.cfg_ActivarTabla
        c.Ref_Mto = Mantenimiento
        c.Ref_DataSet = ProfileDataSet
        ' In the order of the line tables: the header, then Lin 1 to 3.
        c.AddBs(ProfileBindingSource)
        c.AddBs(DepartmentBindingSource)
        c.AddBs(ItemBindingSource)
        c.AddBs(DepartmentLinkBindingSource)
    End Sub

    ''' <summary>
    ''' Registers the header fields and then the two grids with f, in the sequence the framework
    ''' will follow when moving between controls.
    ''' </summary>
    Private Sub OrdenControles(ByVal f As zClsFoco) Handles Me.cfg_OrdenControles
        f.Add(Codigo)
        f.Add(Descripcion)
        f.AddGrid(DepartmentGrid)
        f.AddGrid(ItemGrid)
    End Sub

    Private Sub ConfigurarGrids() Handles Me.cfg_ConfigurarControles
        ' Links the lookup control to the Codigo field, so it searches the Perfiles_Terminal table
        ' and uses its Codigo and Descripcion columns.
        CodigoBuscar.Cfg01_ControlEnlace = Codigo
        CodigoBuscar.Cfg02_TablaSQL = "Perfiles_Terminal"
        CodigoBuscar.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        ' Both colour columns of the department grid get a colour selector filter.
        DepartmentGrid.AsignarFiltroSelectorColor("Color_Fondo", 0)
        DepartmentGrid.AsignarFiltroSelectorColor("Color_Letra", 0)

        ' The department manager works on grid slot 0 with Lin 1 rows, which are keyed by Perfil
        ' and Linea and ordered by Posicion.
        cfgCol_Departamentos.Grid(0) = DepartmentGrid
        cfgCol_Departamentos.Datos = Mantenimiento.Lin(1)
        cfgCol_Departamentos.ColCodigo = Mantenimiento.Lin(1).Columns("Perfil")
        cfgCol_Departamentos.ColLinea = Mantenimiento.Lin(1).Columns("Linea")
        cfgCol_Departamentos.ColOrden = Mantenimiento.Lin(1).Columns("Posicion")

        ' The associated departments use the same DepartmentGrid, but in slot 1. Their Lin 3 rows
        ' carry a second key, LineaDepar, alongside Perfil, are grouped by Departamento and are
        ' ordered by Posicion.
        cfgCol_DepartamentosAsociados.Grid(1) = DepartmentGrid
        cfgCol_DepartamentosAsociados.Datos = Mantenimiento.Lin(3)
        cfgCol_DepartamentosAsociados.ColCodigo = Mantenimiento.Lin(3).Columns("Perfil")
        cfgCol_DepartamentosAsociados.ColCodigo2 = Mantenimiento.Lin(3).Columns("LineaDepar")
        cfgCol_DepartamentosAsociados.ColLinea = Mantenimiento.Lin(3).Columns("Linea")
        cfgCol_DepartamentosAsociados.ColGrupo = Mantenimiento.Lin(3).Columns("Departamento")
        cfgCol_DepartamentosAsociados.ColOrden = Mantenimiento.Lin(3).Columns("Posicion")

        ' Article rows in Lin 2 are grouped by Cod_Depto_Venta, so each belongs to a department,
        ' and are ordered by their Posicion_Pantalla.
        cfgCol_Articulos.Grid(0) = ItemGrid
        cfgCol_Articulos.Datos = Mantenimiento.Lin(2)
        cfgCol_Articulos.ColCodigo = Mantenimiento.Lin(2).Columns("Perfil")
        cfgCol_Articulos.ColLinea = Mantenimiento.Lin(2).Columns("Linea")
        cfgCol_Articulos.ColGrupo = Mantenimiento.Lin(2).Columns("Cod_Depto_Venta")
        cfgCol_Articulos.ColOrden = Mantenimiento.Lin(2).Columns("Posicion_Pantalla")

        ' With CheckOnExpand, each department row shows an expander until it is opened. After
        ' that, the expander remains only if the row has associated departments.
        DepartmentGrid.DisplayLayout.Override.ExpansionIndicator = ShowExpansionIndicator.CheckOnExpand

        ' Every column is hidden first and then only the listed ones are shown, so any column
        ' later added to the table stays hidden unless it is named here.
        With DepartmentGrid.DisplayLayout.Bands(0)
            For i As Integer = 0 To .Columns.Count - 1
                .Columns(i).Hidden = True
            Next
            .Columns("Posicion").Hidden = False
            .Columns("Cod_Departamento").Hidden = False
            .Columns("Descripcion").Hidden = False
            .Columns("Descripcion_Abreviada").Hidden = False
            .Columns("Ruta_Grafico").Hidden = False
            .Columns("Desc_Grafico_Lin1").Hidden = False
            .Columns("Desc_Grafico_Lin2").Hidden = False
            .Columns("Desc_Grafico_Lin3").Hidden = False
            ' The reduced version keeps Nivel_Impresion and Tipo_Agrupacion_General hidden. The
            ' same check recurs for widths and captions, so all three stay consistent.
            If Not FeatureFlags.IsReducedVersion() Then
                .Columns("Nivel_Impresion").Hidden = False
                .Columns("Tipo_Agrupacion_General").Hidden = False
            End If
            .Columns("Color_Fondo").Hidden = False
            .Columns("Color_Letra").Hidden = False

            .Columns("Posicion").Width = 45
            .Columns("Cod_Departamento").Width = 65
            .Columns("Descripcion").Width = 250
            .Columns("Descripcion_Abreviada").Width = 135
            .Columns("Ruta_Grafico").Width = 335
            .Columns("Desc_Grafico_Lin1").Width = 115
            .Columns("Desc_Grafico_Lin2").Width = 115
            .Columns("Desc_Grafico_Lin3").Width = 115
            If Not FeatureFlags.IsReducedVersion() Then
                .Columns("Nivel_Impresion").Width = 50
                .Columns("Tipo_Agrupacion_General").Width = 50
            End If
            .Columns("Color_Fondo").Width = 150
            .Columns("Color_Letra").Width = 150

            ' These captions are assigned by column index rather than by name, so they depend on
            ' the band's column order. If the table's columns are reordered, the captions land on
            ' the wrong headers. Indices 7 to 9 share one translated text, told apart by the
            ' appended digit 1, 2 or 3.
            .Columns(2).Header.Caption = Traducs.Traducs.Traduc(3712)
            .Columns(3).Header.Caption = Traducs.Traducs.Traduc(3713)
            .Columns(4).Header.Caption = Traducs.Traducs.Traduc(51)
            .Columns(5).Header.Caption = Traducs.Traducs.Traduc(3714)
            .Columns(6).Header.Caption = Traducs.Traducs.Traduc(3715)
            .Columns(7).Header.Caption = Traducs.Traducs.Traduc(3716) & "1"
            .Columns(8).Header.Caption = Traducs.Traducs.Traduc(3716) & "2"
            .Columns(9).Header.Caption = Traducs.Traducs.Traduc(3716) & "3"
            If Not FeatureFlags.IsReducedVersion() Then
                ' Indices 10 and 11 only get captions when the two optional columns were made
                ' visible above.
                .Columns(10).Header.Caption = Traducs.Traducs.Traduc(3717)
                .Columns(11).Header.Caption = Traducs.Traducs.Traduc(3718)
            End If
            .Columns(12).Header.Caption = Traducs.Traducs.Traduc(3719)
            .Columns(13).Header.Caption = Traducs.Traducs.Traduc(3720)
        End With

        ' Band 1 is the child band holding the associated departments of each department row. Only
        ' Posicion, SubDepartamento and Descripcion are shown in it.
        With DepartmentGrid.DisplayLayout.Bands(1)
            For i As Integer = 0 To .Columns.Count - 1
                .Columns(i).Hidden = True
            Next
            .Columns("Posicion").Hidden = False
            .Columns("SubDepartamento").Hidden = False
            .Columns("Descripcion").Hidden = False

            .Columns("Posicion").Width = 45
            .Columns("SubDepartamento").Width = 65
            .Columns("Descripcion").Width = 250

            ' As in band 0, captions here go by index (3, 5, 6), so they rely on the child table's
            ' column order.
            .Columns(3).Header.Caption = Traducs.Traducs.Traduc(3712)
            .Columns(5).Header.Caption = Traducs.Traducs.Traduc(3721)
            .Columns(6).Header.Caption = Traducs.Traducs.Traduc(51)
        End With

        ' In the article grid, captions and positions are set by column name, so the table's
        ' column order does not matter here.
        With ItemGrid.DisplayLayout.Bands(0)
            For i As Integer = 0 To .Columns.Count - 1
                .Columns(i).Hidden = True
            Next
            .Columns("Posicion_Pantalla").Hidden = False
            .Columns("Cod_Articulo").Hidden = False
            .Columns("Descripcion").Hidden = False
            .Columns("PVP1").Hidden = False
            .Columns("PVP2").Hidden = False
            .Columns("PVP3").Hidden = False
            .Columns("PVP4").Hidden = False
            .Columns("PVP5").Hidden = False
            .Columns("Dto1").Hidden = False
            .Columns("Dto2").Hidden = False
            .Columns("Dto3").Hidden = False
            .Columns("Dto4").Hidden = False
            .Columns("Dto5").Hidden = False

            .Columns("Posicion_Pantalla").Width = 55
            .Columns("Cod_Articulo").Width = 120
            .Columns("Descripcion").Width = 280
            .Columns("PVP1").Width = 90
            .Columns("PVP2").Width = 90
            .Columns("PVP3").Width = 90
            .Columns("PVP4").Width = 90
            .Columns("PVP5").Width = 90
            .Columns("Dto1").Width = 60
            .Columns("Dto2").Width = 60
            .Columns("Dto3").Width = 60
            .Columns("Dto4").Width = 60
            .Columns("Dto5").Width = 60

            .Columns("Cod_Articulo").Header.Caption = Traducs.Traducs.Traduc(3722)
            .Columns("Posicion_Pantalla").Header.Caption = Traducs.Traducs.Traduc(3712)
            .Columns("Descripcion").Header.Caption = Traducs.Traducs.Traduc(51)
            .Columns("PVP1").Header.Caption = Traducs.Traducs.Traduc(3723) & "1"
            .Columns("PVP2").Header.Caption = Traducs.Traducs.Traduc(3723) & "2"
            .Columns("PVP3").Header.Caption = Traducs.Traducs.Traduc(3723) & "3"
            .Columns("PVP4").Header.Caption = Traducs.Traducs.Traduc(3723) & "4"
            .Columns("PVP5").Header.Caption = Traducs.Traducs.Traduc(3723) & "5"
            ' The discount captions use the translated text in upper case, followed by the price
            ' level number.
            .Columns("Dto1").Header.Caption = Traducs.Traducs.Traduc(11697).ToUpper() & "1"
            .Columns("Dto2").Header.Caption = Traducs.Traducs.Traduc(11697).ToUpper() & "2"
            .Columns("Dto3").Header.Caption = Traducs.Traducs.Traduc(11697).ToUpper() & "3"
            .Columns("Dto4").Header.Caption = Traducs.Traducs.Traduc(11697).ToUpper() & "4"
            .Columns("Dto5").Header.Caption = Traducs.Traducs.Traduc(11697).ToUpper() & "5"

            ' VisiblePosition interleaves each price with its discount. Code, position and
            ' description come first, then PVP1 at 3, Dto1 at 4, PVP2 at 5, and so on up to PVP5
            ' at 11 and Dto5 at 12.
            .Columns("Cod_Articulo").Header.VisiblePosition = 0
            .Columns("Posicion_Pantalla").Header.VisiblePosition = 1
            .Columns("Descripcion").Header.VisiblePosition = 2
            .Columns("PVP1").Header.VisiblePosition = 3
            .Columns("Dto1").Header.VisiblePosition = 4
            .Columns("PVP2").Header.VisiblePosition = 5
            .Columns("Dto2").Header.VisiblePosition = 6
            .Columns("PVP3").Header.VisiblePosition = 7
            .Columns("Dto3").Header.VisiblePosition = 8
            .Columns("PVP4").Header.VisiblePosition = 9
            .Columns("Dto4").Header.VisiblePosition = 10
            .Columns("PVP5").Header.VisiblePosition = 11
            .Columns("Dto5").Header.VisiblePosition = 12
        End With

        ' The special option button is only made visible when the flag is on. Otherwise its
        ' visibility is left as it already is.
        If FeatureFlags.SpecialOptionEnabled Then
            SpecialOptionButton.Visible = True
        End If
    End Sub

End Class
