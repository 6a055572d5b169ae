Imports Infragistics.Win.UltraWinGrid
Imports CapaUtil
Imports CapaDatos
Imports AlvaLio
Imports CapaRecursos
Imports Traducs.Traducs

Public Class ClientBulkEditForm
    Inherits CapaUtil.FormBaseVisual
    Dim Foco As zClsFoco
    Private temp As String
    ''' <summary>
    ''' Maps each list position (Int32) to the grid column name shown at that position.
    ''' </summary>
    Private dictHash As System.Collections.Hashtable
    Private ListaCampos As List(Of String)
    Private zform As zFormTeclado

    ''' <summary>
    ''' Sets up the keyboard, the editing rules, the column-selection list and the grid layout. It
    ''' fills dictHash with Hashtable.Add, so a second run would fail on the duplicate keys.
    ''' </summary>
    Private Sub Me_Inicio()
        Dim arrcampos(1) As String
        Dim arrfilas(1) As String
        Dim i As Int32

        zform.zEnlazarFormularioATeclado(Me)

        'CAMPOS QUE APARECEN EN LA ULTRALISTBOX
        ListaCampos.Add("Codigo")
        ListaCampos.Add("Nombre_Fiscal")
        ListaCampos.Add("Nombre_Comercial")
        ListaCampos.Add("Alias")
        ListaCampos.Add("Direccion")
        ListaCampos.Add("Codigo_Postal")
        ListaCampos.Add("Poblacion")
        ListaCampos.Add("Provincia")
        ListaCampos.Add("Tel_Fijo")
        ListaCampos.Add("Tel_Movil")
        ListaCampos.Add("Nif")
        ListaCampos.Add("E_Mail")
        ListaCampos.Add("Cuenta_Corriente")
        ListaCampos.Add("Cuenta_PGC")
        ListaCampos.Add("Direccion2")
        ListaCampos.Add("Telefono2")
        ListaCampos.Add("Fax")
        ListaCampos.Add("Web")
        ListaCampos.Add("Codigo_Calle_SDO")
        ListaCampos.Add("Numero_SDO")
        ListaCampos.Add("Codigo_Calle_Envio_SDO")
        ListaCampos.Add("Direccion_Envio_SDO")
        ListaCampos.Add("Numero_Envio_SDO")
        ListaCampos.Add("Codigo_Postal_Envio_SDO")
        ListaCampos.Add("Poblacion_Envio_SDO")
        ListaCampos.Add("Tel_Fijo_Envio_SDO")
        ListaCampos.Add("Tel_Movil_Envio_SDO")

        Foco.Add(ClientStartEditor, zModTipos.TipoRes.Numerico9, 0, Nothing)
        ' These defaults match the editors' MinValue and MaxValue of 0 and 999999, so the starting
        ' range covers every code they accept.
        Foco.Add(ClientEndEditor, zModTipos.TipoRes.Numerico9, 999999, Nothing)

        Foco.Add(AllFieldsCheck, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        'Ponemos las columnas que queramos que salgan en editar
        Foco.AddGrid(ClientsGrid, zModTipos.TipoRes.GridEditable, Nothing)
        'Para el resto de columnas que son string hay lo mismo
        Try
            ' Every String column gets the generic string rule first. The typed rules for specific
            ' columns are registered after this loop.
            For Each col As System.Data.DataColumn In ClientsDataSet.Clientes.Columns
                If col.DataType Is GetType(String) Then
                    Foco.AddGridR(ClientsGrid, col.ColumnName, zModTipos.TipoRes.Ninguna, "", Nothing)
                End If
            Next
        Catch ex As Exception
        End Try

        'Codigo
        Foco.AddGridR(ClientsGrid, "Codigo", zModTipos.TipoRes.Numerico9, Nothing, Nothing)


        'Descuento
        Foco.AddGridR(ClientsGrid, "Descuento", zModTipos.TipoRes.Porcentaje, Nothing, Nothing)
        'Tipo de Precio
        Foco.AddGridR(ClientsGrid, "Tipo_Precio", zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        'Forma de Pago
        Foco.AddGridR(ClientsGrid, "Forma_Pago", zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        'Día Pago 1
        Foco.AddGridR(ClientsGrid, "Dia_Pago1", zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        'Día Pago 2
        Foco.AddGridR(ClientsGrid, "Dia_Pago2", zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        'Facturar desde TPV que Facturar
        Foco.AddGridR(ClientsGrid, "Facturar_Desde_Tpv_Que_Hacer", zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        'Importe Máximo Crédito.
        Foco.AddGridR(ClientsGrid, "Imp_Max_Credito", zModTipos.TipoRes.PrecioParaTotal, Nothing, Nothing)
        'Número Copias Factura.
        Foco.AddGridR(ClientsGrid, "Num_Copias_Fra", zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        'Representante.
        Foco.AddGridR(ClientsGrid, "Representante", zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        'Porcentaje Comisión.
        Foco.AddGridR(ClientsGrid, "Porcen_Comision", zModTipos.TipoRes.Porcentaje, Nothing, Nothing)
        'Zona.
        Foco.AddGridR(ClientsGrid, "Zona", zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        'Mínimo a Facturar.
        Foco.AddGridR(ClientsGrid, "Minimo_A_Facturar", zModTipos.TipoRes.PrecioParaTotal, Nothing, Nothing)
        'Código IVA.
        Foco.AddGridR(ClientsGrid, "Codigo_Iva", zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        'Tipo Cliente.
        Foco.AddGridR(ClientsGrid, "Tipo_Cliente", zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        'Tpv Qué Tarifa Aplicar.
        Foco.AddGridR(ClientsGrid, "Tpv_QueTarifaAplicar", zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        'Tipo Remesa.
        Foco.AddGridR(ClientsGrid, "Tipo_Remesa", zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        'Tarifa Cliente.
        Foco.AddGridR(ClientsGrid, "Tarifa_Cliente", zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        'Opción Documentos Tpv.
        Foco.AddGridR(ClientsGrid, "Opcion_Documentos_Tpv", zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        'Relaciones Públicas.
        Foco.AddGridR(ClientsGrid, "Relaciones_Publicas", zModTipos.TipoRes.Ninguna, Nothing, Nothing)


        ' Codigo is shaded grey to set the key column apart from the editable ones.
        ClientsGrid.DisplayLayout.Bands(0).Columns("Codigo").CellAppearance.BackColor = Color.LightGray

        Foco.AsignarFiltrosEdicion(Me, Nothing, Nothing)

        Foco.AsignarModoEdicion(zModTipos.TipoModoMto.Edicion, True)
        ' Rows cannot be added or deleted, so only records that were loaded can be changed.
        ClientsGrid.DisplayLayout.Bands(0).Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        ClientsGrid.DisplayLayout.Bands(0).Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
        AllFieldsCheck.Checked = True

        'Añadido para el nuevo check listbox para escoger los campos de los lista
        '--------------------------------------------------------------------------------------------

        'Componemos el array de campos con la cadena misma que en la rejilla
        'Sacamo la descripcion pasada a mano

        zGeneraCadenaDescripcionesColumnasGrid(arrcampos, arrfilas)


        ' arrcampos and arrfilas must stay index-aligned. Position i is both the dictHash key and
        ' the list item, so list item 0 reads "1-" plus arrfilas(0) and names the field
        ' arrcampos(0). Every item starts checked.
        For i = 0 To UBound(arrcampos)
            'Al hash le añadimos la cadena global que coincide con el campo de la base de datos
            dictHash.Add(i, arrcampos(i))
            ParamsCheckList.Items.Add((i + 1).ToString & "-" & arrfilas(i), True)
        Next i

        'Una vez incorporados los campos ultralistbox cambiamos a caption para poner este mismo texto 
        'como caption del resto de columnas del ultragrid
        With ClientsGrid.DisplayLayout.Bands(0)

            ' Layout is suspended while every column's visibility, caption and position is
            ' rewritten.
            ClientsGrid.SuspendLayout()
            'Primeramente escondemos todas las columnas
            For i = 0 To .Columns.Count - 1
                ' All columns are hidden first, so only the fields listed in dictHash, plus
                ' Codigo, end up visible.
                .Columns(i).Hidden = True
            Next

            'Cambiamos el caption de las columnas que aparecerán en el grid
            For i = 0 To (dictHash.Count) - 1
                ' dictHash(i) must be a column key in band 0, because the caption, visibility and
                ' position are all looked up by that name.
                .Columns(dictHash(i).ToString).Header.Caption = arrfilas(i)
                .Columns(dictHash(i).ToString).Hidden = False
                ' The offset of 2 puts the first selected field (i = 0) at position 2, the second
                ' at 3, and so on.
                .Columns(dictHash(i).ToString).Header.VisiblePosition = i + 2
            Next

            'el de la clave principal tiene que salir si o si
            .Columns("Codigo").Hidden = False
            ' Codigo stays visible with its caption even when it is not among the selected fields.
            .Columns("Codigo").Header.Caption = Traduc(3428) 'Código
            ClientsGrid.ResumeLayout()

        End With


        RefreshButton.Enabled = False 'Hasta que no se cargun los clientes no hay nada que modificar
        Panel2.Enabled = False 'ídem
        ClientsGrid.DisplayLayout.UseFixedHeaders = True
        ClientsGrid.DisplayLayout.Override.FixedHeaderIndicator = FixedHeaderIndicator.Button 'Con button para permitir poner los enter para cada columna
        FixCodeCheck.Checked = True

        'Iniciamos clientes inicial y final
        ClientStartEditor.ValueDecimal = 0
        ' Resets the range to the full span of codes the editors allow.
        ClientEndEditor.ValueDecimal = 999999

    End Sub

    ''' <summary>
    ''' The fields the list offers (ListaCampos, in its order) and, index-aligned, the caption the
    ''' client grid shows for each one's column.
    ''' </summary>
    Private Sub zGeneraCadenaDescripcionesColumnasGrid(ByRef Campos() As String, ByRef Descripciones() As String)
        Campos = ListaCampos.ToArray()
        ReDim Descripciones(Campos.Length - 1)
        For i As Integer = 0 To Campos.Length - 1
            Descripciones(i) = ClientsGrid.DisplayLayout.Bands(0).Columns(Campos(i)).Header.Caption
        Next
    End Sub
End Class
