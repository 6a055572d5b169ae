' Shows the rows of a DataTable as clickable options in a scroller panel and hands back the option
' the user clicked. Every overload funnels into the Function that takes a Size and the hide flag,
' which clears the previous choice, sets the title, stores the scaled offset, loads the panel,
' trims the form height and shows the form through zInterCU.MostrarFormulario. Afterwards it
' returns whatever the ClickOpcion handler stored, or Nothing if the form was closed through the
' exit button or keyboard. The ByRef overloads unpack that result into Seleccion, IndiceDT and
' Cancel.
Imports Traducs

Public Class FormTpvLecturasRestyling
    Inherits FormBaseVisualConPie

    Dim mOpcionSeleccionada As ctrlTpvLecturasScroller.ClickOpcionEventArgs
    ''' <summary>
    ''' Offset added to the form position in OnLoad. It is assigned only when a non-empty size is
    ''' passed, so its Nothing default (Size.Empty) leaves the position untouched.
    ''' </summary>
    Dim mSzDesplazarForm As Size = Nothing

    Public Sub New()
        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        ClsAutoScale.escalaFormTPV(Me)
        TraducirFormulario()
    End Sub
    Protected Overrides Sub OnLoad(e As EventArgs)
        MyBase.OnLoad(e)

        ' An empty offset keeps the location chosen by the base form.
        If Not mSzDesplazarForm.IsEmpty Then
            Me.Location = Point.Add(Me.Location, mSzDesplazarForm)
        End If
    End Sub
    Public Sub Seleccionar(ByVal DT As DataTable, ByVal Titulo As String, ByRef Seleccion As Object, ByRef Cancel As Boolean)
        ' Defaults are description column 1, code column 0 and starting index 0.
        Seleccionar(DT, Titulo, Seleccion, Cancel, 0, 1, 0)
    End Sub
    Public Sub Seleccionar(ByVal DT As DataTable, ByVal Titulo As String, ByRef Seleccion As Object, ByRef Cancel As Boolean, ByRef IndiceDT As Integer, ByVal IndiceColumnaDesc As Integer, Optional ByVal IndiceColumnaCod As Integer = 0)
        Seleccionar(DT, Titulo, Seleccion, Cancel, IndiceDT, IndiceColumnaDesc, Nothing, False, IndiceColumnaCod)
    End Sub
    Public Sub Seleccionar(ByVal DT As DataTable, ByVal Titulo As String, ByRef Seleccion As Object, ByRef Cancel As Boolean, ByRef IndiceDT As Integer, ByVal IndiceColumnaDesc As Integer, DesplapazarForm As Size, OcultarBotonSalir As Boolean, Optional ByVal IndiceColumnaCod As Integer = 0)
        Seleccionar(DT, Titulo, IndiceColumnaDesc, DesplapazarForm, OcultarBotonSalir, IndiceColumnaCod)

        ' Nothing means the form closed without a click, so the caller gets Cancel True and index
        ' 0.
        If mOpcionSeleccionada Is Nothing Then
            Cancel = True
            IndiceDT = 0
        Else
            ' Seleccion gets the first value of the clicked option. If reading it throws, Cancel
            ' becomes True and IndiceDT keeps its incoming value.
            Try
                Seleccion = mOpcionSeleccionada.Datos(0)
                IndiceDT = mOpcionSeleccionada.Indice
                Cancel = False
            Catch ex As Exception
                Cancel = True
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Función para seleccionar una opción de un datatable
    ''' </summary>
    ''' <param name="DT">Datatable con los datos para las opciones</param>
    ''' <param name="Titulo">Titulo a poner en el formulario</param>
    ''' <returns>Devuelve la opción elegida, si se elige nada se devuelve un null</returns>
    ''' <remarks>OJO: Si no se quiere mostrar la cruz se debe poner el datatble sin filas</remarks>
    Public Function Seleccionar(ByVal DT As DataTable, ByVal Titulo As String) As ctrlTpvLecturasScroller.ClickOpcionEventArgs
        Return Seleccionar(DT, Titulo, 1)
    End Function


    Public Function Seleccionar(ByVal DT As DataTable, ByVal Titulo As String, ByVal IndiceColumnaDescripcion As Integer) As ctrlTpvLecturasScroller.ClickOpcionEventArgs
        Return Seleccionar(DT, Titulo, IndiceColumnaDescripcion, Nothing, False, 0)
    End Function
    Public Function Seleccionar(ByVal DT As DataTable, ByVal Titulo As String, ByVal IndiceColumnaDescripcion As Integer, DesplazarForm As Size, OcultarBotonSalir As Boolean, Optional ByVal IndiceColumnaCodigo As Integer = 0) As ctrlTpvLecturasScroller.ClickOpcionEventArgs
        ' Cleared first so a close without a click returns Nothing rather than the previous
        ' choice.
        mOpcionSeleccionada = Nothing
        Me.Text = Titulo
        If Not DesplazarForm.IsEmpty Then 'Resulta que si igualas D.Small = Nothing, no es el comportamiento predeterminado si no Empty
            ' The offset is scaled like the rest of the form. For example, (100, 50) with
            ' proportions 1.5 and 1.2 becomes (150, 60).
            mSzDesplazarForm = New Size(CInt(DesplazarForm.Width * ClsAutoScale.ProporcionWidth()), CInt(DesplazarForm.Height * ClsAutoScale.ProporcionHeight()))
        End If

        Me.PanelContenedor.CargarDatos(DT, IndiceColumnaDescripcion, IndiceColumnaCodigo)

        ' The form only ever shrinks to fit the data. A 400-pixel panel holding 250 pixels of rows
        ' takes 150 off the form height.
        If Me.PanelContenedor.Height > Me.PanelContenedor.AlturaDeLosDatosCargados Then
            Me.Height -= (Me.PanelContenedor.Height - Me.PanelContenedor.AlturaDeLosDatosCargados)
        End If

        ' The footer is collapsed to zero height and the form loses that same height.
        If OcultarBotonSalir Then
            Dim Alto As Integer = Me.PanelPie.Height
            Me.PanelPie.Height = 0
            Me.Height -= Alto
        End If

        zInterCU.MostrarFormulario(Me, Nothing)

        Return mOpcionSeleccionada
    End Function

    Private Sub FormTpvLecturas_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape OrElse (e.KeyCode = Keys.F4 AndAlso e.Alt) Then
            ' Escape and Alt+F4 act as the exit button only while that button is enabled.
            If Me.BtnSalir.Enabled Then
                e.Handled = True
                BtnSalir_Click(sender, e)
            End If
        End If
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub

    Private Sub PanelContenedor_ClickOpcion(OpcionSeleccionada As ctrlTpvLecturasScroller.ClickOpcionEventArgs) Handles PanelContenedor.ClickOpcion
        ' Stored before Close so Seleccionar can return it once the form is done.
        mOpcionSeleccionada = OpcionSeleccionada

        Me.Close()
    End Sub

    Protected Overridable Sub TraducirFormulario()
        Me.BtnSalir.Text = Traduc(608)
    End Sub
End Class
