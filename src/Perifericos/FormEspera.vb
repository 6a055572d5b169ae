''' <summary>
''' Runs one shared wait window, created on first use by MostrarMensaje, which shows the message and
''' starts the timer. Ocultar stops the timer and hides the window without closing it. Each tick
''' marks one of the thirteen picture boxes silver and restores the previous one to the first box's
''' starting colour. Closing the window clears the shared reference, so the next call builds a new
''' window.
''' </summary>
Public Class FormEspera


    Public Shared Sub MostrarMensaje(ByVal Mensaje As String)
        If mFE Is Nothing Then
            mFE = New FormEspera()
        End If
        mFE.zMostrarMensaje(Mensaje)
    End Sub
    Public Shared Sub Ocultar()
        If mFE IsNot Nothing Then
            mFE.zOcultar()
        End If
    End Sub


    Public Sub New()
        MyBase.New()
        Me.InitializeComponent()
        Me.sh(0) = Me.pb1
        Me.sh(1) = Me.pb2
        Me.sh(2) = Me.pb3
        Me.sh(3) = Me.pb4
        Me.sh(4) = Me.pb5
        Me.sh(5) = Me.pb6
        Me.sh(6) = Me.pb7
        Me.sh(7) = Me.pb8
        Me.sh(8) = Me.pb9
        Me.sh(9) = Me.pb10
        Me.sh(10) = Me.pb11
        Me.sh(11) = Me.pb12
        Me.sh(12) = Me.pb13
        ' This is read before any tick recolours a box, so it is the colour every box is restored
        ' to.
        Me.col = Me.sh(0).BackColor
    End Sub


    Protected Sub zMostrarMensaje(ByVal Mensaje As String)
        MyBase.Show()
        Me.BringToFront()
        Me.LabelEstado.Text = Mensaje
        Me.LabelEstado.Refresh()
        Me.TmrEspera.Enabled = True
        ' Handles pending messages so the window and label paint before the caller continues.
        Application.DoEvents()
    End Sub


    Protected Sub zOcultar()
        Me.TmrEspera.Enabled = False
        Me.Hide()
    End Sub


    Private Sub LkEspera_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Me.TmrEspera.Enabled = False
        If mFE Is Me Then
            mFE = Nothing
        End If
    End Sub

    Private Sub TmrEspera_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TmrEspera.Tick
        If Me.Visible = True Then
            Me.BringToFront()
        Else
            Me.TmrEspera.Enabled = False
        End If
        Me.sh(Me.Indice).BackColor = Color.Silver
        If (Me.Indice > 0) Then
            Me.sh(Me.Indice - 1).BackColor = Me.col
        Else
            ' When Indice is 0, the previous mark was on box 12, so the mark wraps from the last
            ' box back to the first.
            Me.sh(12).BackColor = Me.col
        End If
        ' For example, Indice 12 becomes 13 Mod 13 = 0.
        Me.Indice = ((Me.Indice + 1) Mod 13)
    End Sub


    Private Shared mFE As FormEspera
    Private Indice As Int32
    Private col As Color
    Private sh(12) As PictureBox

End Class
