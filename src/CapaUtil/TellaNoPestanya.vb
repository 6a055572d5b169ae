''' <summary>
''' Modificación de estilo que afecta a tooda la distribución de la pestaña y convierte en invisible, por ello, la barra de pestañas.
''' </summary>
''' <remarks></remarks>
Public Class TellaNoPestanya
    Inherits Infragistics.Win.UltraWinTabControl.UltraTabControl
    Dim disposedValue As Boolean = False
    ''' <summary>
    ''' Runs once the control is created, so the settings below replace any designer values for the
    ''' same properties.
    ''' </summary>
    Protected Overrides Sub OnCreateControl()
        MyBase.OnCreateControl()
        Me.SuspendLayout()

        MyBase.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Off
        MyBase.TextRenderingMode = Infragistics.Win.TextRenderingMode.ClearType

        ModificaAppearance(MyBase.Appearance)
        ModificaAppearance(MyBase.ClientAreaAppearance)

        ' Runs after ModificaAppearance, so the client area's back color ends up white.
        ModificaAppearanceDos(MyBase.ClientAreaAppearance)
        ModificaAppearanceDos(MyBase.ActiveTabAppearance)
        ' The control cannot be reached with the Tab key.
        Me.TabStop = False
        Me.ResumeLayout()
    End Sub
    Private Sub ModificaAppearanceDos(ByVal ap As Infragistics.Win.AppearanceBase)
        ap.BackColor = Color.White
    End Sub
    Private Sub ModificaAppearance(ByVal ap As Infragistics.Win.AppearanceBase)
        ap.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        ap.BorderAlpha = Infragistics.Win.Alpha.Transparent
        ap.ForegroundAlpha = Infragistics.Win.Alpha.Transparent
        ap.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        ap.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
    End Sub
    ' Lo siguiente garantiza que los evento OnSelectedTabChanged no se lanzan acada momento sino en momentos en que existe pestaña activa
    Protected Overrides Sub OnSelectedTabChanged(ByVal e As Infragistics.Win.UltraWinTabControl.SelectedTabChangedEventArgs)
        ' Base handling, which raises SelectedTabChanged, is skipped when no tab is selected, so
        ' handlers never receive a null tab.
        If Not e.Tab Is Nothing Then
            MyBase.OnSelectedTabChanged(e)
        End If
    End Sub

    ''' <summary>
    ''' disposedValue makes the appearance release run only once; the base Dispose still runs on
    ''' every call.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        'Liberar recursos si estamos invocando al disposer
        If Not disposedValue Then
            zLiberarRecursos()
        End If
        disposedValue = True
        MyBase.Dispose(disposing)

    End Sub

    Private Sub zLiberarRecursos()

        If Not MyBase.Appearance Is Nothing Then
            MyBase.Appearance.Dispose()
            MyBase.Appearance = Nothing
        End If


    End Sub

End Class
