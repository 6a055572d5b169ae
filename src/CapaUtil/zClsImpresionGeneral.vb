' Builds one printer job at a time in a StringBuilderImpresion buffer, mixing text lines with
' control sequences held in CaracteresDeControl, then sends the whole buffer when the job is
' finished. The constructor reads the control sequences, the assignment and the column widths from
' the printer's DataRow. Callers are expected to call IniciarDocumento, then any mix of the
' writing and formatting methods, then FinalizarDocumento. The current width (normal or expanded)
' is tracked so that centring and dashed rules match what is being printed. Encoding failures are
' only recorded while writing and are reported at the end, and no print is sent in that case.
Imports Perifericos


Public Class zClsImpresionGeneral

    ''' <summary>
    ''' Shared by every instance, so turning it off removes the final line feeds and the cut for all
    ''' later jobs, not only for the current one.
    ''' </summary>
    Public Shared CortarPapel As Boolean = True
    ''' <summary>
    ''' Read only in the constructor, together with ConficheroExternoEspecialActivo, so both must be
    ''' set before the object is created to change its initial font.
    ''' </summary>
    Public Shared NumeroInformeEspecial As Integer = 0

    ''' <summary>
    ''' Collects everything written until FinalizarDocumento sends it, after which a new empty
    ''' buffer takes its place.
    ''' </summary>
    Private CadenaImpresion As New StringBuilderImpresion
    Private CaracteresDeControl As STRCaracteresControl
    Private ReadOnly impresora As String
    Private ReadOnly mDispositivoOrigen As New IdenticadorDispositivo()    'Para los mensajes de error que pueda generar
    Private ReadOnly ParamImpresora As DataRow

    ''' <summary>
    ''' Only ActivarExpandida, DesactivarExpandida and IniciarDocumento change this flag;
    ''' AnchoActual uses it to choose the width for centring and rules.
    ''' </summary>
    Private ExpandidaActiva As Boolean = False
    ''' <summary>
    ''' Once set, the flag stays set until IniciarDocumento or the constructor clears it, so one
    ''' failed line makes the whole job return 999.
    ''' </summary>
    Private ErrorDeCodificacion As Boolean
    Public Shared ConficheroExternoEspecialActivo As Boolean

    Public Sub New(drImpresora As DataRow)
        ' With no row the object stays empty: impresora is Nothing, so HayDatos returns False.
        If drImpresora Is Nothing Then Return
        CaracteresDeControl.CopiarParametros(drImpresora)
        impresora = drImpresora("Asignacion")
        ParamImpresora = drImpresora
        ExpandidaActiva = False
        ErrorDeCodificacion = False
        ' A value that does not parse gives width 0, which CadenaParaJustificantes replaces with a
        ' default but AnchoActual does not.
        If Not Integer.TryParse(drImpresora("Ancho_Caracteres"), _AnchoCaracteres) Then
            _AnchoCaracteres = 0
        End If
        If Not Integer.TryParse(drImpresora("Ancho_Expandido"), _AnchoExpandido) Then
            _AnchoExpandido = 0
        End If

        ' For special reports 1 to 4 with the external file active, the initial font sequence sent
        ' by IniciarDocumento becomes the bold sequence.
        If NumeroInformeEspecial >= 1 And NumeroInformeEspecial <= 4 AndAlso ConficheroExternoEspecialActivo Then
            CaracteresDeControl.TipoLetraInicial = CaracteresDeControl.ActivarNegrita
        End If
    End Sub

    Private _AnchoCaracteres As Integer
    Public ReadOnly Property AnchoCaracteres As Integer
        Get
            Return _AnchoCaracteres
        End Get
    End Property
    Private _AnchoExpandido As Integer
    Public ReadOnly Property AnchoExpandido As Integer
        Get
            Return _AnchoExpandido
        End Get
    End Property

    Private ReadOnly Property AnchoActual As Integer
        Get
            If Not ExpandidaActiva Then
                Return AnchoCaracteres
            Else
                Return AnchoExpandido
            End If
        End Get
    End Property

    ''' <summary>
    ''' True only when the row had a non-empty "Asignacion", which is also false when the
    ''' constructor got Nothing.
    ''' </summary>
    Public ReadOnly Property HayDatos As Boolean
        Get
            Return Not String.IsNullOrEmpty(impresora)
        End Get
    End Property

    ''' <summary>
    ''' Must be called before writing, because it resets the printer, sends the start sequences and
    ''' the initial font, and clears the expanded and error state.
    ''' </summary>
    Public Sub IniciarDocumento()
        CadenaImpresion.AppendCaracterControl(CaracteresDeControl.InicializarImpresora)
        CadenaImpresion.AppendCaracterControl(CaracteresDeControl.SecuenciaInicio1)
        CadenaImpresion.AppendCaracterControl(CaracteresDeControl.SecuenciaInicio2)
        CadenaImpresion.AppendCaracterControl(CaracteresDeControl.TipoLetraInicial)
        ExpandidaActiva = False
        ErrorDeCodificacion = False
    End Sub
    Public Sub EscribirTexto(str As String)
        Try
            ' Any exception from the buffer is swallowed here and only remembered in
            ' ErrorDeCodificacion, so the caller carries on writing.
            CadenaImpresion.AppendTexto(str & vbNewLine)
        Catch ex As Exception
            ErrorDeCodificacion = True
        End Try
    End Sub
    Public Sub EscribirTextoFormat(strFormat As String, ParamArray args As Object())
        EscribirTexto(String.Format(strFormat, args))
    End Sub
    Public Sub EscribirRalla()
        ' Fills the current width, so after ActivarExpandida the rule uses AnchoExpandido; with
        ' width 0 it prints an empty line.
        EscribirTexto(New String("-", AnchoActual))
    End Sub
    Public Sub EscribirTextoCentrado(str As String)
        If str.Length > 0 Then
            Dim Ancho As Integer = AnchoActual
            If Ancho > str.Length Then
                ' Left padding is half the free space rounded down: width 21 and 8 characters give
                ' Floor(13 / 2) = 6 spaces.
                str = New String(" ", Math.Floor((Ancho - str.Length) / 2)) & str
            End If
        End If
        EscribirTexto(str)
    End Sub
    Public Sub ActivarNegrita()
        CadenaImpresion.AppendCaracterControl(CaracteresDeControl.ActivarNegrita)
    End Sub
    Public Sub DesactivarNegrita()
        CadenaImpresion.AppendCaracterControl(CaracteresDeControl.CancelarNegrita)
    End Sub
    Public Sub ActivatLetraAlta()
        CadenaImpresion.AppendCaracterControl(CaracteresDeControl.ActivarLetraAlta)
    End Sub
    Public Sub DesactivarLetraAlta()
        CadenaImpresion.AppendCaracterControl(CaracteresDeControl.CancelarLetraAlta)
    End Sub
    ''' <summary>
    ''' The flag is set as well as the sequence being sent, so later centring uses the expanded
    ''' width.
    ''' </summary>
    Public Sub ActivarExpandida()
        ExpandidaActiva = True
        CadenaImpresion.AppendCaracterControl(CaracteresDeControl.ActivarExpandida)
    End Sub
    Public Sub DesactivarExpandida()
        ExpandidaActiva = False
        CadenaImpresion.AppendCaracterControl(CaracteresDeControl.CancelarExpandida)
    End Sub
    Public Sub ActivarColor()
        CadenaImpresion.AppendCaracterControl(CaracteresDeControl.ActivarColorRojo)
    End Sub
    Public Sub DesactivarColor()
        CadenaImpresion.AppendCaracterControl(CaracteresDeControl.CancelarColorRojo)
    End Sub
    Public Sub ImprimirLogo()
        CadenaImpresion.AppendCaracterControl(CaracteresDeControl.ImpresionLogo)
    End Sub
    'Devuelve 999 en caso de error de codificación
    Public Function FinalizarDocumento(SaltosFinal As Integer) As Integer
        ' Blank lines and the cut sequence are added only while the shared CortarPapel is True;
        ' SaltosFinal of 0 or less adds no lines.
        If CortarPapel Then
            'Añadir saltos del final
            For index As Integer = 0 To SaltosFinal - 1
                CadenaImpresion.AppendLine()
            Next
            'Cortar papel
            CadenaImpresion.AppendCaracterControl(CaracteresDeControl.CortePapel)
        End If
        Dim Result As Integer
        ' On an encoding error nothing is sent and 999 is returned; otherwise the result of
        ' HAL_SelectorPrnMatrix.Imprimir is returned, and any value above 0 is also logged as a
        ' print error.
        If ErrorDeCodificacion Then
            GestorErroresAsincronos.AddError($"Error en codificación de texto. Encontrado: {Text.Encoding.Default.EncodingName}({Text.Encoding.Default.CodePage})", mDispositivoOrigen)
            Result = 999
        Else
            ''imprimir
            Result = HAL_SelectorPrnMatrix.Imprimir(ParamImpresora, CadenaImpresion, mDispositivoOrigen, False)
            If Result > 0 Then
                GestorErroresAsincronos.AddError("Error de impresión", mDispositivoOrigen)
            End If
        End If

        'Reiniciar el string builder
        CadenaImpresion = New StringBuilderImpresion()

        ' By this point the buffer has been replaced whether printing succeeded or not, so a new
        ' job needs IniciarDocumento again to resend the start sequences.
        Return Result
    End Function

    ''' <summary>
    ''' Devuelve una cadena de texto que llena "Ancho" de columnas del papel, rellenando con espacios por la derecha
    ''' </summary>
    ''' <param name="Cadena">Texto que se rellena con espacios</param>
    ''' <param name="Expandida">Si se utiliza letra expandida</param>
    ''' <param name="Centrado">Centra el texto y rellena con espacios por la izquierda también</param>
    ''' <returns></returns>
    ''' <remarks>Si el ancho de las impresora es 0, usa el ancho de la letra expandida (21) o el normal (40)</remarks>
    Public Function CadenaParaJustificantes(Cadena As String, Expandida As Boolean, Centrado As Boolean) As String
        ' Uses the width named by Expandida, not the current ExpandidaActiva state.
        Dim Ancho As Integer = IIf(Expandida, AnchoExpandido, AnchoCaracteres)
        ' Width 0 or less falls back to 21 for expanded and 40 for normal.
        If Ancho <= 0 Then Ancho = IIf(Expandida, 21, 40)
        ' Example: width 40 and "TOTAL" (5 characters) centred gives Floor(35 / 2) = 17 leading
        ' spaces before zRutinas.Left is applied with the width.
        If Centrado AndAlso Cadena.Length < Ancho Then  'Añadimos espacios por la izquierda
            Cadena = New String(" ", Math.Floor((Ancho - Cadena.Length) / 2)) & Cadena
        End If
        Cadena = zRutinas.Left(Cadena, Ancho, False)
        Return Cadena
    End Function
    Public Function CadenaParaJustificantes(Cadena As String) As String
        Return CadenaParaJustificantes(Cadena, False, False)
    End Function


    ''' <summary>
    ''' Imprime 4 lineas con datos de la empresa o listo si todos los parámetros son ""
    ''' </summary>
    ''' <param name="Nombre"></param>
    ''' <param name="Direccion"></param>
    ''' <param name="Poblacion"></param>
    ''' <param name="Nif"></param>
    ''' <remarks>No comprueba si los parámetros son nulos </remarks>
    Public Sub ImprimirDatosEmpresa(Nombre As String, Direccion As String, Poblacion As String, Nif As String)
        ' When all four values are blank, nothing is written, not even the trailing blank line.
        If Nombre.Trim.Length = 0 AndAlso Direccion.Trim.Length = 0 AndAlso Poblacion.Trim.Length = 0 AndAlso Nif.Trim.Length = 0 Then Exit Sub
        If Nombre.Trim.Length > 0 Then
            EscribirTextoCentrado(Nombre.Trim)
        End If
        If Direccion.Trim.Length > 0 Then
            EscribirTextoCentrado(Direccion.Trim)
        End If
        If Poblacion.Trim.Length > 0 Then
            EscribirTextoCentrado(Poblacion.Trim)
        End If
        If Nif.Trim.Length > 0 Then
            EscribirTextoCentrado(Nif.Trim)
        End If
        EscribirTexto("") 'Línea en blanco tras los datos
    End Sub

    Public Sub EscribirJuegoCaracteresCentrado()
        ' Each row is centred with the same rounded-down padding as EscribirTextoCentrado.
        For Each item In GeneraJuegoCaracteres()
            If item.Length > 0 Then
                Dim Ancho As Integer = AnchoActual
                If Ancho > item.Length Then
                    item = New String(" ", Math.Floor((Ancho - item.Length) / 2)) & item
                End If
            End If
            ' Rows go through AppendCaracterControl rather than EscribirTexto, so they do not pass
            ' through its exception handler and do not set ErrorDeCodificacion.
            CadenaImpresion.AppendCaracterControl(item & vbNewLine)
        Next
    End Sub

    ''' <summary>
    ''' The rows cover codes 32 to 255, 16 per row: the row label is the high hex digit and the
    ''' header gives the low digit, with blank rows splitting codes below and above 128.
    ''' </summary>
    Private Function GeneraJuegoCaracteres() As List(Of String)
        Return New List(Of String) From {
        "",
        "   0123456789ABCDEF",
        "",
        "2  " & LineaJuegoCaracteres(32, 16),
        "3  " & LineaJuegoCaracteres(48, 16),
        "4  " & LineaJuegoCaracteres(64, 16),
        "5  " & LineaJuegoCaracteres(80, 16),
        "6  " & LineaJuegoCaracteres(96, 16),
        "7  " & LineaJuegoCaracteres(112, 16),
        "",
        "8  " & LineaJuegoCaracteres(128, 16),
        "9  " & LineaJuegoCaracteres(144, 16),
        "A  " & LineaJuegoCaracteres(160, 16),
        "B  " & LineaJuegoCaracteres(176, 16),
        "C  " & LineaJuegoCaracteres(192, 16),
        "D  " & LineaJuegoCaracteres(208, 16),
        "E  " & LineaJuegoCaracteres(224, 16),
        "F  " & LineaJuegoCaracteres(240, 16),
        ""}
    End Function
    Private Function LineaJuegoCaracteres(CaracterInicial As Integer, NumCaracteres As Integer) As String
        Dim sb As New Text.StringBuilder
        For index As Integer = 0 To NumCaracteres - 1
            ' Chr turns each code into a character, so the printed glyph depends on how the buffer
            ' later encodes it.
            sb.Append(Chr(CaracterInicial + index))
        Next
        Return sb.ToString
    End Function


End Class
