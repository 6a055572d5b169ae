''' <summary>
''' Converts colors for an Infragistics grid editor. An Int32 OLE color from the owner (the
''' database, per the comments) becomes a System.Drawing.Color for editing, and goes back to an OLE
''' integer on save. For the filter expression, the Color is written as the text "R ; G ; B" and
''' parsed back from that text. Anything unexpected falls back to white.
''' </summary>
Friend Class zFiltroGridColorPicker : Implements Infragistics.Win.IEditorDataFilter

    Public Sub New()
    End Sub

    Public Function Convert(ByVal convertArgs As Infragistics.Win.EditorDataFilterConvertArgs) As Object Implements Infragistics.Win.IEditorDataFilter.Convert
        Dim col As System.Drawing.Color
        Select Case (convertArgs.Direction)
            Case Infragistics.Win.ConversionDirection.OwnerToEditor 'de la bd al grid
                convertArgs.Handled = True
                If Not convertArgs.Value Is Nothing AndAlso convertArgs.Value.GetType() Is GetType(System.Int32) Then
                    ' OLE colors keep red in the low byte, so an owner value of 255 gives a color
                    ' with R=255, G=0, B=0.
                    Return (System.Drawing.ColorTranslator.FromOle(CInt(convertArgs.Value)))
                Else
                    ' Null or non-Int32 owner values are shown as white and are still treated as
                    ' valid.
                    convertArgs.IsValid = True
                    Return System.Drawing.Color.White
                End If

            Case Infragistics.Win.ConversionDirection.EditorToOwner 'del grid a la BD
                convertArgs.Handled = True
                If Not convertArgs.Value Is Nothing AndAlso convertArgs.Value.GetType() Is GetType(Color) Then
                    Return (System.Drawing.ColorTranslator.ToOle(CType(convertArgs.Value, Color)))
                Else
                    ' A value that is not a Color is marked invalid, but the OLE integer of white
                    ' is still what gets stored.
                    convertArgs.IsValid = False
                    Return System.Drawing.ColorTranslator.ToOle(System.Drawing.Color.White)
                End If

            Case Infragistics.Win.ConversionDirection.EditorToDisplay 'a la expresion de filtro
                convertArgs.Handled = True
                If convertArgs.Value Is Nothing OrElse convertArgs.Value Is DBNull.Value Then
                    Return "" 'Si no lo pongo como nulo -ojo el sin filtrar es ""-, me aparece bailando cuando voy a sin filtro
                ElseIf convertArgs.Value.GetType() Is GetType(Color) Then

                    col = convertArgs.Value 'para que vaya mas r?pido
                    ' For R=10, G=20, B=30 this gives "10 ; 20 ; 30", the same text the
                    ' DisplayToEditor branch parses, so both sides must change together.
                    Return CStr(col.R) & " ; " &
                           CStr(col.G) & " ; " &
                           CStr(col.B)
                Else
                    convertArgs.IsValid = False
                    Return "255 ; 255 ; 255"
                End If

            Case Infragistics.Win.ConversionDirection.DisplayToEditor 'desde la expresion de filtro -> PONEMOS OLE. NO ENTRA DESDE EL FILTRO LA VAR OLE. solo al reves No normalizado
                convertArgs.Handled = True
                If Not convertArgs.Value Is Nothing AndAlso convertArgs.Value.GetType() Is GetType(System.String) Then
                    ' Spaces are removed before splitting, so "10 ; 20 ; 30" gives
                    ' {"10","20","30"}. A missing or non-numeric part leaves its channel at 0, so
                    ' "300;abc" ends up as 255, 0, 0 after clamping.
                    Dim k() As String = convertArgs.Value.ToString.Replace(" ", "").Split(";")
                    Dim rgb1 As Integer
                    Dim rgb2 As Integer
                    Dim rgb3 As Integer
                    If k.GetUpperBound(0) >= 0 AndAlso IsNumeric(k(0)) Then rgb1 = k(0)
                    If k.GetUpperBound(0) >= 1 AndAlso IsNumeric(k(1)) Then rgb2 = k(1)
                    If k.GetUpperBound(0) >= 2 AndAlso IsNumeric(k(2)) Then rgb3 = k(2)

                    ' Clamping keeps each channel within 0-255, the range Color.FromArgb accepts
                    ' without throwing.
                    If rgb1 > 255 Then rgb1 = 255
                    If rgb2 > 255 Then rgb2 = 255
                    If rgb3 > 255 Then rgb3 = 255

                    If rgb1 < 0 Then rgb1 = 0
                    If rgb2 < 0 Then rgb2 = 0
                    If rgb3 < 0 Then rgb3 = 0

                    Return System.Drawing.Color.FromArgb(0, rgb1, rgb2, rgb3)
                Else
                    convertArgs.IsValid = False
                    Return System.Drawing.Color.White
                End If
        End Select

        ' Reached only when the direction matches none of the four cases.
        Return Nothing

    End Function

End Class
