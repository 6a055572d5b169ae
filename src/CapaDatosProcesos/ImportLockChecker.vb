''' <summary>
''' The check the points import makes before it replaces customers' point totals.
''' </summary>
Public Class ImportLockChecker

    ''' <summary>
    ''' True when the customers' points are being edited elsewhere (their edition lock is held).
    ''' </summary>
    Public Shared Function IsLocked() As Boolean
        Using Bloqueo As New CapaUtil.zClsBloqueo(CapaUtil.zClsBloqueo.TBlo.Edicion)
            Return Not Bloqueo.BloquearEdicionJerarquicamenteNEW("Puntos_Clientes", Nothing)
        End Using
    End Function

End Class
