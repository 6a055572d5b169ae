Imports System.Reflection
Imports System.Windows.Forms
Imports Etiquetas
Imports Xunit

' The jobs Etiquetas gives its callers: the label data sets and the label screens.
Public Class EtiquetasTests

    ''' <summary>
    ''' Miembro reads a property by name, public or not, including designer-generated members, and
    ''' casts it to T.
    ''' </summary>
    Private Shared Function Miembro(Of T)(frm As Object, nombre As String) As T
        Return CType(frm.GetType().GetProperty(nombre, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(frm), T)
    End Function

    <Fact>
    Public Sub UnArticuloConSusTallaYColorSoloTieneUnaEtiqueta()
        Dim ds As New DsEti()
        Dim t As DsEti.EtiquetasCamposArticulosTYCDataTable = ds.EtiquetasCamposArticulosTYC
        ' Every non-nullable, writable column gets a typed default ("", False or 0D), so Rows.Add
        ' fails only on the key and not on nulls.
        Dim fila = Function(d1 As Decimal)
                       Dim r As DataRow = t.NewRow()
                       For Each c As DataColumn In t.Columns
                           If Not c.AllowDBNull AndAlso Not c.ReadOnly Then r(c) = If(c.DataType Is GetType(String), CObj(""), If(c.DataType Is GetType(Boolean), CObj(False), CObj(0D)))
                       Next
                       r("Articulo") = 7D : r("Almacen") = 1D : r("D1") = d1 : r("D2") = 0D : r("D3") = 0D
                       Return r
                   End Function
        t.Rows.Add(fila(1D))
        ' The second row differs from the first only in D1 (2 instead of 1), so it is accepted.
        t.Rows.Add(fila(2D))
        ' Article, store and its three dimensions (size, colour...) are the label's key.
        Assert.Throws(Of ConstraintException)(Sub() t.Rows.Add(fila(1D)))
        Assert.Equal(2, t.Rows.Count)
    End Sub

    <Fact>
    Public Sub LaSeleccionDeModelosListaLosModelos()
        Dim frm As New ModelSelectionForm()
        Dim ds As DsConfiguracionEtiquetas = Miembro(Of DsConfiguracionEtiquetas)(frm, "LabelConfigDataSet")
        ' The rows are added before Show, so the grid binds them when the form loads.
        ds.Modelo.AddModeloRow(3, "A4 3x8", 0D, 0D, 37D, 70D, True, 297D, 210D, 0D, 0D, 0D, 0D)
        ds.Modelo.AddModeloRow(4, "Rollo 50x30", 2D, 0D, 30D, 50D, True, 30D, 50D, 0D, 0D, 0D, 0D)
        frm.Show()
        ' DoEvents lets the form finish loading and binding before the grid is read.
        Application.DoEvents()
        Dim grid As CapaUtil.TellaNoGrid = Miembro(Of CapaUtil.TellaNoGrid)(frm, "ModelGrid")
        Assert.Equal(2, grid.Rows.Count)
        Assert.Equal("Rollo 50x30", grid.Rows(1).Cells("Descripcion").Value)
        ' The fifth value passed to AddModeloRow (70D for the first model) is the one shown as
        ' EtiquetaAnchura.
        Assert.Equal(70D, grid.Rows(0).Cells("EtiquetaAnchura").Value)
        frm.Close()
        frm.Dispose()
    End Sub

    <Fact>
    Public Sub LasPantallasDeEtiquetasSeAbren()
        ' The label selection and print screens are Friend: built by name.
        Dim asm As Assembly = GetType(ModelSelectionForm).Assembly
        ' (The configuration screens need their maintenance set-up, which is not among the files.)
        For Each nombre As String In {"LabelSelectionForm", "LabelPrintForm"}
            ' Type lookup throws if the name is wrong, and CreateInstance with True allows a
            ' non-public constructor.
            Dim frm As Form = CType(Activator.CreateInstance(asm.GetType("Etiquetas." & nombre, True), True), Form)
            frm.Show()
            Application.DoEvents()
            Assert.True(frm.Visible)
            frm.Close()
            frm.Dispose()
        Next
    End Sub

End Class
