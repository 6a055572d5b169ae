' Loads a table and field catalogue from text files and builds table objects from it. CargarBases
' reads a .FIT file to find the highest table number, then one .CAM file per table to fill shared
' per-table arrays of field formats, lengths, index flags and indexed-field positions, all counted
' from 1. The g-prefixed functions read those arrays back, and CrearPunteroDeTabla uses the
' lengths and flags to build and open a clsFatsTabla, so CargarBases must succeed before either is
' called.
Imports System.IO

Public Class clsFatsBase

    ''' <summary>
    ''' Field count per table; a table whose .CAM file is missing keeps 0.
    ''' </summary>
    Private xMax() As Integer
    Private xFmt(,) As String
    Private xLon(,) As Integer
    Private xInd(,) As Boolean
    ''' <summary>
    ''' For each table, the field numbers of its indexed fields in order, so xIaC(t, 1) is the first
    ''' indexed field.
    ''' </summary>
    Private xIaC(,) As Integer
    Public RutaBase As String
    Public RutaDatos As String
    Public RutaFicheros As String
    Public MaxTablas As Integer = 0
    Public MaxCampos As Integer = 0               'Se limita el número máximo de campos por tabla a 255

    ''' <summary>
    ''' Fields are added in catalogue order from 1 to gMax, and the file opened is the base path
    ''' plus "-" and the table number, e.g. table 3 opens RutaDatos-3 unless RedirFichero replaces
    ''' the base.
    ''' </summary>
    Public Function CrearPunteroDeTabla(ByVal NumTabla As Integer, Optional ByVal RedirFichero As String = "") As clsFatsTabla
        Dim clsOD As New clsFatsTabla

        For i = 1 To xMax(NumTabla)
            clsOD.AddCampo(xLon(NumTabla, i), xInd(NumTabla, i))
        Next
        If RedirFichero = "" Then clsOD.AbrirTabla(RutaDatos & "-" & NumTabla.ToString, True, 2) Else clsOD.AbrirTabla(RedirFichero & "-" & NumTabla.ToString, True, 2)
        Return clsOD
    End Function

    Public Function CargarBases(ByVal xPathBase As String, ByVal xPathDatos As String, ByVal Identificador As String) As Boolean
        Dim i As Integer, j As Integer, g As Integer, s As Integer, p As Integer
        Dim rOL(), ArrayOri(300) As String
        Dim MaxOL(300) As Integer, LonOL(300) As Integer, IA(300) As Boolean
        Dim txt As String

        CargarBases = False
        RutaBase = xPathBase & "\" & Identificador
        RutaFicheros = xPathDatos
        RutaDatos = xPathDatos & "\" & Identificador & "01"
        MaxTablas = 0
        MaxCampos = 0
        txt = RutaBase & ".FIT"
        ' A missing .FIT file, or any catalogue file that cannot be read, ends with False after
        ' the paths and counts have already been reset.
        If Dir(txt) <> "" Then
            rOL = LeerFicheroArray(txt)
            If rOL Is Nothing Then Exit Function
            For i = 0 To rOL.GetUpperBound(0)
                ' Each .FIT line is read with Val and only the largest value is kept, so blank
                ' lines count as 0 and table numbers need not be in order.
                If Val(rOL(i)) > MaxTablas Then MaxTablas = CInt(Val(rOL(i)))
            Next i
            ReDim xFmt(MaxTablas, 255)
            ReDim xLon(MaxTablas, 255)
            ReDim xInd(MaxTablas, 255)
            ReDim xMax(MaxTablas)
            ReDim xIaC(MaxTablas, 255)
            For i = 1 To MaxTablas
                txt = RutaBase & "-" & i & ".CAM"
                If Dir(txt) <> "" Then
                    p = 1
                    j = 0
                    rOL = LeerFicheroArray(txt)
                    If rOL Is Nothing Then Exit Function
                    ' Each field takes five lines: the first must be non-blank for the field to
                    ' count, the third holds its format, the fourth its length and the fifth "S"
                    ' when indexed.
                    For g = 0 To rOL.GetUpperBound(0) Step 5
                        If rOL(g).Trim <> "" Then
                            j = j + 1
                            ArrayOri(j) = rOL(g + 2)
                            LonOL(j) = CInt(rOL(g + 3))
                            IA(j) = False
                            If rOL(g + 4) = "S" Then
                                IA(j) = True
                                ' For example, flags N,S,N,S give MaxOL(1)=2, MaxOL(2)=4, and p
                                ' ends at 3.
                                MaxOL(p) = j
                                p = p + 1
                            End If
                        End If
                    Next g
                    If j > MaxCampos Then MaxCampos = j
                    xMax(i) = j
                    For s = 1 To j
                        xFmt(i, s) = ArrayOri(s)
                        xLon(i, s) = LonOL(s)
                        xInd(i, s) = IA(s)
                        ' Only the first p-1 positions get an indexed field number; the rest stay
                        ' 0 from the ReDim.
                        If s < p Then xIaC(i, s) = MaxOL(s)
                    Next s
                End If
            Next i
            CargarBases = True
        End If
    End Function

    Public Function gFmt(ByVal Tabla As Integer, ByVal Campo As Integer) As String
        gFmt = xFmt(Tabla, Campo)
    End Function
    Public Function gLon(ByVal Tabla As Integer, ByVal Campo As Integer) As Integer
        gLon = xLon(Tabla, Campo)
    End Function
    Public Function gInd(ByVal Tabla As Integer, ByVal Campo As Integer) As String
        gInd = "N" : If xInd(Tabla, Campo) Then gInd = "S"
    End Function
    Public Function gIndBool(ByVal Tabla As Integer, ByVal Campo As Integer) As Boolean
        gIndBool = xInd(Tabla, Campo)
    End Function
    Public Function gMax(ByVal Tabla As Integer) As Integer
        gMax = xMax(Tabla)
    End Function
    Public Function gIaC(ByVal Tabla As Integer, ByVal Campo As Integer) As Integer
        gIaC = xIaC(Tabla, Campo)
    End Function

    Private Function LeerFicheroArray(ByRef NombreFichero As String) As String()
        Dim r() As String = Nothing
        Try
            Dim sr As StreamReader = New StreamReader(NombreFichero, System.Text.Encoding.Default)
            ' Line feeds are dropped and the text is split on carriage returns, so a file ending
            ' in CR/LF yields a final empty element; any read error returns Nothing.
            r = sr.ReadToEnd().Replace(vbLf, "").Split(ControlChars.Cr)
            sr.Close()
        Catch
        End Try
        Return r
    End Function

End Class
