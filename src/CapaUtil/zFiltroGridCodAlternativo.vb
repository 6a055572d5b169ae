''' <summary>
''' Este filtro puede usarse para desactivar el formato de código numérico alfa funcionando internamente como
''' si fuese decimal, pero el programador implica que tiene que filtrar cuando se hagan búsquedas exactas etc..
''' Al hacerlo, pierde una parte importante de eficiencia en el filtrado.
''' Ejemplo:
''' Campo de tabla de 8 caracteres 
''' Valores(ejemplo): 00000001 producto: 2096
''' 00000100 producto
''' ABCDEFGH
''' A1234567 : Producto de sistemas, grupo 123 , subgrupo: 45 , decimales: 67 -> 12345.67 PVP
''' El problema de la maquina es un problema anterior a nosotros...
''' </summary>
''' <remarks></remarks>
Friend Class zFiltroGridCodAlternativo : Implements Infragistics.Win.IEditorDataFilter
    ''' <summary>
    ''' Longest code, after letters are replaced, that still gets converted. Longer input is stored
    ''' as 0.
    ''' </summary>
    Private MaxLon As Integer

    Public Sub New(ByVal MaxLongitud As Integer)
        Me.MaxLon = MaxLongitud
    End Sub

    ''' <summary>
    ''' ByRef lets a handler rewrite the trimmed code before its letters are replaced with zeros.
    ''' </summary>
    Public Event FiltrarCodigoAlternativo(ByRef CodigoFiltrar As String)


    Public Function Convert(ByVal convertArgs As Infragistics.Win.EditorDataFilterConvertArgs) As Object Implements Infragistics.Win.IEditorDataFilter.Convert
        Dim SValueBase As String

        ' Null becomes Nothing and DBNull passes through unchanged in every direction, so empty
        ' cells stay empty.
        If convertArgs.Value Is Nothing Then
            Return Nothing
        ElseIf convertArgs.Value.GetType() Is GetType(System.DBNull) Then
            Return convertArgs.Value
        End If

        Select Case (convertArgs.Direction)
            Case Infragistics.Win.ConversionDirection.OwnerToEditor
                convertArgs.Handled = True
                ' Only Decimal values are displayed. Any other stored type marks the cell invalid
                ' and shows empty text.
                If convertArgs.Value.GetType() Is GetType(System.Decimal) Then
                    Return CType(convertArgs.Value, System.Decimal).ToString

                Else
                    convertArgs.IsValid = False 'pone una X en el grid
                    Return ""
                End If

            Case Infragistics.Win.ConversionDirection.EditorToOwner 'datos editados (meto real alfanumerico AJAJAA)
                convertArgs.Handled = True
                If convertArgs.Value.GetType() Is GetType(String) Then
                    SValueBase = CStr(convertArgs.Value).Trim  'Es el codigo alternativo.
                    RaiseEvent FiltrarCodigoAlternativo(SValueBase) 'Ex-> Lanza barras codigo alternativo  Usado en FR SUP
                    ' Every non-digit becomes "0", so digit positions are kept. For example,
                    ' "A1234567" becomes "01234567", which parses as 1234567.
                    SValueBase = SustituyeAlfaPorCeros(SValueBase)
                    ' Empty or too-long codes are stored as 0, and the cell is not marked invalid.
                    If SValueBase = "" Or SValueBase.Length > MaxLon Then
                        Return 0
                    End If

                    'ojo que esto solo lo har? si la maquina es Mysql
                    'Si la maquina es access, usar? nunca el alfanumerico
                    Return System.Decimal.Parse(SValueBase)
                Else
                    convertArgs.IsValid = False
                    Return 0
                End If

            Case Infragistics.Win.ConversionDirection.DisplayToEditor
                convertArgs.Handled = True
                If convertArgs.Value.GetType() Is GetType(String) Then
                    Return convertArgs.Value
                Else
                    convertArgs.IsValid = False
                    Return ""
                End If

            Case Infragistics.Win.ConversionDirection.EditorToDisplay
                convertArgs.Handled = True
                If convertArgs.Value.GetType() Is GetType(String) Then
                    Return convertArgs.Value
                Else
                    convertArgs.IsValid = False
                    Return ""
                End If

        End Select

        'mas menos nunca se da un caso mas
        Return Nothing

    End Function

    ''' <summary>
    ''' The output has the same length as the input and holds only characters that IsNumeric
    ''' accepts.
    ''' </summary>
    Private Function SustituyeAlfaPorCeros(ByVal sIn As String) As String
        Dim Letra As Char
        Dim res As String

        res = ""
        For k = 0 To sIn.Length - 1
            Letra = sIn(k)
            If Not IsNumeric(Letra) Then
                Letra = "0"
            End If
            res = res & Letra
        Next

        Return res
    End Function


    Private Function TengoSoloDigitosNumericos(ByVal sIn As String) As Boolean
        For k = 0 To sIn.Length - 1
            If Not IsNumeric(sIn(k)) Then
                Return False
            End If
        Next
        Return True
    End Function


End Class
