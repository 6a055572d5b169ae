Imports System.Data
Imports System.Data.SqlClient
Imports CapaUtil
Imports CapaUtil.Utilidades
Imports CapaUtil.UtilidadRutas.RutasDesarrollo
Imports Infragistics.Shared.SerializableBidiPropertyValue
Imports CapaDatos.Ficheros


Public Class ArticulosVendingForm

    Private mIndicador As Boolean

#Region "Rutina de Busqueda"
    Private Sub BuscarArticulos_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SearchArticlesButton.Click
        'OJO AL USAR UNA POLÍTICA DE CAMBIO DE CODIGO MARCAR COMO TRUE ESTA VARIABLE PARA QUE NO DE UN ERROR AL CERRAR
        mCambiarCodigo = False
        ' When ComprobarCambios returns False, the search never opens and the current record stays
        ' bound.
        If ComprobarCambios() = False Then Exit Sub
        Dim f As New FormBuscar
        ' Only articles found in VendoControl, Ficheros_Tickets, Selecciones_Maquinas or a family
        ' of tipo 'D' are listed; the inner join on Articulos_Familias also drops articles with no
        ' family row.
        Dim cadena As String

        'Creamos una nueva consulta...

        cadena = "SELECT TOP " & DvBinding.Max_Filas_Busquedas & " Articulos.Articulo AS [Artículo],VendoControl.Descripcion AS [Descripcion] FROM Articulos left JOIN Articulos_Vending " & _
        "ON Articulos.Articulo=Articulos_Vending.Articulo join Articulos_Familias on  Articulos_Familias.Articulo=Articulos.Articulo left join VendoControl on Vendocontrol.Numero=articulos_vending.controlmaquina " & _
        "WHERE Articulos.Articulo IN (SELECT VendoControl.Articulo FROM VendoControl UNION SELECT Ficheros_Tickets.Plu ""Articulo"" FROM Ficheros_Tickets UNION SELECT Selecciones_Maquinas.Cod_Art_A ""Artículo"" FROM Selecciones_Maquinas UNION SELECT Articulos_Familias.Articulo FROM Articulos_Familias Join Familias ON Articulos_Familias.familia=Familias.familia WHERE Familias.tipo='D') "
        ' Rows are capped by TOP Max_Filas_Busquedas, so with this ordering only the lowest
        ' article codes appear when more match.
        cadena = cadena & "ORDER BY Articulos.Articulo"
        If DvBinding.NSDebug Then MsgBox("CADENA: " & cadena)


        'Llenamos el formulario...

        f.cInformePrincipal = "Artículos"
        f.cEnlace = "vendoControl_"
        f.DataSet = DvBinding.DvVendingBD
        f.cadena = cadena
        If DvBinding.NSDebug = True Then MsgBox("cadena" & cadena)
        'Y ya podemos abrir el formulario de busquedas

        Dim r As DialogResult = f.ShowDialog(Me)

        'Cuando acabe la ejecución del formulario
        'ponemos el binding en la fila seleccionada previamente

        If r <> Windows.Forms.DialogResult.Cancel Then
            Me.MdiParent.Refresh()
            ' Cells(0) is the [Artículo] column because the SELECT lists it first; keep it first.
            EnlazarFormulario(f.dgBusquedas.ActiveRow.Cells(0).Value)
        End If


        SearchArticlesButton.Enabled = True

    End Sub
#End Region

End Class
