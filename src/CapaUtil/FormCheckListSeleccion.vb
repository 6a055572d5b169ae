' Shows a checklist of given strings and returns which ones the user ticked. Seleccionar fills the
' list, shows the form through MostrarFormulario, then copies each item's check state, in list
' order, into a Boolean array. The buttons and keys only set CancelarSeleccion and hide the form,
' so Seleccionar can still read both afterwards.
Option Strict Off
Option Explicit On
Imports CapaRecursos
Imports CapaUtil.zInterCU
Imports Traducs.Traducs

Public Class FormCheckListSeleccion

    Dim CancelarSeleccion As Boolean

    Public Sub New()

        ' llamada necesaria para el Diseñador.
        InitializeComponent()

        ' Traducir el formulario
        TraducirFormulario()

    End Sub

    ''' <summary>
    ''' Returns Nothing when the list is Nothing; otherwise index i of the result matches
    ''' sListaElementos(i).
    ''' </summary>
    Public Function Seleccionar(sListaElementos() As String, Titulo As String, ByRef Cancel As Boolean) As Boolean()
        'Si el parámetro no está rellenado, entonces sale por falta de datos
        If sListaElementos Is Nothing Then Exit Function

        ' For a list of 3 strings the upper bound is 2, giving slots 0 to 2.
        Dim IndiceSelecc(sListaElementos.GetUpperBound(0)) As Boolean

        CancelarSeleccion = False
        Me.Text = Titulo


        ListaCheck.Items.Clear()
        For Each s As String In sListaElementos
            ListaCheck.Items.Add(s)
        Next

        MostrarFormulario(Me, Nothing)

        For c = 0 To IndiceSelecc.GetUpperBound(0)
            IndiceSelecc(c) = ListaCheck.GetItemChecked(c)
        Next c

        ' The checked states are returned even on cancel, so callers must test Cancel first.
        Cancel = CancelarSeleccion
        Return (IndiceSelecc)

    End Function

    Private Sub FormTpvLecturas_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Escape and Alt+F4 cancel, and Enter accepts, through the same handlers as the buttons.
        If (e.KeyCode = Keys.Escape OrElse (e.KeyCode = Keys.F4 AndAlso e.Alt)) Then
            e.Handled = True
            Cancelar_Click(sender, e)

        End If
        If (e.KeyCode = Keys.Enter) Then
            BotonAceptar_Click(sender, e)
        End If

    End Sub
    Private Sub BotonAceptar_Click(sender As Object, e As EventArgs) Handles BotonAceptar.Click
        CancelarSeleccion = False
        ' Hide rather than Close keeps ListaCheck's state for Seleccionar to read.
        Hide()
    End Sub

    Private Sub Cancelar_Click(sender As Object, e As EventArgs) Handles BotonCancelar.Click
        CancelarSeleccion = True
        Hide()
    End Sub
    Private Sub BotonTodos_Click(sender As Object, e As EventArgs) Handles BotonTodos.Click
        For c = 0 To ListaCheck.Items.Count - 1
            ListaCheck.SetItemChecked(c, True)
        Next
    End Sub


    Private Sub BotonNinguno_Click(sender As Object, e As EventArgs) Handles BotonNinguno.Click
        For c = 0 To ListaCheck.Items.Count - 1
            ListaCheck.SetItemChecked(c, False)
        Next
    End Sub

    ' ----------------------------------------------------------------------------------
    'Nombre: TraducirFormulario
    'Proposito: Subrutina usada para traducir los datos del formulario
    'Recibe: 
    '   null
    'Devuelve:
    '   null
    ' ----------------------------------------------------------------------------------
    Protected Sub TraducirFormulario()

        ' Accept and cancel captions get their first letter capitalised; the all and none captions
        ' are used as translated.
        BotonAceptar.Text = zClsString.PrimeraEnMayusculas(Traduc(575))
        BotonCancelar.Text = zClsString.PrimeraEnMayusculas(Traduc(577))
        BotonNinguno.Text = Traduc(7435)
        BotonTodos.Text = Traduc(7436)

    End Sub

End Class
