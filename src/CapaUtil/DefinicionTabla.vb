''' <summary>
''' Describes one table: level, name, description, filter, flags and a list of prerequisite table
''' names. Prerequisites are added without duplicates and removed by blanking their slot, so the
''' array never shrinks and the checks treat blank slots as empty.
''' </summary>
Public Class DefinicionTabla

    Public IndiceGeneral As Integer
    Public IndiceActivo As Integer
    Public Marcado As Boolean
    Public Nivel As Integer     'Tablas de nivel 2 son subtablas de nivel 1
    Public Descripcion As String
    Public NombreTabla As String
    Public Filtro As String
    Public Prerrequisitos() As String = Nothing
    Public Activo As Boolean
    Public SoyTablaBD As Boolean
    Public SoyTablaBorrable As Boolean

    ''' <summary>
    ''' Delegates to Asignar so a later reassignment resets the same fields, including Marcado to
    ''' False and IndiceActivo to -1 until ConjuntoTablas.Add sets it.
    ''' </summary>
    Sub New(xNivel As Integer, Tabla As String, Descrip As String, xFiltro As String, Optional xActivo As Boolean = True, Optional EsTablaBD As Boolean = True, Optional EsTablaBorrable As Boolean = True)
        Call Asignar(xNivel, Tabla, Descrip, xFiltro, xActivo, EsTablaBD, EsTablaBorrable)
    End Sub

    Public Sub Asignar(xNivel As Integer, Tabla As String, Descrip As String, xFiltro As String, Optional xActivo As Boolean = True, Optional EsTablaBD As Boolean = True, Optional EsTablaBorrable As Boolean = True)
        Marcado = False
        Nivel = xNivel
        Descripcion = Descrip
        NombreTabla = Tabla
        Filtro = xFiltro
        Activo = xActivo
        SoyTablaBD = EsTablaBD
        SoyTablaBorrable = EsTablaBorrable
        IndiceActivo = -1
    End Sub

    Public Sub AddPrerrequisito(tbl1 As DefinicionTabla)
        Dim N As Integer

        ' Names are compared for duplicates, so adding the same table twice leaves one entry. A
        ' name whose slot was blanked is appended as a new slot instead of reusing the old one.
        If TengoPrerrequisito(tbl1.NombreTabla) = False Then
            If Prerrequisitos Is Nothing Then
                N = 0
                ReDim Prerrequisitos(0)
            Else
                N = Prerrequisitos.GetUpperBound(0) + 1
                ReDim Preserve Prerrequisitos(N)
            End If
            Prerrequisitos(N) = tbl1.NombreTabla
        End If
    End Sub

    Public Function TengoPrerrequisitos() As Boolean
        Dim i As Integer

        If Prerrequisitos Is Nothing Then
            Return False
        End If
        ' Only non-blank entries count, so an array whose names were all cleared reports False.
        For i = 0 To Prerrequisitos.GetUpperBound(0)
            If Prerrequisitos(i) <> "" Then
                Return True
            End If
        Next
        Return False
    End Function

    Public Function TengoPrerrequisito(ByVal sNombre As String) As Boolean
        Dim j As Integer

        If Prerrequisitos Is Nothing Then
            Return False
        End If
        For j = 0 To Prerrequisitos.GetUpperBound(0)
            If Prerrequisitos(j) = sNombre Then
                Return True
            End If
        Next
        Return False
    End Function

    Public Sub BorrarPrerrequisito(ByVal sNombre As String)
        Dim j As Integer

        ' Blanks every matching entry instead of removing it, leaving the array length unchanged.
        If Not (Prerrequisitos Is Nothing) Then
            For j = 0 To Prerrequisitos.GetUpperBound(0)
                If Prerrequisitos(j) = sNombre Then
                    Prerrequisitos(j) = ""
                End If
            Next
        End If
    End Sub


End Class
