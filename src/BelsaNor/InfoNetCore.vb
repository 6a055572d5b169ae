''' <summary>
''' Una versión de .NET (Core) instalada: la de una carpeta de shared\Microsoft.NETCore.App.
''' </summary>
Public Class clsInfoNetCore
    Implements IComparable(Of clsInfoNetCore)

    Public ReadOnly Property VersionCompleta As String
    Private ReadOnly mVersion As System.Version

    Public Sub New(sVersion As String)
        VersionCompleta = sVersion
        ' "10.0.12-preview" cuenta como 10.0.12.
        Dim sNumeros = sVersion.Split("-"c)(0)
        If Not System.Version.TryParse(sNumeros, mVersion) Then mVersion = New System.Version(0, 0)
    End Sub

    Public Function CompareTo(other As clsInfoNetCore) As Integer Implements IComparable(Of clsInfoNetCore).CompareTo
        Return mVersion.CompareTo(other.mVersion)
    End Function
End Class

Public Module InfoNetCore
    ''' <summary>
    ''' Las versiones de .NET (Core) instaladas en Archivos de programa\dotnet, de menor a mayor;
    ''' vacía si no hay ninguna.
    ''' </summary>
    Public Function DameListaFrameworksOrdenada() As List(Of clsInfoNetCore)
        Dim oLista As New List(Of clsInfoNetCore)
        Try
            Dim Carpeta = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles), "dotnet", "shared", "Microsoft.NETCore.App")
            If IO.Directory.Exists(Carpeta) Then
                For Each sDir In IO.Directory.GetDirectories(Carpeta)
                    oLista.Add(New clsInfoNetCore(IO.Path.GetFileName(sDir)))
                Next
            End If
        Catch ex As Exception
        End Try
        oLista.Sort()
        Return oLista
    End Function
End Module
