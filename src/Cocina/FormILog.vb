' A log window that shows messages in a list box capped at MaxMensajes entries, and binds a
' connections table given at construction. Adding, clearing and showing from other threads is
' queued to the UI thread with BeginInvoke, while calls on the UI thread run directly. Closing
' saves pending edits on the connections binding, empties the list and hides the form.
Imports CapaDatosCocina.DsConfigCocina

Public Class FormILog
    Inherits CapaUtil.FormBaseVisualConPie
    Implements CapaUtil.ILog

    Public Property MaxMensajes As Integer = 10 Implements CapaUtil.ILog.MaxMensajes

#Region "Properties"

    Public ReadOnly Property Activo() As Boolean Implements CapaUtil.ILog.Activo
        Get
            Return True
        End Get
    End Property
#End Region


    Public Sub New(ByVal dtConexiones As ConexionesDataTable)
        InitializeComponent()
        Me.ConexionesBindingSource.DataSource = dtConexiones
    End Sub


    Public Sub AnyadirMensaje(ByVal Mensaje As String) Implements CapaUtil.ILog.AnyadirMensaje
        ' Off the UI thread the add is queued without waiting, so it takes effect after this call
        ' returns.
        If Me.InvokeRequired Then
            Me.BeginInvoke(New DMensaje(Sub() AgregarItem(Mensaje)))
        Else
            AgregarItem(Mensaje)
        End If
    End Sub

    Private Sub AgregarItem(ByVal Mensaje As String)
        ListBox1.Items.Add(Mensaje)
        ' Removes the oldest items first: with MaxMensajes 10, the eleventh add drops item 0. Zero
        ' or a negative value turns the cap off.
        While MaxMensajes > 0 AndAlso ListBox1.Items.Count > MaxMensajes
            ListBox1.Items.RemoveAt(0)
        End While
    End Sub

    Public Sub AnyadirMensaje(ByVal format As String, ByVal ParamArray args() As Object) Implements CapaUtil.ILog.AnyadirMensaje
        ' String.Format throws a FormatException if the format names more placeholders than args
        ' supplies.
        AnyadirMensaje(String.Format(format, args))
    End Sub


    Public Sub Borrar() Implements CapaUtil.ILog.Borrar
        If Me.InvokeRequired Then
            Me.BeginInvoke(New DMensaje(Sub() ListBox1.Items.Clear()))
        Else
            ListBox1.Items.Clear()
        End If
    End Sub


    ''' <summary>
    ''' Each activation starts the window with an empty list before showing it.
    ''' </summary>
    Public Sub Activar() Implements CapaUtil.ILog.Activar
        If Me.InvokeRequired Then
            Me.BeginInvoke(New DMensaje(Sub()
                                            ListBox1.Items.Clear()
                                            Me.Show()
                                        End Sub))
        Else
            ListBox1.Items.Clear()
            Me.Show()
        End If
    End Sub

    Public Sub Desactivar() Implements CapaUtil.ILog.Desactivar

    End Sub


    Private Sub SalirBotonNaranja_Click(sender As Object, e As EventArgs) Handles SalirBotonNaranja.Click
        Me.ConexionesBindingSource.EndEdit()
        ListBox1.Items.Clear()
        Me.Hide()
    End Sub

End Class
