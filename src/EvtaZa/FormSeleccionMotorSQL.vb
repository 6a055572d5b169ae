''' <summary>
''' Selector del motor de SQL Server a instalar entre los que admite el sistema operativo: para
''' sistemas desde XP (FormSeleccionMotorSQLminXP) o desde Windows 7 (FormSeleccionMotorSQLminWin7).
''' Propone el más reciente; cerrar la ventana lo acepta.
''' </summary>
Public Class FormSeleccionMotorSQL
    Inherits Form

    Private ReadOnly lstMotores As New ListBox With {.Dock = DockStyle.Fill}
    Private WithEvents cmdAceptar As New Button With {.Text = "ACEPTAR", .Dock = DockStyle.Bottom, .Height = 40}

    Protected Sub New(ByVal Motores As List(Of Integer))
        Text = "MOTOR SQL SERVER A INSTALAR"
        StartPosition = FormStartPosition.CenterParent
        ClientSize = New Size(320, 200)
        For Each Motor In Motores
            lstMotores.Items.Add(Motor)
        Next
        If lstMotores.Items.Count > 0 Then lstMotores.SelectedIndex = lstMotores.Items.Count - 1
        Controls.Add(lstMotores)
        Controls.Add(cmdAceptar)
        AcceptButton = cmdAceptar
    End Sub

    ''' <summary>
    ''' La versión elegida (2012, 2019, …); 0 si el sistema no admite ninguna.
    ''' </summary>
    Public Function PreguntarUsuario(ByVal FPadre As Form) As Integer
        Me.ShowDialog(FPadre)
        If lstMotores.SelectedItem Is Nothing Then Return 0
        Return CInt(lstMotores.SelectedItem)
    End Function

    Private Sub cmdAceptar_Click(sender As Object, e As EventArgs) Handles cmdAceptar.Click
        Me.Close()
    End Sub
End Class

Public Class FormSeleccionMotorSQLminXP
    Inherits FormSeleccionMotorSQL
    Public Sub New()
        MyBase.New(BelsaNor.InfoSQL.MotoresSqlInstalablesMinXP())
    End Sub
End Class

Public Class FormSeleccionMotorSQLminWin7
    Inherits FormSeleccionMotorSQL
    Public Sub New()
        MyBase.New(BelsaNor.InfoSQL.MotoresSqlInstalablesMinWin7())
    End Sub
End Class
