Imports CapaRecursos
Imports Xunit

Public Class CapaRecursosTests

    <Fact>
    Public Sub LosAvisosDelMenuSeOrdenanActualizanYQuitanPorSuClave()
        ' Using disposes the container and its controls at the end of the test.
        Using Contenedor As New ContenedorAvisosMenuGeneral
            Contenedor.AgregarAviso("B", "Impresora", "Sin papel")
            Contenedor.AgregarAviso("A", "Cajón", "Abierto")
            ' A second notice with key A replaces the text of the first rather than adding another
            ' control.
            Contenedor.AgregarAviso("A", "Cajón", "Cerrado")
            Dim Avisos = Contenedor.Controls.OfType(Of AvisoMenuGeneral)().ToList()
            ' The notices come out ordered by key, A before B, even though B was added first.
            Assert.Equal({"A", "B"}, Avisos.Select(Function(a) a.IdAviso))
            Assert.Equal("Cerrado", Avisos(0).TextoDescripcion)

            ' An error notice gets its own key beside the plain one.
            Dim Aviso As New ContenedorAvisosMenuGeneral.AvisoEnMenugGeneral("P1", "Báscula")
            Aviso.SetEstado(ContenedorAvisosMenuGeneral.enumEstados.ErrorDetectado, "Sin conexión")
            ' Pushing a notice in the error state adds a control with the key P1ALERTA.
            Contenedor.OnNext(Aviso)
            Aviso.SetEstado(ContenedorAvisosMenuGeneral.enumEstados.Desactivado, "")
            ' After the deactivated push, the final assertion shows the P1ALERTA control still
            ' there and no plain P1 control.
            Contenedor.OnNext(Aviso)
            Contenedor.EliminarAviso("A")
            Assert.Equal({"B", "P1ALERTA"}, Contenedor.Controls.OfType(Of AvisoMenuGeneral)().Select(Function(a) a.IdAviso))
        End Using
    End Sub

End Class
