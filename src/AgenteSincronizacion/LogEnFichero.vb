Imports System.IO

''' <summary>
''' A no-op ILog. Messages are discarded and Activo is always False.
''' </summary>
Public Class LogEnNULL
    Implements ILog

    Public Property MaxMensajes As Integer Implements ILog.MaxMensajes

    Public Sub Activar() Implements ILog.Activar
    End Sub

    Public ReadOnly Property Activo As Boolean Implements ILog.Activo
        Get
            Return False
        End Get
    End Property


    Public Sub AnyadirMensaje(Mensaje As String) Implements ILog.AnyadirMensaje
    End Sub

    Public Sub AnyadirMensaje(format As String, ParamArray args() As Object) Implements ILog.AnyadirMensaje
        Try
            Me.AnyadirMensaje(String.Format(format, args))
        Catch ex As FormatException
            Me.AnyadirMensaje(format)
        End Try
    End Sub

    Public Sub Borrar() Implements ILog.Borrar
    End Sub

    Public Sub Desactivar() Implements ILog.Desactivar
    End Sub
End Class
''' <summary>
''' Clase que permite activar un log masivo en fichero desde el programador
''' cuando toque hacer debug del programa, o para dejar habilitado en caso
''' de que algún cliente necesite conocer más datos del funcionamiento del
''' programa.
''' 
''' En esta clase solo hay que llamar a: LogsMasivos.ActivarLogFichero()
''' 
''' Los log de todos los módulos comprobarán si se ha habilitado el LOG masivo
''' en disco y en caso de estarlo lo desentrañará.
''' </summary>
Public NotInheritable Class LogsMasivos
#Region "MIEMBROS PRIVADOS"
    ''' <summary>
    ''' This is only ever set to True. Nothing here switches the massive log off again.
    ''' </summary>
    Private Shared mActivo As Boolean = False
#End Region

    Public Shared ReadOnly Property Activo As Boolean
        Get
            Return mActivo
        End Get
    End Property

#Region "MÉTODOS PÚBLICOS"
    Public Shared Sub ActivarLogFichero()
        mActivo = True
    End Sub

#End Region
End Class
''' <summary>
''' Clase que permite crear un log en fichero para agilizar la depuración
''' de código.
''' Acepta la funcionalidad de ILog, a la que se han añadido dos funciones
''' para controlar el tamaño del log.  El log se autocontrola para no
''' exceder de 1 MB, de esta forma no se llena un disco duro por un log mal
''' gestionado...
''' </summary>
Public Class LogEnFichero
    Implements ILog

#Region "MIEMBROS PRIVADOS"
    ''' <summary>
    ''' fi is Nothing when the directory or path could not be created. AnyadirMensaje then writes
    ''' nothing, because Activar leaves the log inactive.
    ''' </summary>
    Private ReadOnly fi As IO.FileInfo
    Private mActivo As Boolean

    ''' <summary>
    ''' The lock is shared, so every instance serializes its writes, even instances writing to
    ''' different files.
    ''' </summary>
    Private Shared ReadOnly objbloqueo As New Object
#End Region

#Region "CONSTRUCTOR"
    Public Sub New(NombreFichero As String)
        Me.New(My.Application.Info.DirectoryPath, NombreFichero, "")
    End Sub

    Public Sub New(PrefijoNombreFichero As String, SufijoNombreFichero As String)
        Me.New(My.Application.Info.DirectoryPath, PrefijoNombreFichero, SufijoNombreFichero)
    End Sub

    Public Sub New(Directorio As String, PrefijoNombreFichero As String, SufijoNombreFichero As String)
        Try
            If Not Directory.Exists(Directorio) Then Directory.CreateDirectory(Directorio)
            fi = New IO.FileInfo(Directorio & "\" & PrefijoNombreFichero & SufijoNombreFichero & ".log")
        Catch ex As Exception
            fi = Nothing
        End Try

        ' The constructor activates through Activar, so the 1 MB trim also runs at start-up.
        Activar()
    End Sub
#End Region

#Region "MÉTODOS PÚBLICOS"
    Public Sub Activar() Implements ILog.Activar
        'sólo se puede activar si no lo está ya...
        If fi Is Nothing Then Exit Sub
        If mActivo Then Exit Sub
        Try
            SyncLock objbloqueo
                fi.Refresh() 'actualizamos la información del objeto fíchero
                If fi.Exists Then
                    'si el fichero ya existe y es más grande que 1MB lo borro
                    If fi.Length > 1024L * 1024L Then
                        fi.Delete()
                        fi.Refresh() 'refresco la información luego de borrar el fichero
                    End If
                End If
            End SyncLock
        Catch ex As Exception
            mActivo = False
            Exit Sub
        End Try
        mActivo = True
    End Sub

    Public ReadOnly Property Activo As Boolean Implements ILog.Activo
        Get
            Return mActivo
        End Get
    End Property

    Public Sub AnyadirMensaje(Mensaje As String) Implements ILog.AnyadirMensaje
        If Not mActivo Then Exit Sub
        Try
            SyncLock objbloqueo
                ' Append mode creates a missing file. Each message becomes one line prefixed with
                ' the local time.
                My.Computer.FileSystem.WriteAllText(fi.FullName, String.Format("{0} -> {1}{2}", DateTime.Now, Mensaje, ControlChars.CrLf), True)
            End SyncLock
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' If the placeholders do not match args, the raw format string is logged instead of throwing.
    ''' </summary>
    Public Sub AnyadirMensaje(format As String, ParamArray args() As Object) Implements ILog.AnyadirMensaje
        Try
            Me.AnyadirMensaje(String.Format(format, args))
        Catch ex As FormatException
            Me.AnyadirMensaje(format)
        End Try
    End Sub

    ''' <summary>
    ''' Nothing is deleted. The log only stops writing.
    ''' </summary>
    Public Sub Borrar() Implements ILog.Borrar
        If fi Is Nothing Then Exit Sub
        Me.Desactivar() 'no se borra nada... nos aseguramos que no escribimos más
    End Sub

    Public Sub Desactivar() Implements ILog.Desactivar
        If mActivo Then
            mActivo = False
        End If
    End Sub

    ''' <summary>
    ''' This always reads -1, and assigned values are ignored.
    ''' </summary>
    Public Property MaxMensajes As Integer Implements ILog.MaxMensajes
        Get
            Return -1
        End Get
        Set(value As Integer)

        End Set
    End Property
#End Region
End Class
