''' <summary>
''' Builds edit-lock keys and takes locks through the inherited zBloqueoWCF calls. It keeps one
''' shared monitor object per key string, so threads of this process that ask for the same key in
''' DameObjetoBloqueoConEspera wait their turn while one thread retries the lock until a timeout.
''' zClsBloqueoBase counts live zClsBloqueoToken objects: each token increments the count when
''' created and decrements it once when disposed, so EstadoBloqueo is True while any token is
''' undisposed.
''' </summary>
Public Class zClsBloqueo
    Inherits zBloqueoWCF

    Public Enum TBlo
        Edicion = 1
    End Enum

    Private mTipo As TBlo
    ''' <summary>
    ''' Shared by all instances. Entries are added but never removed, so each distinct key keeps its
    ''' object for the life of the process.
    ''' </summary>
    Private Shared mObjetosBloqueo As New Dictionary(Of String, Object)

    Public Sub New(ByVal Tipo As TBlo)
        mTipo = Tipo
    End Sub

    Public Sub New(ByVal Tipo As TBlo, ByVal Numero As Decimal)
        mTipo = Tipo
        Select Case Tipo
            Case TBlo.Edicion
        End Select
    End Sub

    Public Sub MostrarMensajeBloqueo()
        Dim Mensaje As String = ""
        ' Any type other than Edicion falls to the second text.
        Select Case mTipo
            Case TBlo.Edicion
                Mensaje = Traducs.Traducs.Traduc(7838)
            Case Else
                Mensaje = Traducs.Traducs.Traduc(8032)
        End Select
        zInterCU.MessageBoxRENVEREL(Mensaje, zClsTraducConfig.KdiAtencion, MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1, zMsgBox.EstiloBasico.Medio, 0, False)
    End Sub

    ''' <summary>
    ''' Devuelve un objeto usable para meterlo como sincronización en un documento
    ''' </summary>
    ''' <param name="CadenaBloqueo"></param>
    ''' <returns></returns>
    Public Shared Function DameObjetoSyncLock(ByVal CadenaBloqueo As String) As Object
        Dim objeto As Object = Nothing
        ' Locking the dictionary makes concurrent callers with the same key receive the same
        ' object. The first caller creates and stores it.
        SyncLock mObjetosBloqueo
            If mObjetosBloqueo.ContainsKey(CadenaBloqueo) = True Then
                If mObjetosBloqueo.TryGetValue(CadenaBloqueo, objeto) = True Then
                    'ya ha sido asignado
                Else
                    'No esta quje haga esto nunca
                    objeto = New Object
                End If
            Else
                objeto = New Object
                mObjetosBloqueo.Add(CadenaBloqueo, objeto)
            End If
        End SyncLock
        Return objeto
    End Function

    ''' <summary>
    ''' Returns a held lock that the caller must dispose, or Nothing after about msTimeOut
    ''' milliseconds without success.
    ''' </summary>
    Public Shared Function DameObjetoBloqueoConEspera(ByVal CadenaBloqueo As String, Optional ByVal msTimeOut As Double = 1000) As zBloqueoWCF
        Dim seguir As Boolean = True
        Dim ticksFinalizar As Long
        Dim timer As New Random

        ' Only one thread per key runs this loop at a time. Others block on the monitor, so their
        ' total wait can exceed msTimeOut.
        SyncLock DameObjetoSyncLock(CadenaBloqueo)
            Dim Bloq As New zBloqueoWCF
            ' The deadline is fixed once. With the default of 1000, attempts repeat after random
            ' pauses of 1 to 29 ms for about one second.
            ticksFinalizar = Date.Now.AddMilliseconds(msTimeOut).Ticks
            While seguir = True
                If Bloq.Bloquear(CadenaBloqueo) = True Then
                    ' Returning inside SyncLock releases the monitor, while Bloq keeps the lock.
                    Return Bloq
                End If
                System.Threading.Thread.Sleep(timer.Next(1, 30))
                If Date.Now.Ticks > ticksFinalizar Then
                    seguir = False
                End If
            End While
            ' The failed lock object is disposed before Nothing is returned.
            Bloq.Dispose()
        End SyncLock

        Return Nothing
    End Function

#Region "Bloqueos generales"


    Public Function BloquearEdicion(ByVal NombreTabla As String, ByVal ValoresClave As Object()) As Boolean
        Dim st As String = CadenaBloquearEdicion(NombreTabla, ValoresClave)
        Return Bloquear(st)
    End Function

    Public Function BloquearEdicionJerarquicamente(ByVal NombreTabla As String, ByVal ValoresClave As Object()) As Boolean
        Dim st As String = CadenaBloquearEdicion(NombreTabla, ValoresClave)
        ' The whole key goes as the first argument, with an empty second part.
        Return BloquearJerarquicamente(st, "")
    End Function

    ''' <summary>
    ''' For table "T" and two key values, the result is "BloqEdicion-T-a-b", where a and b are the
    ''' values as text from zClsString.StringDeObjeto. Nothing keys leave only "BloqEdicion-T".
    ''' </summary>
    Public Shared Function CadenaBloquearEdicion(ByVal NombreTabla As String, ByVal ValoresClave As Object()) As String
        Dim st As String = "BloqEdicion-" & NombreTabla
        If ValoresClave IsNot Nothing Then
            For Each ob As Object In ValoresClave
                st &= "-" & zClsString.StringDeObjeto(ob)
            Next
        End If
        Return st
    End Function

    ''' <summary>
    ''' Builds the same text as CadenaBloquearEdicion but passes it split: prefix and table as the
    ''' first argument, the "-value" parts as the second.
    ''' </summary>
    Public Function BloquearEdicionJerarquicamenteNEW(ByVal NombreTabla As String, ByVal ValoresClave As Object()) As Boolean
        Dim st As String = "BloqEdicion-" & NombreTabla
        Dim sta As String = ""
        If ValoresClave IsNot Nothing Then
            For Each ob As Object In ValoresClave
                sta &= "-" & zClsString.StringDeObjeto(ob)
            Next
        End If
        Return BloquearJerarquicamente(st, sta)
    End Function
#End Region

End Class

Public Class zClsBloqueoBase
    ''' <summary>
    ''' Number of tokens created and not yet disposed.
    ''' </summary>
    Private Contador As Integer

    Public Sub New()
        Contador = 0
    End Sub

    ''' <summary>
    ''' Genera un token de Bloqueo y lo devuelve. Esto tiene que estar encapsulado
    ''' en un using
    ''' </summary>
    ''' <returns></returns>
    Public Function NuevoTokenBloqueo() As zClsBloqueoToken
        Return New zClsBloqueoToken(Me)
    End Function

    Public Function EstadoBloqueo() As Boolean
        If Contador = 0 Then Return False Else Return True
    End Function

    Public Sub Inc()
        Contador += 1
    End Sub

    Public Sub Dec()
        Contador -= 1
        ' Clamped so that extra Dec calls never leave a negative count.
        If Contador < 0 Then Contador = 0
    End Sub
End Class

Public Class zClsBloqueoToken
    Implements IDisposable

    Private disposedValue As Boolean = False        ' Para detectar llamadas redundantes
    Private ReferenciaBB As zClsBloqueoBase

    ''' <summary>
    ''' A Nothing base is accepted, and the token then changes no count.
    ''' </summary>
    Public Sub New(ByRef BB As zClsBloqueoBase)
        ReferenciaBB = BB
        If ReferenciaBB IsNot Nothing Then
            ReferenciaBB.Inc()
        End If
    End Sub

    ' IDisposable
    Protected Overridable Sub Dispose(ByVal disposing As Boolean)
        ' disposedValue makes a second Dispose skip the decrement, so each token lowers the count
        ' at most once.
        If Not Me.disposedValue Then
            If ReferenciaBB IsNot Nothing Then
                ReferenciaBB.Dec()
                ReferenciaBB = Nothing
            End If
            ReferenciaBB = Nothing
        End If
        Me.disposedValue = True
    End Sub

#Region " IDisposable Support "
    ' Visual Basic agrega este código para implementar correctamente al patrón descartable.
    Public Sub Dispose() Implements IDisposable.Dispose
        ' No cambie este código. Coloque el código de limpieza en el anterior
        ' Sub Dispose(disposing As Boolean).
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub
#End Region

End Class
