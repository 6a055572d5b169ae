''' <summary>
''' Shows help for a numeric ID by looking up its keyword in a shared dictionary and opening the
''' configured help file. CHM files are opened at the keyword index, and PDF files are shown in
''' FormAyudaPDF.
''' </summary>
Public Class zClsAyuda

    Private Shared keys As Dictionary(Of Integer, String)
    Private Shared FicheroAyuda As String = ""

    Public Shared Sub AsignarFicheroAyuda(Fichero As String)
        FicheroAyuda = Fichero
    End Sub

    Public Shared Function DameReferenciaKeys() As Dictionary(Of Integer, String)
        ' Each call replaces the dictionary with a new empty one, which the caller fills through
        ' the returned reference.
        keys = New Dictionary(Of Integer, String)
        Return keys
    End Function

    Public Shared Sub Mostrar(ID As Integer)
        Dim key As String
        Dim pathAyuda As String

        ' Nothing happens until both the dictionary and a file name are set. Unknown IDs, empty
        ' keywords and other file extensions are silently ignored.
        If keys IsNot Nothing AndAlso FicheroAyuda <> "" Then
            pathAyuda = zClsAplicacion.Rutas.Ayuda + "\" + FicheroAyuda

            Try
                key = keys(ID)
            Catch ex1 As KeyNotFoundException
                Exit Sub
            End Try

            If String.IsNullOrEmpty(key) = False Then
                If FicheroAyuda.ToLower.EndsWith(".chm") Then
                    Call Help.ShowHelp(Nothing, pathAyuda, HelpNavigator.KeywordIndex, key)
                ElseIf FicheroAyuda.ToLower.EndsWith(".pdf") Then
                    Using formA As New FormAyudaPDF
                        Call formA.Mostrar(pathAyuda, key)
                    End Using

                End If

            End If
        End If
    End Sub

End Class
