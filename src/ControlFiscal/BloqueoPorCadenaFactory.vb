Imports System.Threading

Public Class BloqueoPorCadenaFactory
    Implements IControlFiscalBloqueoFactory

    ''' <summary>
    ''' The lock and the set are shared by all instances, so a string taken through one factory is
    ''' taken for every factory.
    ''' </summary>
    Private Shared LockManager As New ReaderWriterLockSlim
    Private Shared ConjuntoBloqueos As New HashSet(Of String)

    Public Sub New()

    End Sub

    ''' <summary>
    ''' Este método devuelve un objeto de bloqueo por cadena, que se libera cuando el objeto se destruye
    ''' Se utiliza una colección de cadenas de caracteres global en la clase
    ''' </summary>
    ''' <param name="sCadenaBloqueo"></param>
    ''' <param name="msTimeout"></param>
    ''' <param name="msIdle"></param>
    ''' <returns></returns>
    Public Function GetBloqueoPorCadena(sCadenaBloqueo As String, msTimeout As Integer, msIdle As Integer) As IDisposable Implements IControlFiscalBloqueoFactory.GetBloqueoPorCadena
        ' The first attempt happens without waiting. The returned object holds the string until it
        ' is disposed.
        Dim Bloq As BloqueoPorCadena = GetBloqueoPorCadena_Interno(sCadenaBloqueo, msTimeout)

        If (Bloq IsNot Nothing) Then
            Return (Bloq)
        End If

        Dim W As New Stopwatch

        Try
            W.Start()
            ' Retries every msIdle milliseconds until msTimeout has elapsed. For example,
            ' msTimeout 1000 and msIdle 200 allow about five retries after the first attempt. Each
            ' retry may also wait on the write lock, so the total can exceed msTimeout.
            While (W.Elapsed.TotalMilliseconds < msTimeout)
                System.Threading.Thread.Sleep(msIdle)

                Bloq = GetBloqueoPorCadena_Interno(sCadenaBloqueo, msTimeout)

                If (Bloq IsNot Nothing) Then
                    Return (Bloq)
                End If
            End While

        Catch ex As Exception
            'Continuar con el proceso (0 IMPORTANCIA)

        Finally
            W.Stop()
        End Try

        'No se ha bloqueado, devolvemos Nothing
        Return Nothing
    End Function

    ''' <summary>
    ''' Esta función interna está basada en un conjunto estático ligado a la clase.
    ''' La encapsulación tiene como misión operar directamente con una cadena de bloqueo y un timeout, ya que presuponemos
    ''' una clase que va a esperar un determinado tiempo por encima de bloquear de forma incondicional en todo momento
    ''' </summary>
    ''' <param name="sCadenaBloqueo"></param>
    ''' <param name="msTimeout"></param>
    ''' <returns></returns>
    Private Shared Function GetBloqueoPorCadena_Interno(ByVal sCadenaBloqueo As String, ByVal msTimeout As Integer) As BloqueoPorCadena
        ' The write lock only guards the check-and-add on the set. The string stays taken because
        ' it is in the set, not because the lock is held.
        If LockManager.TryEnterWriteLock(msTimeout) = True Then
            Try
                If ConjuntoBloqueos.Contains(sCadenaBloqueo) = False Then
                    ConjuntoBloqueos.Add(sCadenaBloqueo)
                    Return New BloqueoPorCadena(sCadenaBloqueo, msTimeout, LockManager, ConjuntoBloqueos)
                Else
                    ' The string is already held elsewhere, so Nothing is returned and the caller
                    ' may retry.
                    Return Nothing
                End If
            Finally
                LockManager.ExitWriteLock()
            End Try
        Else
            'No se ha conseguido bloquear, luego devolvemos NULO
            Return Nothing
        End If
    End Function

End Class
