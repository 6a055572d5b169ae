Public Class zClsFocoBotonera
  Implements IDisposable

  ''' <summary>
  ''' Index of the framed button in ListaBotones and ListaTeclas, which stay parallel.
  ''' </summary>
  Private pFoco As Integer
  Private ListaBotones As New List(Of UserControl)
  Private ListaTeclas As New List(Of String)
  Private WithEvents lblFoco As Label
  Private Const CadenaSalir As String = "<SALIR>"

  Private _AnchoBorde As Integer
  Private _ColorBorde As Color

#Region "Propiedades"

  ''' <summary>
  ''' Grosor del borde en pixeles
  ''' </summary>
  Public Property AnchoBorde As Integer
    Get
      Return _AnchoBorde
    End Get
    Set(value As Integer)
      _AnchoBorde = value
    End Set
  End Property

  ''' <summary>
  ''' Color del borde (y de transparencia aplicada)
  ''' </summary>
  Public Property ColorBorde As Color
    Get
      Return _ColorBorde
    End Get
    Set(value As Color)
      _ColorBorde = value
      ' Takes effect at once, even after AddBoton has made the frame transparent.
      lblFoco.BackColor = _ColorBorde

    End Set
  End Property
#End Region

  Public Sub New()
    Me.AnchoBorde = 4
    lblFoco = New Label
    _ColorBorde = Color.SlateGray
    lblFoco.BackColor = Color.SlateGray
    lblFoco.Name = "lblFoco"
  End Sub

  ''' <summary>
  ''' Constructor con establecimiento de color y tamaño del borde
  ''' </summary>
  Public Sub New(ByVal Color As Color, ByVal Tamanyo As Integer)
    ' Must run first, because the ColorBorde setter writes to lblFoco.
    Me.New()

    Me.ColorBorde = Color
    Me.AnchoBorde = Tamanyo

  End Sub

  ''' <summary>
  ''' Añade un boton a controlar por la botonera
  ''' </summary>
  ''' <param name="Tecla">Si se establece número, cada pulsción de la tecla permite el desplazamiento por los
  ''' botones que la tengan (el resto han de tener una tecla diferente o vacío). Si contiene null, string.empty
  ''' o "&lt;SALIR&gt;", se considera tecla de SALIR.
  ''' </param>
  Public Sub AddBoton(ByVal Boton As UserControl, Optional ByVal Tecla As String = CadenaSalir)

    ListaBotones.Add(Boton)
    ListaTeclas.Add(Tecla)

    'Si hemos metido el primer boton, dejamos el marco de manera transparente.
    If ListaBotones.Count = 1 Then
      ' With only one button there is nothing to move between, so the frame gets alpha 0. The
      ' second button restores the full colour.
      lblFoco.BackColor = Color.FromArgb(0, _ColorBorde.R, _ColorBorde.G, _ColorBorde.B)
    ElseIf ListaBotones.Count = 2 Then
      lblFoco.BackColor = _ColorBorde
    End If

  End Sub

  ''' <summary>
  ''' Enfoca el boton de la lista en la posición indicada
  ''' </summary>
  ''' <param name="Indice">0... rango de lista</param>
  Public Sub EnfocaBoton(ByVal Indice As Integer)
    If Indice >= 0 AndAlso Indice < ListaBotones.Count Then
      pFoco = Indice
      zEnfocaBoton(ListaBotones(Indice))
    End If

  End Sub

  ''' <summary>
  ''' Enfoca un boton ya presente en el formulario
  ''' </summary>
  Public Sub EnfocaBoton(ByVal Boton As UserControl)
    Dim i As Integer
    For i = 0 To ListaBotones.Count - 1
      If ListaBotones(i) Is Boton Then
        pFoco = i
        Exit For
      End If
    Next
    zEnfocaBoton(Boton)
  End Sub

  ''' <summary>
  ''' Enfoca el boton pasado, teniendo en cuenta el control padre del boton para añadir o quitar del formulario
  ''' </summary>
  Private Sub zEnfocaBoton(ByVal Boton As UserControl)
    ' Any failure, such as a button with no parent, is ignored and leaves the frame where it was.
    Try
      ' Location is relative to the parent, so the label must move into the same container as the
      ' button before it is placed.
      If lblFoco.Parent IsNot Boton.Parent Then
        If lblFoco.Parent IsNot Nothing Then
          lblFoco.Parent.Controls.Remove(lblFoco)

        End If
        Boton.Parent.Controls.Add(lblFoco)
      End If
      ' The frame is the button's rectangle grown by AnchoBorde on every side. For example, a
      ' button at (10,20) of 80x30 with AnchoBorde 4 gives a label at (6,16) of 88x38.
      lblFoco.Location = New Point(Boton.Left - AnchoBorde, Boton.Top - AnchoBorde)
      lblFoco.Size = New Size(Boton.Width + AnchoBorde * 2, Boton.Height + AnchoBorde * 2)

      ' Behind the button, only the AnchoBorde-wide strip around it shows, so it looks like a
      ' border.
      lblFoco.SendToBack()
      lblFoco.Refresh()
    Catch ex As Exception

    End Try

  End Sub

  ''' <summary>
  ''' Comprueba si la tecla pasada sale del proceso de navegación (variable EsTeclaSalida) y si hay fin de la
  ''' navegación con el formulario. 
  ''' </summary>
  ''' <returns>Si la tecla pulsada invoca una acción, devuelve el Tag del botón que la ha lanzado. Nothing en 
  ''' caso de que sea una tecla que navega</returns>
  Public Function ProcesaTecla(ByVal Tecla As Keys, ByRef EsTeclaSalida As Boolean) As Object
    Dim s As String
    Dim i As Integer
    Dim Boton As UserControl

    EsTeclaSalida = False

    Select Case Tecla
      Case Keys.Return
        ' Redraws the frame on the current button before acting on it.
        Me.EnfocaBoton(pFoco)
        Boton = ListaBotones(pFoco)
        If Boton.Enabled Then
          'Si es el botón de salida, devuelve True
          If String.IsNullOrEmpty(ListaTeclas(pFoco)) OrElse ListaTeclas(pFoco) = CadenaSalir Then
            EsTeclaSalida = True
          End If
          If Boton.Tag IsNot Nothing Then
            Return Boton.Tag
          End If
        End If

      Case Keys.Left, Keys.Up
        ' Wraps around. With three buttons, moving back from 0 lands on 2.
        pFoco -= 1

        If pFoco < 0 Then
          pFoco = ListaBotones.Count - 1
        End If
        Me.EnfocaBoton(pFoco)

      Case Keys.Right, Keys.Down
        pFoco += 1

        If pFoco >= ListaBotones.Count Then
          pFoco = 0
        End If
        Me.EnfocaBoton(pFoco)

      Case Else
        'Comprobamos si habia una tecla de acción con ese valor. Si es así, activamos el botón correspondiente.
        s = Chr(Tecla).ToString

        ' The first button whose key matches wins. Chr turns the key code into its letter, for
        ' example Keys.A (65) into "A", so stored keys must be upper case to match.
        For i = 0 To ListaBotones.Count - 1
          If ListaTeclas(i) = s AndAlso ListaBotones(i).Enabled Then
            Me.EnfocaBoton(i)
            Return ListaBotones(i).Tag
          End If
        Next

        'No era esa la tecla, así que nos quedamos como estábamos
        Me.EnfocaBoton(pFoco)

    End Select

    Return Nothing
  End Function

#Region "IDisposable Support"
  Private disposedValue As Boolean ' To detect redundant calls

  ' IDisposable
  Protected Overridable Sub Dispose(disposing As Boolean)
    If Not disposedValue Then
      Try
        If Me.ListaBotones IsNot Nothing Then
          Me.ListaBotones.Clear()
        End If
        If Me.ListaTeclas IsNot Nothing Then
          Me.ListaTeclas.Clear()
        End If
        If Me.lblFoco IsNot Nothing Then
          Me.lblFoco.Visible = False
          Me.lblFoco.Dispose()

        End If
      Catch ex As Exception

      End Try
    End If
    disposedValue = True
  End Sub

  Public Sub Dispose() Implements IDisposable.Dispose
    Dispose(True)
  End Sub
#End Region

End Class
