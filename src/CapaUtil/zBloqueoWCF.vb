Option Strict On
Option Explicit On
''' <summary>
''' Holds at most one lock at a time. Every Bloquear call releases the previous lock first, and
''' Dispose releases the current one.
''' </summary>
Public Class zBloqueoWCF

    Implements IDisposable


    Dim CadBloqueo As String = Nothing
    Dim mBloqueoActivo As Boolean = False

    ''' <summary>
    ''' Holds no lock until Bloquear or BloquearJerarquicamente is called.
    ''' </summary>
    Sub New()

    End Sub

    ''' <summary>
    ''' Bloquea el elemento indicado en el servidor de sincronización
    ''' </summary>
    Sub New(xCadBloqueo As String)
        ' The result is discarded. Check BloqueoActivo after constructing.
        Call Bloquear(xCadBloqueo)
    End Sub

    ''' <summary>
    ''' Bloquea el elemento indicado
    ''' </summary>
    ''' <param name="xCadBloqueo">Cadena identificativa que define a quién le colocamos el bloqueo. Unico para cada objeto</param>
    ''' <returns>True si ha conseguido bloquear el elemento</returns>
    Public Function Bloquear(xCadBloqueo As String) As Boolean
        Dim resul As Boolean

        Call Desbloquear()

        CadBloqueo = xCadBloqueo
        ' Without WCF the lock counts as granted locally, and Desbloquear then skips the server.
        If zClsAplicacion.WCF_Cliente.ForzadoSinWCF = True Then
            mBloqueoActivo = True
            resul = True
        Else
            ' CadBloqueo is kept even on failure. With mBloqueoActivo False, Desbloquear sends
            ' nothing.
            mBloqueoActivo = zClsAplicacion.WCF_Cliente.Bloquear(CadBloqueo)
            resul = mBloqueoActivo
        End If

        Return resul
    End Function

    Public Function BloquearJerarquicamente(xCadBloqueoBase As String, xCodigosParticulares() As Object) As Boolean
        Dim strCodParticular As String
        Dim CodPart As Object

        strCodParticular = ""
        ' Codes are joined with "-". For example, base "L_User" with codes 5 and "A" gives
        ' "L_User_5-A". An empty array gives "", which locks the whole table.
        For Each CodPart In xCodigosParticulares
            If strCodParticular <> "" Then
                strCodParticular = strCodParticular + "-"
            End If
            strCodParticular = strCodParticular + zClsString.StringDeObjeto(CodPart)
        Next

        Return Me.BloquearJerarquicamente(xCadBloqueoBase, strCodParticular)
    End Function


    Public Function BloquearJerarquicamente(xCadBloqueoBase As String, xCadBloqueoParticular As String) As Boolean
        Dim resul As Boolean

        Call Desbloquear()

        'Bloqueos jerarquizados para una tabla:
        '------------------------------------
        'Poner a mano a cualquier elemento General ---> xCadBloqueoBase + "_*";
        'Poner a mano a un elemento concreto ----> xCadBloqueoBase + "_" + xCadBloqueoParticular

        xCadBloqueoBase = xCadBloqueoBase + "_"
        ' The "_" is always added, so the table-level key is the base followed by "_".
        CadBloqueo = xCadBloqueoBase + xCadBloqueoParticular

        If zClsAplicacion.WCF_Cliente.ForzadoSinWCF = True Then
            mBloqueoActivo = True
            resul = True
        Else

            If xCadBloqueoParticular = "" Then
                'Cuando se bloquea la tabla (sin ninguna particularidad) se realiza en 2 partes (para no dar bloqueos por un quitabloqueo particularizado):
                '   1 - Se bloquea la tabla y las particuales (mediante comodines): L_User*, para contestar que si se puede bloquear, luego se quitan
                '   2 - Se intenta bloquear lo que se nos ha pedido (L_User), con las particularidades que nos hayan pasado ya sin bloqueo
                '       y se quita el bloqueo anterior de las tablas
                mBloqueoActivo = zClsAplicacion.WCF_Cliente.Bloquear(xCadBloqueoBase + "*")
                ' On failure nothing is held and BloqueoActivo stays False.
                If mBloqueoActivo = False Then
                    Return False
                End If

                mBloqueoActivo = zClsAplicacion.WCF_Cliente.Bloquear(CadBloqueo)
                ' The wildcard lock is released whether or not the specific lock succeeded. The
                ' result of the release is ignored.
                zClsAplicacion.WCF_Cliente.Desbloquear(xCadBloqueoBase + "*")

            Else
                'Cuando se bloquea con particularidad, se bloquea de forma normal y luego se quita el bloqueo del elemento definido sin particularización:
                '   1 - Se bloquea la tabla general (L_User) y si se consigue bloquear,
                '   2 - Se intenta bloquear el elemento con su particularidad asociada y se quita el bloqueo de la tabla sin particularizar
                mBloqueoActivo = zClsAplicacion.WCF_Cliente.Bloquear(xCadBloqueoBase)
                ' Failing here means the whole table is locked by someone else, so the specific
                ' element is not attempted.
                If mBloqueoActivo = False Then
                    Return False
                End If
                mBloqueoActivo = zClsAplicacion.WCF_Cliente.Bloquear(CadBloqueo)
                zClsAplicacion.WCF_Cliente.Desbloquear(xCadBloqueoBase)
            End If

            resul = mBloqueoActivo
        End If

        Return resul
    End Function


    ''' <summary>
    ''' Manda el comando de desbloqueo si ha sido activado.
    ''' Si no lo ha sido ignora la llamada
    ''' </summary>
    ''' <returns>True si se desbloquea. False si el objeto no estaba bloqueado, luego ignoramos la llamada</returns>
    Public Function Desbloquear() As Boolean
        ' Repeated calls are harmless. The flag is cleared before the server call, so a failed
        ' server unlock is not retried by this object.
        If mBloqueoActivo = False Then
            Return False
        End If
        mBloqueoActivo = False
        If zClsAplicacion.WCF_Cliente.ForzadoSinWCF = True Then
            Return True
        End If
        Return zClsAplicacion.WCF_Cliente.Desbloquear(CadBloqueo)
    End Function

    Public ReadOnly Property BloqueoActivo() As Boolean
        Get
            Return mBloqueoActivo
        End Get
    End Property


#Region "IDisposable Support"
    Private disposedValue As Boolean = False        ' Para detectar llamadas redundantes

    ' IDisposable
    Protected Overridable Sub Dispose(disposing As Boolean)
        ' The disposing flag is ignored. Only Dispose or Desbloquear releases the lock, and
        ' nothing releases it on garbage collection.
        If Not Me.disposedValue Then
            Call Desbloquear()
        End If
        Me.disposedValue = True
    End Sub

    ' Metodo Dispose Visual Basic se agrega para implementar correctamente el enlace a Dispose.
    Public Sub Dispose() Implements IDisposable.Dispose
        Call Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub
#End Region

End Class
