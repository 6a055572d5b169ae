' Opens a form of a given type as a modal dialog on its own STA thread, so the caller keeps
' running while the dialog is open. Show starts that thread the first time and afterwards brings
' the live form to the front. Close sends a close request to the form's thread. ObjetoBloqueo
' guards the thread and form fields, which the thread clears when the dialog ends, so the next
' Show creates a new form.
Imports System.Diagnostics
Imports System.Threading
Public Class MostradorFormParalelo

    Private _FormularioType As Type
    Private _FormMostrar As Form
    Private HiloShowDialog As Thread
    Private DelegadoBringToFront As New DelegadoCambiosFormulario(AddressOf SubDelegadoBringToFront)
    Private DelegadoClose As New DelegadoCambiosFormulario(AddressOf SubDelegadoClose)
    Private Delegate Sub DelegadoCambiosFormulario()

    Private ObjetoBloqueo As New Object
    Public Sub New(FormVisualizarType As Type)

        _FormularioType = FormVisualizarType

    End Sub

    ''' <summary>
    ''' True from the moment Show starts the thread until the dialog has ended, even before the form
    ''' exists.
    ''' </summary>
    Public Function Visible() As Boolean
        Return Not HiloShowDialog Is Nothing
    End Function

    Public Sub Show()
        SyncLock ObjetoBloqueo

            If HiloShowDialog Is Nothing Then
                HiloShowDialog = New Thread(AddressOf MetodoHilo)
                ' Windows Forms requires an STA thread to own the form and the message loop that
                ' ShowDialog runs.
                HiloShowDialog.SetApartmentState(ApartmentState.STA)
                HiloShowDialog.Start()
            ElseIf Not _FormMostrar Is Nothing AndAlso _FormMostrar.IsHandleCreated AndAlso Not _FormMostrar.IsDisposed Then
                If _FormMostrar.InvokeRequired Then
                    _FormMostrar.Invoke(DelegadoBringToFront)
                Else
                    SubDelegadoBringToFront()
                End If
            End If
        End SyncLock
    End Sub

    Public Sub Close()
        SyncLock ObjetoBloqueo
            ' Closing ends ShowDialog, after which MetodoHilo disposes the form and clears both
            ' fields.
            If Not _FormMostrar Is Nothing AndAlso _FormMostrar.IsHandleCreated AndAlso Not _FormMostrar.IsDisposed Then _FormMostrar.Invoke(DelegadoClose)
        End SyncLock
    End Sub

    Private Sub MetodoHilo()


        Try
            ' The type needs a public parameterless constructor and must derive from Form; a
            ' failure here is only traced.
            Dim MyNewForm As Object = Activator.CreateInstance(_FormularioType)
            _FormMostrar = CType(MyNewForm, Form)
            _FormMostrar.BringToFront()
            _FormMostrar.ShowDialog()
        Catch ex As Exception
            Trace.TraceError(ex.ToString())
        Finally
            ' A modal form is not disposed when it closes, so it is disposed here, outside the lock.
            If Not _FormMostrar Is Nothing Then _FormMostrar.Dispose()
            SyncLock ObjetoBloqueo
                _FormMostrar = Nothing
                HiloShowDialog = Nothing
            End SyncLock
        End Try


    End Sub

    Private Sub SubDelegadoBringToFront()
        Try
            If Not _FormMostrar Is Nothing AndAlso Not _FormMostrar.IsDisposed AndAlso _FormMostrar.IsHandleCreated Then
                _FormMostrar.WindowState = FormWindowState.Normal
                _FormMostrar.BringToFront()
                _FormMostrar.Activate()
                _FormMostrar.Activate()
                _FormMostrar.Focus()
                _FormMostrar.BringToFront()
                _FormMostrar.BringToFront()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub SubDelegadoClose()
        Try
            If Not _FormMostrar Is Nothing AndAlso Not _FormMostrar.IsDisposed AndAlso _FormMostrar.IsHandleCreated Then
                _FormMostrar.Close()
            End If
        Catch ex As Exception

        End Try
    End Sub

End Class
