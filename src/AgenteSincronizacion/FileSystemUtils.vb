Imports System.IO
Imports System.Security.Cryptography

''' <summary>
''' Stateless shared helpers; the path checks first run inputs through NormalizedPathName, so
''' trailing separators and relative segments do not change their results.
''' </summary>
Public Class FileSystemUtils


    ''' <summary>
    ''' Cambia las separaciones duplicadas por separaciones sengillas 
    ''' Ej.:   "C:\\PROGRAM FILES\" --> "C:\PROGRAM FILES" 
    '''        "a/b/../c" --> "a/c"
    ''' </summary>
    ''' <param name="FilePath"></param>
    ''' <returns></returns>
    Public Shared Function NormalizedPathName(ByVal FilePath As String) As String
        FilePath = FilePath.Trim
        ' A bare volume such as "C:" gets a separator so GetFullPath resolves the drive root, not
        ' the current directory on that drive; the trim below then returns "C:".
        If FilePath.EndsWith(Path.VolumeSeparatorChar) Then
            FilePath += Path.DirectorySeparatorChar
        End If
        ' Trailing separators are stripped, so "C:\datos\" and "C:\datos" compare equal.
        Return Path.GetFullPath(FilePath).TrimEnd(
                                                  Path.DirectorySeparatorChar,
                                                  Path.AltDirectorySeparatorChar)
    End Function



    Public Shared Function RedirectFilePath(FilePath As String, DirOrigen As String, DirDestino As String) As String
        FilePath = NormalizedPathName(FilePath)
        DirOrigen = NormalizedPathName(DirOrigen)
        DirDestino = NormalizedPathName(DirDestino)
        ' Expects FilePath inside DirOrigen, since the prefix is cut by length only:
        ' "C:\src\a\f.txt" with "C:\src" leaves "\a\f.txt".
        Dim s As String = FilePath.Substring(DirOrigen.Length)
        ' The doubled separator in "D:\dst" + "\" + "\a\f.txt" is collapsed by normalization,
        ' giving "D:\dst\a\f.txt".
        Return NormalizedPathName(DirDestino + Path.DirectorySeparatorChar + s)
    End Function


    Public Shared Function PathInsideBaseDirectory(FilePath As String, BaseDirectory As String) As Boolean
        Dim s As String = NormalizedPathName(FilePath)
        Dim b As String = NormalizedPathName(BaseDirectory)
        ' Ignoring case, the character after the prefix must be a separator, so "C:\datos2" is not
        ' inside "C:\datos"; a path equal to the base counts as inside.
        Return s.StartsWith(b, StringComparison.InvariantCultureIgnoreCase) AndAlso
            (s.Length = b.Length OrElse
             s(b.Length) = Path.DirectorySeparatorChar OrElse
             s(b.Length) = Path.AltDirectorySeparatorChar OrElse
             s(b.Length) = "\"c)
    End Function



    Public Shared Function RemoveBaseDirectory(FilePath As String, BaseDirectory As String) As String
        Dim s As String = NormalizedPathName(FilePath)
        Dim b As String = NormalizedPathName(BaseDirectory)
        If Not s.StartsWith(b, StringComparison.InvariantCultureIgnoreCase) Then
            Return ""
        End If
        ' The +1 skips the separator after the base: "C:\datos\a\b.txt" gives "a\b.txt"; Math.Min
        ' makes a path equal to the base return "".
        Return s.Substring(Math.Min(b.Length + 1, s.Length))
    End Function



    ' Si puedo leer N bytes y NumBytes = N, el valor devuelto es verdadero,
    ' y ByteArray tiene NumBytes.
    ' y ByteArray contiene los bytes leídos.
    ' En cualquier otro caso es falso.
    Public Shared Function FileStreamReadNBytes(FS As FileStream, ByRef ByteArray As Byte(), NumBytesLeer As Integer) As Boolean
        ReDim ByteArray(NumBytesLeer - 1)
        ' Only one Read call is made, so a stream delivering fewer bytes at once yields False.
        Dim NumberOfBytesRead = FS.Read(ByteArray, 0, NumBytesLeer)
        If Not NumberOfBytesRead = NumBytesLeer Then
            Return False
        End If
        Return True
    End Function

    Public Shared Function WindowsDirectory() As String
        ' Parent of the system directory, e.g. "C:\Windows\System32" gives "C:\Windows".
        Return Directory.GetParent(Environment.SystemDirectory).FullName
    End Function

    Public Shared Function IsSafeDirectory(DirectorioPropuesto As String) As Boolean
        If String.IsNullOrEmpty(DirectorioPropuesto) Then Return False
        ' GetDirectoryName returns Nothing for a root such as "C:\", so whole drives are refused.
        If Path.GetDirectoryName(Path.GetFullPath(DirectorioPropuesto.Trim)) Is Nothing Then Return False
        ' Off Windows (Mono) there is no system directory: Environment.SystemDirectory is "".
        If Environment.SystemDirectory <> "" AndAlso PathInsideBaseDirectory(DirectorioPropuesto, WindowsDirectory()) Then Return False
        Return True
    End Function

    Public Shared Function SafeDirectory(DirectorioPropuesto As String, DirectorioPorDefecto As String) As String
        ' The proposed value is returned unnormalized; the default is not checked.
        If IsSafeDirectory(DirectorioPropuesto) Then Return DirectorioPropuesto
        Return DirectorioPorDefecto
    End Function

    ''' <summary>
    ''' Borra una carpeta y todo su contenido.
    ''' La función devuelve un cadena vacía si no ha ocurrido ningún error.
    ''' </summary>
    ''' <param name="CarpetaABorrar"></param>
    ''' <returns></returns>
    Public Shared Function BorrarCarpetaySubcarpetas(CarpetaABorrar As String) As String
        Try
            ' The safety check precedes the existence check, so a rejected path is reported even
            ' if absent.
            If Not IsSafeDirectory(CarpetaABorrar) Then
                Return "DIRECTORIO INCORRECTO"
            End If

            ' A missing folder counts as success.
            If Not My.Computer.FileSystem.DirectoryExists(CarpetaABorrar) Then
                Return ""
            End If

            My.Computer.FileSystem.DeleteDirectory(CarpetaABorrar, FileIO.DeleteDirectoryOption.DeleteAllContents)

        Catch ex As Exception
            ' Any failure, including path parsing inside IsSafeDirectory, comes back as a message,
            ' not an exception.
            Return String.Format("ERROR BORRANDO LA CARPETA: {0} --> {1}", CarpetaABorrar, ex.Message)
        End Try
        Return ""
    End Function


End Class
