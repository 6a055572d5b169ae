''' <summary>
''' Splits the job on CRLF and turns each line into escape-framed sequences, which
''' OmanAntenaBase.BtImprimir sends with the stored mSNR. Plain text is wrapped as ESC, Chr(175),
''' Chr(3) and a length character, followed by the text itself. When a line starts with ESC followed
''' by Chr(174) or Chr(175), its fourth character gives a length, and the first 4 + length
''' characters are copied whole if present; the rest of the line is scanned again recursively. Text
''' runs up to the next ESC after the first character. For example, the line "AB" becomes one frame
''' holding "AB" and another holding CR, and an empty line gets " " followed by CR.
''' </summary>
Public Class HAL_PrnMatrix_BluetoothGalvonia
    Inherits HAL_PrnMatrix
    Private mSNR As Integer
    Public Sub New(Nombre As String, pSNR As Integer)
        MyBase.New(Nombre)
        mSNR = pSNR
    End Sub
    Public Overrides Function Imprimir(szString As StringBuilderImpresion) As Integer
        Dim Secuencias As New List(Of String)
        Dim LineasImpresion() As String
        LineasImpresion = szString.StringBuilder.ToString.Split(New String() {vbCrLf}, StringSplitOptions.None)
        For Each s In LineasImpresion
            zAddSecuenciasDeLinea(Secuencias, s)
            If s <> "" Then
                zAddCadenaTexto(Secuencias, vbCr)
            Else
                zAddCadenaTexto(Secuencias, " " & vbCr)
            End If
        Next
        OmanAntenaBase.BtImprimir(mSNR, Secuencias)
        Return 0
    End Function
    Private Sub zAddCadenaTexto(ListaSecuencias As List(Of String), Cadena As String)
        ListaSecuencias.Add(Chr(27) & Chr(175) & Chr(3) & Chr(Cadena.Length) & Cadena)
    End Sub
    Private Sub zAddSecuenciasDeLinea(ListaSecuencias As List(Of String), CadenaIn As String)
        'El módulo Bluetooth.js contiene el preparador de secuencias para los telefonos.
        'corta las lineas antes de enviarlas, con marca de escape, lo que supone que cada cadena que se envie no puede empezar por un escape.
        Dim Cadena As String
        Dim Longitud As Integer
        Dim LenTotal As Integer

        If CadenaIn.Length = 0 Then
            Return
        End If
        Cadena = ""
        Longitud = CadenaIn.Length
        If Longitud >= 4 Then
            Select Case CadenaIn(0)
                Case Chr(27)
                    Select Case CadenaIn(1)
                        Case ChrW(174), ChrW(175)
                            Dim Len As Integer = AscW(CadenaIn(3))
                            LenTotal = 4 + Len
                            If LenTotal <= Longitud Then
                                Cadena = CadenaIn.Substring(0, LenTotal)
                            End If
                    End Select
            End Select
        End If
        If Cadena <> "" Then
            ListaSecuencias.Add(Cadena)
            If LenTotal < Longitud Then
                Dim s As String = CadenaIn.Substring(LenTotal)
                zAddSecuenciasDeLinea(ListaSecuencias, s)
            End If
        Else
            'Si llegamos aquí es que es texto. Añadimos hasta la primera secuencia o final.
            Dim Pos As Integer = CadenaIn.IndexOf(Chr(27), 1)
            If Pos < 0 Then
                zAddCadenaTexto(ListaSecuencias, CadenaIn)
                Return
            End If
            Dim Fila As String = CadenaIn.Substring(0, Pos)
            Dim [Rem] As String = CadenaIn.Substring(Pos)
            zAddCadenaTexto(ListaSecuencias, Fila)
            zAddSecuenciasDeLinea(ListaSecuencias, [Rem])
        End If
    End Sub

End Class
