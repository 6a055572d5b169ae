' Shows keyboard focus over a set of UserControl buttons by placing a coloured Label just behind
' the focused one, AnchoBorde pixels larger on each side, so it looks like a border. ProcesaTecla
' moves that focus with the arrow keys, activates with Enter or a key given to AddBoton, and
' returns the chosen button's Tag; pFoco holds the focused index shared by these methods.
Imports System.Drawing

Public Class zClsFocoBotonera
    'esta clase se usa para poder cambiar el foco por medio de teclas y mostrarlo de alguna manera
    Private pFoco As Integer
    Private ListaBotones As New List(Of UserControl)
    Private ListaTeclas As New List(Of String)

    Private WithEvents lblFoco As Label

    Private Const CadenaSalir As String = "<SALIR>"

    Sub New()
        AnchoBorde = 4
        lblFoco = New Label()
        ' Set after lblFoco is created because the setter writes the label's colour.
        ColorBorde = Color.SlateGray
        lblFoco.Name = "lblFoco"
    End Sub

    Sub New(ByVal Color As Color, ByVal Tamanyo As Integer)
        Me.New()
        ColorBorde = Color
        AnchoBorde = Tamanyo
    End Sub

    Public Property AnchoBorde As Integer

    Private _ColorBorde As Color

    Public Property ColorBorde As Color

        Get
            Return _ColorBorde
        End Get

        Set
            _ColorBorde = Value
            lblFoco.BackColor = _ColorBorde
        End Set
    End Property

    Public Sub AddBoton(Boton As UserControl, Optional Tecla As String = CadenaSalir)
        ListaBotones.Add(Boton)
        ListaTeclas.Add(Tecla)


        If ListaBotones.Count = 1 Then
            ' With a single button the frame colour is fully transparent, so nothing shows; from
            ' the second button on it uses ColorBorde. A later ColorBorde assignment also makes it
            ' visible.
            lblFoco.BackColor = Color.FromArgb(0, _ColorBorde.R, _ColorBorde.G, _ColorBorde.B)
        ElseIf ListaBotones.Count = 2 Then
            lblFoco.BackColor = _ColorBorde
        End If


    End Sub

    Public Sub EnfocaBoton(Indice As Integer)

        If Indice < 0 OrElse Indice >= ListaBotones.Count Then Exit Sub
        pFoco = Indice
        zEnfocaBoton(ListaBotones(Indice))

    End Sub

    ''' <summary>
    ''' If Boton is not in the list, pFoco is left at the last index while the frame is still drawn
    ''' around Boton.
    ''' </summary>
    Public Sub EnfocaBoton(Boton As UserControl)

        For indice As Integer = 0 To ListaBotones.Count - 1
            pFoco = indice
            If ListaBotones(pFoco) Is Boton Then Exit For
        Next

        zEnfocaBoton(Boton)
    End Sub


    Private Sub zEnfocaBoton(ByVal Boton As UserControl)

        ' Any error, such as a button with no parent, is ignored.
        Try
            If Not (lblFoco.Parent Is Boton.Parent) Then
                If lblFoco.Parent IsNot Nothing Then lblFoco.Parent.Controls.Remove(lblFoco)
                Boton.Parent.Controls.Add(lblFoco)
            End If

            ' For a button at (100, 50) of 80 x 30 with AnchoBorde 4, the label goes to (96, 46)
            ' with size 88 x 38.
            lblFoco.Location = New Point(Boton.Left - AnchoBorde, Boton.Top - AnchoBorde)
            lblFoco.Size = New Size(Boton.Width + AnchoBorde * 2, Boton.Height + AnchoBorde * 2)
            ' Sent behind the button so only the strip around it stays visible.
            lblFoco.SendToBack()
            lblFoco.Refresh()
        Catch ex As Exception

        End Try

    End Sub

    Public Function ProcesaTecla(Tecla As Keys, ByRef EsTeclaSalida As Boolean) As Object

        EsTeclaSalida = False

        Select Case Tecla
            Case Keys.Right, Keys.Down
                ' Arrows wrap around: with three buttons, Right from index 2 goes to 0 and Left
                ' from 0 goes to 2.
                pFoco += 1
                If pFoco >= ListaBotones.Count Then pFoco = 0
                EnfocaBoton(pFoco)
                Return Nothing

            Case Keys.Left, Keys.Up
                pFoco -= 1
                If pFoco < 0 Then pFoco = ListaBotones.Count - 1
                EnfocaBoton(pFoco)
                Return Nothing

            Case Keys.Enter
                EnfocaBoton(pFoco)
                Dim Boton As UserControl = ListaBotones(pFoco)
                If Boton.Enabled Then
                    If ListaTeclas(pFoco) = CadenaSalir Then EsTeclaSalida = True
                    ' An enabled button without a Tag returns Nothing, as does a disabled one;
                    ' EsTeclaSalida can still be True when the Tag is Nothing.
                    If Boton.Tag IsNot Nothing Then Return Boton.Tag
                End If

                Return Nothing

            Case Else

                ' The key code is taken as a character and compared with the upper-cased keys
                ' given to AddBoton. As with Enter, a disabled button is skipped. A matching key
                ' never sets EsTeclaSalida.
                Dim Caracter As Char = Chr(Tecla)
                Dim cadena As String = Caracter.ToString

                ' For example Keys.A becomes "A" and matches a button added with Tecla "a" or "A";
                ' buttons using the default "<SALIR>" never match here.
                For indice As Integer = 0 To ListaBotones.Count - 1
                    If ListaTeclas(indice).ToUpper = cadena AndAlso ListaBotones(indice).Enabled Then
                        EnfocaBoton(indice)
                        Return ListaBotones(indice).Tag
                    End If
                Next

                'recolocala el foco en donde estaba ya que no ha pulsado ninguna tecla válida
                EnfocaBoton(pFoco)
                Return Nothing

        End Select
    End Function


End Class
