''' <summary>
''' Keeps grid dates between zSQL.FechaMinima and zSQL.FechaMaxima. Null and DBNull pass through in
''' every direction.
''' </summary>
Public Class zFiltroGridFecha : Implements Infragistics.Win.IEditorDataFilter

    Public Sub New()
    End Sub

    Public Function Convert(ByVal convertArgs As Infragistics.Win.EditorDataFilterConvertArgs) As Object Implements Infragistics.Win.IEditorDataFilter.Convert
        If convertArgs.Value Is Nothing Then
            Return Nothing
        ElseIf convertArgs.Value.GetType() Is GetType(System.DBNull) Then
            Return convertArgs.Value
        End If

        Select Case (convertArgs.Direction)
            Case Infragistics.Win.ConversionDirection.OwnerToEditor 'datos editados
                convertArgs.Handled = True
                'siempre pone fecha aunque haya fallado la validaciÃ³n en el valueset DIGTS=1, cajon por la derecha
                If TypeOf convertArgs.Value Is System.DateTime Then
                    ' Both limits are exclusive. A value equal to either bound is shown as empty,
                    ' not as that date.
                    If CDate(convertArgs.Value) > zSQL.FechaMinima AndAlso CDate(convertArgs.Value) < zSQL.FechaMaxima Then
                        Return convertArgs.Value
                    Else
                        Return Nothing
                    End If
                Else
                    Return Nothing 'pone una X en el grid
                End If


            Case Infragistics.Win.ConversionDirection.EditorToOwner  'DATOS DEL GRID A LA BD
                convertArgs.Handled = True 'datos del grid -> valot validado con el valueset, sale bien el datetime
                ' Passed through unchanged, because the date is expected to have been validated by
                ' the grid's value set.
                Return convertArgs.Value

            Case Infragistics.Win.ConversionDirection.EditorToDisplay 'a la expresion de filtro lo devuelta por el grid, validado por
                'de nuevo los datos q le meti en el grid las validaciones del validset de fechas =1
                convertArgs.Handled = True
                If TypeOf convertArgs.Value Is System.DateTime Then
                    If CDate(convertArgs.Value) > zSQL.FechaMinima AndAlso CDate(convertArgs.Value) < zSQL.FechaMaxima Then
                        Return convertArgs.Value
                    Else
                        Return ""
                    End If
                Else
                    Return ""
                End If

            Case Infragistics.Win.ConversionDirection.DisplayToEditor 'desde la expresion de filtro a insert/update
                convertArgs.Handled = True

                'me formatea fecha aqui
                Dim resu1 As Date = Nothing

                ' The original text is returned, not the parsed date. It is accepted if the
                ' current culture parses it or if it matches "mm:ss".
                If System.DateTime.TryParse(convertArgs.Value.ToString(), resu1) Then
                    Return convertArgs.Value
                End If

                If DateTime.TryParseExact(convertArgs.Value.ToString(), "mm:ss",
              System.Globalization.CultureInfo.InvariantCulture,
              Nothing, resu1) Then

                    Return convertArgs.Value
                End If

                ' Text that parses neither way becomes FechaMinima, and the cell is not marked
                ' invalid.
                Return zSQL.FechaMinima
        End Select

        ' Reached only for a direction not handled above.
        convertArgs.Handled = False
        'mas menos nunca se da un caso mas
        Return Nothing

    End Function

End Class
