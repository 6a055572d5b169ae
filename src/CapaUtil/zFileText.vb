''' <summary>
''' Loads a text file into memory as an array of lines and lets callers edit that array and write it
''' back to any path. The constructor records whether the file existed and how many lines it has.
''' Every editing method returns without change when the file did not exist or had no lines, and the
''' ones taking a position also return when it is outside 0 to count-1. Each edit rebuilds the whole
''' text as one CRLF-joined string, splits it again and recounts from the new array.
''' </summary>
Public Class zFileText

    Private mNombreFichero As String
    Private mNumLineas As Integer
    Private mExisteFichero As Boolean
    ''' <summary>
    ''' Lines of the file, split on CRLF; stays Nothing when the file did not exist.
    ''' </summary>
    Private x() As String

    Public ReadOnly Property NombreFichero() As String
        Get
            Return mNombreFichero
        End Get
    End Property
    Public ReadOnly Property NumLineas() As Integer
        Get
            Return mNumLineas
        End Get
    End Property
    Public ReadOnly Property ExisteFichero() As Boolean
        Get
            Return mExisteFichero
        End Get
    End Property
    Public Sub New(ByVal Nombre As String)
        Dim contenido As String

        If My.Computer.FileSystem.FileExists(Nombre) Then
            mExisteFichero = True
            contenido = My.Computer.FileSystem.ReadAllText(Nombre)
            ' Only CRLF separates lines, so LF-only breaks stay inside one element, and a trailing
            ' CRLF adds an empty last line: "a" CRLF "b" CRLF gives 3 lines.
            x = Split(contenido, vbCrLf)
            mNumLineas = x.GetUpperBound(0) + 1
        Else
            mExisteFichero = False
            mNumLineas = 0
        End If
        mNombreFichero = Nombre
    End Sub

    Public Sub GrabarFichero(ByVal Nombre As String, ByVal Append As Boolean)
        Dim cont As String

        ' No CRLF is added after the last line, so a file read and saved unchanged keeps its
        ' original ending.
        cont = Join(x, vbCrLf)
        My.Computer.FileSystem.WriteAllText(Nombre, cont, Append)
    End Sub
    Public Function DameContenido() As String()
        If mExisteFichero And mNumLineas > 0 Then
            Return x
        Else
            Return Nothing
        End If
    End Function
    Public Sub EliminaSaltos()
        Dim cont As String
        If Not mExisteFichero Or mNumLineas < 1 Then Exit Sub

        cont = Join(x, vbCrLf)
        ' The loop is needed because one Replace pass leaves runs behind: three consecutive CRLF
        ' become two, then one on the next pass.
        While cont.IndexOf(vbCrLf & vbCrLf) >= 0
            cont = cont.Replace(vbCrLf & vbCrLf, vbCrLf)
        End While
        x = Split(cont, vbCrLf)
        mNumLineas = x.GetUpperBound(0) + 1
    End Sub
    Public Sub InsertarLineaAntes(ByVal Posicion As Integer, ByVal Linea As String)
        Dim cont As String
        Dim i As Integer
        Dim y() As String

        cont = ""
        If Not mExisteFichero Or mNumLineas < 1 Then Exit Sub
        If Posicion < 0 Or Posicion > mNumLineas - 1 Then Exit Sub

        y = x
        For i = 0 To mNumLineas - 1
            ' Inserting before position 0 in ["a","b"] gives ["X","a","b"], count 3; a new line
            ' can never be placed after the last one this way.
            If i = Posicion Then
                cont = cont & Linea & vbCrLf
            End If
            cont = cont & y(i) & vbCrLf
        Next
        ' Drops the CRLF added after the last line so the re-split does not produce an extra empty
        ' line.
        cont = cont.Substring(0, cont.Length - 2)
        x = Nothing
        ' A Linea containing CRLF turns into several lines here, and the count grows to match.
        x = Split(cont, vbCrLf)
        mNumLineas = x.GetUpperBound(0) + 1
    End Sub
    Public Sub InsertarLineaDespues(ByVal Posicion As Integer, ByVal Linea As String)
        Dim cont As String
        Dim i As Integer
        Dim y() As String

        cont = ""
        If Not mExisteFichero Or mNumLineas < 1 Then Exit Sub
        If Posicion < 0 Or Posicion > mNumLineas - 1 Then Exit Sub

        y = x
        For i = 0 To NumLineas - 1
            cont = cont & y(i) & vbCrLf
            ' After position 1 in ["a","b"] gives ["a","b","X"]; this is the only way to append at
            ' the end.
            If i = Posicion Then
                cont = cont & Linea & vbCrLf
            End If
        Next
        cont = cont.Substring(0, cont.Length - 2)
        x = Nothing
        x = Split(cont, vbCrLf)
        mNumLineas = x.GetUpperBound(0) + 1
    End Sub
    Public Sub SuprimirLinea(ByVal Posicion As Integer)
        Dim cont As String
        Dim i As Integer
        Dim y() As String
        cont = ""
        If Not mExisteFichero Or mNumLineas < 1 Then Exit Sub
        If Posicion < 0 Or Posicion > mNumLineas - 1 Then Exit Sub

        y = x
        For i = 0 To NumLineas - 1
            If i <> Posicion Then
                cont = cont & y(i) & vbCrLf
            End If
        Next
        ' Removing the only line leaves nothing to trim; splitting "" yields one empty element, so
        ' the count becomes 1, not 0.
        If NumLineas = 1 Then
            cont = ""
        Else
            cont = cont.Substring(0, cont.Length - 2)
        End If
        x = Nothing
        x = Split(cont, vbCrLf)
        mNumLineas = x.GetUpperBound(0) + 1
    End Sub
    Public Sub ModificarLinea(ByVal Posicion As Integer, ByVal Linea As String)
        Dim cont As String
        Dim i As Integer
        Dim y() As String

        cont = ""
        If Not mExisteFichero Or mNumLineas < 1 Then Exit Sub
        If Posicion < 0 Or Posicion > mNumLineas - 1 Then Exit Sub

        y = x
        For i = 0 To NumLineas - 1
            If i = Posicion Then
                cont = cont & Linea & vbCrLf
            Else
                cont = cont & y(i) & vbCrLf
            End If
        Next
        cont = cont.Substring(0, cont.Length - 2)
        x = Nothing
        x = Split(cont, vbCrLf)
        mNumLineas = x.GetUpperBound(0) + 1
    End Sub

End Class
