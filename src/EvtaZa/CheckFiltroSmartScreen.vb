Imports System.IO
Imports BelsaNor
Imports RenroRo
Imports Enumeraciones

''' <summary>
''' An important warning that always offers an action: the user is asked how to proceed.
''' </summary>
Public Class CheckFiltroSmartScreen : Inherits CheckBase

    ' La lista de checks Individuales son los prerequisitos a instalar
    Public Sub New()
        MyBase.New()
        _Descripcion = "Filtro Smart Screen"
        _Tipo = TipoCheck.AvisoImportante
    End Sub

    Public Overrides Sub ComprobarSiAccionDisponible()
        ' Siempre hay acción disponible
        _TieneAccionDisponible = True
    End Sub

    Public Overrides Sub RealizarCheck()
        ' Without admin rights or a Setup folder the test is skipped and _PruebaSuperada keeps its
        ' current value. Writing a test copy into the system directory needs admin rights.
        If Not InfoOS.SoyUsuarioAdministrador() Then
            Return
        End If

        ' No existe el directorio Setup
        If Not My.Computer.FileSystem.DirectoryExists(InstaladorConfig.DirectorioSetup) Then
            Return
        End If

        Dim Fichero = Path.Combine(InstaladorConfig.DirectorioSetup, "setup.exe")
        _PruebaSuperada = _TestSmartScreen(Fichero)

    End Sub

    Public Overrides Function RealizarAccionAsociada() As Boolean
        ' R starts as Yes, so with no handler attached the answer counts as accepted. Any answer
        ' other than Yes or Cancel leaves _PruebaSuperada unchanged.
        Dim R = DialogResult.Yes
        LanzarConsultarSobreSmartScreen(R)
        Select Case R
            Case DialogResult.Yes
                _PruebaSuperada = True
            Case DialogResult.Cancel
                _PruebaSuperada = False
        End Select
        Return _PruebaSuperada
    End Function


    ' Protected
    ' ---------------------------

    Private Const MOVEFILE_DELAY_UNTIL_REBOOT As Integer = &H4

    Private Declare Unicode Function MoveFileEx Lib "kernel32" Alias "MoveFileExW" (lpExistingFileName As String, lpNewFileName As String, dwFlags As Integer) As Boolean

    Protected Function _TestSmartScreen(sFicheroOrigen As String) As Boolean
        ' Las DLL en System32 están exentas (ese es el siguiente paso para intentar resolver el problema) ...
        Dim sDirectorio As String = InfoOS.SystemDirectory()
        Dim sFicheroDestino As String = Path.Combine(sDirectorio, Path.GetFileName(sFicheroOrigen))
        ' Para sólo utilizar 1 sola copia de ficheros en el directorio System32 ....

        ' Obteniendo un GUID y sustituyéndolo a cada parte
        ' ------------------------------------------------

        ' Si el setup.exe, el guid dentro del nombre del fichero
        sFicheroDestino = sFicheroDestino.Replace("Version-", "Version-" & Guid.NewGuid.ToString() & "-")
        ' The GUID gives each test copy a unique name so no existing system file is overwritten,
        ' e.g. "setup.exe" becomes "setup-<guid>-.exe".
        sFicheroDestino = sFicheroDestino.Replace("setup", "setup-" & Guid.NewGuid.ToString() & "-")

        Try

            ' The copy is deleted at once. Only whether the copy and delete throw matters.
            My.Computer.FileSystem.CopyFile(sFicheroOrigen, sFicheroDestino, True)
            My.Computer.FileSystem.DeleteFile(sFicheroDestino)

        Catch ex As Exception
            If File.Exists(sFicheroDestino) Then
                MoveFileEx(sFicheroDestino, Nothing, MOVEFILE_DELAY_UNTIL_REBOOT)
            End If
            Dim codigoHR = Runtime.InteropServices.Marshal.GetHRForException(ex)
            ' Only this HRESULT fails the test. Any other exception, including a failed delete,
            ' still returns True.
            If codigoHR = &H8007007B Then
                Return False
            End If
        End Try
        Return True
    End Function

End Class
