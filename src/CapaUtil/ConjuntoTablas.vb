''' <summary>
''' Keeps an ordered array of table definitions in which a table's subtables follow it with a higher
''' Nivel, plus a second array of only the active ones sharing the same objects. Subtable lookup
''' walks the array by position, so Add must be called in hierarchy order. Prerequisite removal is
''' forwarded to every definition.
''' </summary>
Public Class ConjuntoTablas

    Public Tablas() As DefinicionTabla
    Public MaxNivel As Integer
    Public TablasActivas() As DefinicionTabla

    Public Sub Add(xNivel As Integer, Tabla As String, Descrip As String, Optional Filtro As String = "", Optional AppActiva As Boolean = True, Optional EsTablaBD As Boolean = True, Optional EsTablaBorrable As Boolean = True)
        Dim k As Integer
        Dim n As Integer

        If xNivel > MaxNivel Then
            MaxNivel = xNivel
        End If

        If Tablas Is Nothing Then
            k = 0
            ReDim Tablas(0)
        Else
            ' Each call grows the array by one with ReDim Preserve, so IndiceGeneral always equals
            ' the entry's position in Tablas.
            k = Tablas.GetUpperBound(0) + 1
            ReDim Preserve Tablas(k)
        End If
        Tablas(k) = New DefinicionTabla(xNivel, Tabla, Descrip, Filtro, AppActiva, EsTablaBD, EsTablaBorrable)
        Tablas(k).IndiceGeneral = k

        'Si es tabla activa la insertamos tb en el conjunto
        If AppActiva Then
            If TablasActivas Is Nothing Then
                n = 0
                ReDim TablasActivas(0)
            Else
                n = TablasActivas.GetUpperBound(0) + 1
                ReDim Preserve TablasActivas(n)
            End If
            ' This is the same object reference, so the IndiceActivo set here is also seen through
            ' Tablas.
            TablasActivas(n) = Tablas(k)
            TablasActivas(n).IndiceActivo = n
        End If
    End Sub

    Public Function BuscarTablaPorNombre(sNombre As String) As DefinicionTabla
        Dim i As Integer

        ' Requires at least one Add beforehand, since GetUpperBound fails while Tablas is still
        ' Nothing.
        For i = 0 To Tablas.GetUpperBound(0)
            If sNombre = Tablas(i).NombreTabla Then
                Return Tablas(i)
            End If
        Next
        Return Nothing
    End Function

    Public Sub BorrarPrerrequisito(ByVal sNombre As String)
        Dim i As Integer

        For i = 0 To Tablas.GetUpperBound(0)
            Tablas(i).BorrarPrerrequisito(sNombre)
        Next
    End Sub

    Public Function DameTablaSubtablasPorNombre(ByVal sTablaPrincipal As String) As List(Of String)
        Dim i As Integer
        Dim j As Integer
        Dim ListaTablas As New List(Of String)

        ' Example: with A(1), B(2), C(2), D(1), asking for "A" returns A, B, C and stops at D
        ' because its level is not greater than A's.
        For i = 0 To Tablas.GetUpperBound(0)
            If sTablaPrincipal = Tablas(i).NombreTabla Then
                ListaTablas.Add(Tablas(i).NombreTabla)
                For j = i + 1 To Tablas.GetUpperBound(0)
                    If Tablas(j).Nivel <= Tablas(i).Nivel Then
                        Exit For
                    End If
                    ListaTablas.Add(Tablas(j).NombreTabla)
                Next
                Exit For
            End If
        Next
        Return ListaTablas
    End Function

    Public Function DameListaTablasYSubtablas(ByVal ListaTablasNivel1 As List(Of String)) As List(Of String)
        Dim ListaTablas As New List(Of String)
        ' Names with no match add nothing, and repeated input names produce repeated output.
        For Each tbl In ListaTablasNivel1
            ListaTablas.AddRange(DameTablaSubtablasPorNombre(tbl))
        Next
        Return ListaTablas
    End Function

End Class
