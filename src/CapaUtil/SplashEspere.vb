''' <summary>
''' Holds at most one wait form. It is created on first use, and every failure is swallowed.
''' </summary>
Public Class SplashEspere

    Dim mSE As SplashEspere2

    Sub zMostrar(Mensaje As String)
        Try
            If mSE Is Nothing Then
                mSE = New SplashEspere2
            End If
            mSE.zMostrar(Mensaje)
        Catch ex As Exception

        End Try
    End Sub

    Sub zMostrar()
        Try
            If mSE Is Nothing Then
                mSE = New SplashEspere2
            End If
            mSE.zMostrar()
        Catch ex As Exception

        End Try
    End Sub

    Sub zOcultar()
        Try
            ' Close, Dispose and clearing the field make the next zMostrar build a new form, so
            ' any size set earlier is lost.
            If mSE Is Nothing Then Exit Sub

            mSE.zOcultar()

            mSE.Close()

            mSE.Dispose()

            mSE = Nothing
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Para ocultar sin cerrar ni descargar el espere
    ''' </summary>
    Public Sub zHide()
        Try
            If mSE Is Nothing Then Exit Sub

            mSE.zOcultar() 'no me dejaba el S.E. de DM CARGA sin hacer close

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' si quiero tener un ancho fuera de pantalla con el espere, esto lo hace mas mono
    ''' </summary>
    Public Sub zAsignarWidthHeight(w As Integer, h As Integer)
        ' This creates the form without showing it. There is no Try here, so errors propagate.
        If mSE Is Nothing Then
            mSE = New SplashEspere2
        End If
        mSE.Width = w
        mSE.Height = h
    End Sub
End Class
