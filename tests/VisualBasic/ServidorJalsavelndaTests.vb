Imports System.Windows.Forms
Imports Xunit

' ServidorJalsavelnda: the program's start (My.MyApplication) opens the server's window. Its
' WebSocket server, client application and order building are not in the build (README).
Public Class ServidorJalsavelndaTests

    <Fact>
    Public Sub ElArranqueAbreLaVentanaDelServidor()
        Dim Programa = Reflection.Assembly.Load("ServidorJalsavelnda")
        Dim Aplicacion = Activator.CreateInstance(Programa.GetType("My.MyApplication", True), True)
        Aplicacion.GetType().GetMethod("OnCreateMainForm", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(Aplicacion, Nothing)
        Using Ventana = CType(Aplicacion.GetType().GetProperty("MainForm", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(Aplicacion), Form)
            Ventana.Show()
            Assert.Equal("MainForm", Ventana.GetType().Name)
            Assert.Equal("Servidor Jalsavelnda", Ventana.Text)
            ' What is typed, what comes back (read only), and the two buttons.
            Dim Cajas = Ventana.Controls.OfType(Of TextBox)().ToList()
            Assert.Equal({False, True}, Cajas.Select(Function(c) c.ReadOnly).ToArray())
            Assert.Equal({"Aceptar", "Cancelar"}, Ventana.Controls.OfType(Of Button)().Select(Function(b) b.Text).ToArray())
        End Using
    End Sub

End Class
