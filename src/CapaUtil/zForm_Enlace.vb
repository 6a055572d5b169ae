' Shows a list of captions in a dialog and acts on the entry the user opens. Each shared method
' creates a form, fills LB from a list of nodes in the same order, and shows it with ShowDialog.
' It then uses IndexSel as a position into that same list. EnlazarCon passes the chosen node's
' Identificador to MostrarLibreSiExiste, and AbrirNuevoForm passes the chosen option to
' SeleccionarComando. The buttons, a double-click and the keys set IndexSel and close the form.
Imports Traducs.Traducs

Public Class zForm_Enlace
    ''' <summary>
    ''' -1 means no choice; it stays -1 unless the open action runs.
    ''' </summary>
    Public IndexSel As Integer = -1

    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()
        TraducirFormulario()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().

    End Sub
    Public Shared Sub EnlazarCon(ByVal Caption As String, Nodos As List(Of zClsOpcionesMenuGeneral.NodoForm))
        Dim F As New zForm_Enlace
        Dim I As Integer

        Try
            F.Text = Caption
            For I = 0 To Nodos.Count - 1
                F.LB.Items.Add(Nodos(I).Titulo)
            Next

            F.ShowDialog()

            ' The range check rejects both -1 from cancel and -1 from opening with no list item
            ' selected.
            If F.IndexSel >= 0 AndAlso F.IndexSel < Nodos.Count Then
                zClsOpcionesMenuGeneral.MostrarLibreSiExiste(Nodos(F.IndexSel).Identificador)
            End If

        Finally
            ' Finally disposes the form even if filling the list or running the chosen action
            ' throws.
            F.Dispose()
        End Try

    End Sub
    Public Shared Sub AbrirNuevoForm(ByVal Caption As String, Nodos As List(Of zClsOpcionMenu))
        Dim F As New zForm_Enlace
        Dim I As Integer
        Dim Loca As String
        Dim Op As zClsOpcionMenu

        Try
            F.Width = 800
            F.Text = Caption
            ' Each entry reads "Localizacion / Descripcion", or only Descripcion when Localizacion
            ' is empty; for example, Localizacion "X" and Descripcion "Y" give "X / Y".
            For I = 0 To Nodos.Count - 1
                Loca = Nodos(I).Localizacion
                If Loca <> "" Then
                    Loca += " / "
                End If
                Loca += Nodos(I).Descripcion
                F.LB.Items.Add(Loca)
            Next

            F.ShowDialog()

            If F.IndexSel >= 0 AndAlso F.IndexSel < Nodos.Count Then
                Op = Nodos(F.IndexSel)
                zClsOpcionesMenuGeneral.SeleccionarComando(Op, False, Nothing, False, Nothing)
            End If

        Finally
            F.Dispose()
        End Try

    End Sub
    Private Sub zFormAviso_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' Alt+F4 is only marked handled, Enter behaves like the Abrir button, and Escape behaves
        ' like the Cancelar button.
        If e.KeyCode = Keys.F4 AndAlso e.Alt = True Then
            e.Handled = True
        ElseIf e.KeyCode = Keys.Enter OrElse e.KeyCode = System.Windows.Forms.Keys.Enter Then
            cmdAbrir_Click(Nothing, e)
        ElseIf e.KeyCode = Keys.Escape Then
            cmdCancelar_Click(Nothing, e)
        End If

    End Sub
    Private Sub cmdAbrir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAbrir.Click
        ' With nothing selected, SelectedIndex is -1, so the form closes with the same result as a
        ' cancel.
        IndexSel = LB.SelectedIndex
        Me.Close()
    End Sub
    Private Sub cmdCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancelar.Click
        IndexSel = -1
        Me.Close()
    End Sub

    Private Sub LB_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LB.DoubleClick
        cmdAbrir_Click(Nothing, e)
    End Sub
    Protected Overridable Sub TraducirFormulario()
        cmdAbrir.Text = Traduc(7788)
        cmdCancelar.Text = Traduc(577)
    End Sub

End Class
