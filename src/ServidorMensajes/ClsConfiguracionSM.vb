Imports System.IO

''' <summary>
''' Holds the local identifier and server endpoint for one messaging role. They are stored as a
''' single pipe-separated line "id|ip|port" in a per-role file next to the executable. Older
''' TipoSM.ini/configSM.ini files are converted into that format the first time the role's file is
''' read and is missing.
''' </summary>
Public Class ClsConfiguracionSM
    ''' <summary>
    ''' Full path of the per-role file; it is fixed in the constructor and used by every read, save
    ''' and delete.
    ''' </summary>
    Private nomFicheroConfiguracion As String
    ''' <summary>
    ''' Prepended as the local id when a server setup is converted from configSM.ini, so the server
    ''' line gets the same three-field layout as a client line.
    ''' </summary>
    Public Const idServidorPorDefecto As String = "Admin"
    Private mIpEP As Net.IPEndPoint
    Private mIdLocal As String
    Private mTipoConfiguracion As enumTipoMensajeria

    ''' <summary>
    ''' Any role other than Cliente, including NoDefinido, selects the server file.
    ''' </summary>
    Public Sub New(tipo As enumTipoMensajeria)
        If tipo = enumTipoMensajeria.Cliente Then
            nomFicheroConfiguracion = My.Application.Info.DirectoryPath & "\configSMCliente.bdp"
        Else
            nomFicheroConfiguracion = My.Application.Info.DirectoryPath & "\configSMServidor.bdp"
        End If
        mIpEP = Nothing
        mTipoConfiguracion = enumTipoMensajeria.NoDefinido
        mIdLocal = ""
        mTipoConfiguracion = tipo
    End Sub

    Public ReadOnly Property IpEP As Net.IPEndPoint
        Get
            Return mIpEP
        End Get
    End Property
    Public ReadOnly Property IdLocal As String
        Get
            Return mIdLocal
        End Get
    End Property
    Public ReadOnly Property Tipo As enumTipoMensajeria
        Get
            Return mTipoConfiguracion
        End Get
    End Property

    Public Enum enumTipoMensajeria
        NoDefinido
        Servidor
        Cliente
    End Enum


    ''' <summary>
    ''' A fresh instance is built and the file is read on every call. Callers test the result for
    ''' Nothing rather than a flag, and a call may also trigger the legacy conversion.
    ''' </summary>
    Public Shared Function ObtenerConfiguracionExistente(Tipo As enumTipoMensajeria) As ClsConfiguracionSM
        Dim tmp As New ClsConfiguracionSM(Tipo)
        Dim existe As Boolean = tmp.leer_configuracion
        If existe Then
            Return tmp
        Else
            Return Nothing
        End If
    End Function

    ''' <summary>
    ''' Expects at least three fields. Fewer fields, a bad IP or a bad port throw inside the Try and
    ''' give False, and extra fields are ignored. If parsing fails, mIdLocal has already been
    ''' replaced by the first field.
    ''' </summary>
    Public Function leer_configuracion() As Boolean
        Dim idServidor As String()
        idServidor = ObtenerCadenasConfiguracion()
        If idServidor Is Nothing Then Return False
        Try
            Me.mIdLocal = idServidor(0)
            mIpEP = New Net.IPEndPoint(Net.IPAddress.Parse(idServidor(1)), Integer.Parse(idServidor(2)))
            Return True
        Catch
        End Try
        Return False
    End Function


    ''' <summary>
    ''' Returns the fields of the stored line, or Nothing when no configuration applies or any file
    ''' operation throws.
    ''' </summary>
    Private Function ObtenerCadenasConfiguracion() As String()
        Try
            Dim idServidor As String
            If File.Exists(nomFicheroConfiguracion) Then
                idServidor = My.Computer.FileSystem.ReadAllText(nomFicheroConfiguracion)
            Else
                ' Conversion only proceeds when TipoSM.ini names this instance's role: "S" for
                ' server or "C" for client, compared after Trim and ToUpper.
                Dim ficheroSMCSIncio = My.Application.Info.DirectoryPath & "\TipoSM.ini"
                If Not File.Exists(ficheroSMCSIncio) Then Return Nothing
                Dim tipoSMCS = My.Computer.FileSystem.ReadAllText(ficheroSMCSIncio).Trim.ToUpper
                If mTipoConfiguracion = enumTipoMensajeria.Servidor And tipoSMCS = "S" Then
                    idServidor = idServidorPorDefecto & "|" & My.Computer.FileSystem.ReadAllText(My.Application.Info.DirectoryPath & "\configSM.ini")
                ElseIf mTipoConfiguracion = enumTipoMensajeria.Cliente And tipoSMCS = "C" Then
                    idServidor = My.Computer.FileSystem.ReadAllText(My.Application.Info.DirectoryPath & "\configSM.ini")
                Else
                    Return Nothing
                End If

                ' The converted line is written to the per-role file and both legacy files are
                ' deleted, so the conversion runs once.
                My.Computer.FileSystem.WriteAllText(nomFicheroConfiguracion, idServidor, False)
                System.IO.File.Delete(My.Application.Info.DirectoryPath & "\TipoSM.ini")
                System.IO.File.Delete(My.Application.Info.DirectoryPath & "\configSM.ini")
            End If

            Return idServidor.Split({"|"c})
        Catch
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' The port is stored as given and is not validated, so a bad value only surfaces as False from
    ''' the next leer_configuracion.
    ''' </summary>
    Public Function GuardarConfiguracion(IdLocal As String, ip As String, Puerto As String) As Boolean
        Try
            Dim lin As String() = {IdLocal, ip, Puerto}
            My.Computer.FileSystem.WriteAllText(nomFicheroConfiguracion, String.Join("|", lin), False)
            ' Legacy files are removed so that a later read cannot convert them over the saved
            ' values.
            If File.Exists(My.Application.Info.DirectoryPath & "\TipoSM.ini") Then
                System.IO.File.Delete(My.Application.Info.DirectoryPath & "\TipoSM.ini")
                System.IO.File.Delete(My.Application.Info.DirectoryPath & "\configSM.ini")
            End If
            Return True
        Catch
        End Try
        Return False
    End Function

    ''' <summary>
    ''' File.Delete does not throw for a missing file, so this returns True even when nothing was
    ''' stored. False comes only from I/O or permission errors.
    ''' </summary>
    Public Function BorrarConfiguracion() As Boolean
        Try
            IO.File.Delete(nomFicheroConfiguracion)
            If File.Exists(My.Application.Info.DirectoryPath & "\TipoSM.ini") Then
                System.IO.File.Delete(My.Application.Info.DirectoryPath & "\TipoSM.ini")
                System.IO.File.Delete(My.Application.Info.DirectoryPath & "\configSM.ini")
            End If
            Return True
        Catch
        End Try
        Return False
    End Function

End Class
