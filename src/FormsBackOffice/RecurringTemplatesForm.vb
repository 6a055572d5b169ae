' Sets up the recurring-template screen when it loads: the lookup buttons for the template code
' and the customer, and the layout of the template-lines grid. The two search buttons each get a
' bound control, the SQL table to search, and the columns to show. The customer maintenance button
' opens a different customer form depending on the user's permissions. The grid's first band is
' cut down to a fixed set of columns with widths, translated captions and order. Its billing-type
' column is then turned into a drop-down over four fixed periods.
Imports CapaDatos
Imports Traducs.Traducs

Partial Public Class RecurringTemplatesForm

    ''' <summary>
    ''' Only sets configuration properties on controls that already exist, so the grid must already
    ''' have its columns, from its bound schema, before this runs.
    ''' </summary>
    Private Sub FormCuotasSocios_Load()

        'Datos generales
        '------------------------------------------------
        CodigoBuscar.Cfg01_ControlEnlaceN(0) = Codigo
        ' The template code search looks in the template header table and fills the Codigo control
        ' through slot 0 of its link array.
        CodigoBuscar.Cfg02_TablaSQL = "PlantillasRecurrentes_Cabecera"
        CodigoBuscar.Cfg03_ColumnasSQL = "Codigo,CodigoCliente"

        'Botón de búsqueda Cliente
        CustomerSearchButton.Cfg01_ControlEnlace = CodigoCliente
        ' The customer search fills CodigoCliente with the selected code and shows eight customer
        ' columns in its result list.
        CustomerSearchButton.Cfg02_TablaSQL = "Clientes"
        CustomerSearchButton.Cfg03_ColumnasSQL = "Codigo,Nombre_Fiscal,Nombre_Comercial,Codigo_Postal,Poblacion,Tel_Fijo,Tel_Movil,Nif"

        'Botón mantenimiento Cliente
        If FormBase.TengoPermiso(GetType(CustomerForm), FormBase.EnumTipoPermiso.Modificar) = True Then
            CustomerMaintenanceButton.Cfg01_ControlEnlace = CodigoCliente
            CustomerMaintenanceButton.Cfg02_FormMto = GetType(CustomerForm)
        Else
            If FormBase.TengoPermiso(GetType(CustomerForm), FormBase.EnumTipoPermiso.Consultar) = True Then
                CustomerMaintenanceButton.Cfg01_ControlEnlace = CodigoCliente
                CustomerMaintenanceButton.Cfg02_FormMto = GetType(CustomerEditForm2)
            Else
                CustomerMaintenanceButton.Cfg01_ControlEnlace = CodigoCliente
                CustomerMaintenanceButton.Cfg02_FormMto = GetType(CustomerEditForm)
            End If
        End If

        'Grid Lineas
        '------------------------------------------------
        Dim banda As Infragistics.Win.UltraWinGrid.UltraGridBand

        ' Only the top band is configured; any child bands keep their default layout.
        banda = GridPlantillas_Lineas.DisplayLayout.Bands(0)
        ' Hiding every column first means any column not named below stays hidden, including
        ' columns later added to the data source.
        For i As Integer = 0 To banda.Columns.Count - 1
            banda.Columns(i).Hidden = True
        Next

        banda.Columns("Bloquear").Hidden = False
        banda.Columns("Fecha_Inicial").Hidden = False
        banda.Columns("Fecha_Final").Hidden = False
        banda.Columns("Referencia").Hidden = False
        banda.Columns("Articulo1").Hidden = False
        banda.Columns("Descripcion1").Hidden = False
        banda.Columns("Articulo2").Hidden = False
        banda.Columns("Descripcion2").Hidden = False
        banda.Columns("Articulo3").Hidden = False
        banda.Columns("Descripcion3").Hidden = False
        banda.Columns("TipoFacturacion").Hidden = False
        banda.Columns("Precio").Hidden = False
        banda.Columns("Dto").Hidden = False
        banda.Columns("Total").Hidden = False
        banda.Columns("FechaUltimaFacturacion").Hidden = False
        banda.Columns("FechaVto").Hidden = False

        ' The three article/description pairs alone take 3 × (130 + 300) = 1290 width units, so
        ' the grid will usually need horizontal scrolling.
        banda.Columns("Bloquear").Width = 50
        banda.Columns("Fecha_Inicial").Width = 80
        banda.Columns("Fecha_Final").Width = 80
        banda.Columns("Referencia").Width = 120
        banda.Columns("Articulo1").Width = 130
        banda.Columns("Descripcion1").Width = 300
        banda.Columns("Articulo2").Width = 130
        banda.Columns("Descripcion2").Width = 300
        banda.Columns("Articulo3").Width = 130
        banda.Columns("Descripcion3").Width = 300
        banda.Columns("TipoFacturacion").Width = 100
        banda.Columns("Precio").Width = 80
        banda.Columns("Dto").Width = 45
        banda.Columns("Total").Width = 80
        banda.Columns("FechaUltimaFacturacion").Width = 80
        banda.Columns("FechaVto").Width = 80

        ' Captions come from Traduc by numeric key, except the two date columns, whose captions
        ' are fixed Spanish text and do not change with the language.
        banda.Columns("Bloquear").Header.Caption = Traduc(22983)
        banda.Columns("Fecha_Inicial").Header.Caption = "Fecha Inicial"
        banda.Columns("Fecha_Final").Header.Caption = "Fecha Final"
        banda.Columns("Referencia").Header.Caption = Traduc(22984)
        banda.Columns("Articulo1").Header.Caption = Traduc(3592)
        banda.Columns("Descripcion1").Header.Caption = Traduc(3794)
        banda.Columns("Articulo2").Header.Caption = Traduc(22985)
        banda.Columns("Descripcion2").Header.Caption = Traduc(22986)
        banda.Columns("Articulo3").Header.Caption = Traduc(22987)
        banda.Columns("Descripcion3").Header.Caption = Traduc(22988)
        banda.Columns("TipoFacturacion").Header.Caption = Traduc(22989)
        banda.Columns("Precio").Header.Caption = Traduc(3530)
        banda.Columns("Dto").Header.Caption = Traduc(4893)
        banda.Columns("Total").Header.Caption = Traduc(3777)
        banda.Columns("FechaUltimaFacturacion").Header.Caption = Traduc(22990)
        banda.Columns("FechaVto").Header.Caption = Traduc(4040)

        'Orden columnas
        banda.Columns("Bloquear").Header.VisiblePosition = 0
        ' Dates and billing values take positions 0 to 8 so they show first, and the reference and
        ' article/description columns follow at 9 to 15.
        banda.Columns("Fecha_Inicial").Header.VisiblePosition = 1
        banda.Columns("Fecha_Final").Header.VisiblePosition = 2
        banda.Columns("TipoFacturacion").Header.VisiblePosition = 3
        banda.Columns("Precio").Header.VisiblePosition = 4
        banda.Columns("Dto").Header.VisiblePosition = 5
        banda.Columns("Total").Header.VisiblePosition = 6
        banda.Columns("FechaUltimaFacturacion").Header.VisiblePosition = 7
        banda.Columns("FechaVto").Header.VisiblePosition = 8

        banda.Columns("Referencia").Header.VisiblePosition = 9
        banda.Columns("Articulo1").Header.VisiblePosition = 10
        banda.Columns("Descripcion1").Header.VisiblePosition = 11
        banda.Columns("Articulo2").Header.VisiblePosition = 12
        banda.Columns("Descripcion2").Header.VisiblePosition = 13
        banda.Columns("Articulo3").Header.VisiblePosition = 14
        banda.Columns("Descripcion3").Header.VisiblePosition = 15

        ' Clears the local band reference; the With block below reaches the band again through
        ' Bands(0).
        banda = Nothing

        'Tipo de facturación
        With GridPlantillas_Lineas.DisplayLayout
            ' Lista1 maps the stored integer to a period name, so a row holding 3 in
            ' TipoFacturacion shows "Semestral", and 1 to 4 are the only listed values.
            .ValueLists.Add("Lista1")
            .ValueLists("Lista1").ValueListItems.Add(1, "Mensual")
            .ValueLists("Lista1").ValueListItems.Add(2, "Trimestral")
            .ValueLists("Lista1").ValueListItems.Add(3, "Semestral")
            .ValueLists("Lista1").ValueListItems.Add(4, "Anual")
            .ValueLists("Lista1").DisplayStyle = Infragistics.Win.ValueListDisplayStyle.DisplayText
            ' Only this block checks that its column exists; the column settings above assume
            ' every named column is present.
            If .Bands(0).Columns.Exists("TipoFacturacion") Then
                .Bands(0).Columns("TipoFacturacion").ValueList = .ValueLists("Lista1")
                ' DropDownList makes users pick one of the four list items instead of typing a
                ' value.
                .Bands(0).Columns("TipoFacturacion").Style = Infragistics.Win.UltraWinGrid.ColumnStyle.DropDownList
                .Bands(0).Columns("TipoFacturacion").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Left
            End If
        End With

    End Sub
End Class
