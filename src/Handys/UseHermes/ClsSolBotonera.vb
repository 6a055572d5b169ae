' Extends PageCollection with a current page number and a list of ClsSolBoton buttons, and raises
' FuncionSeleccionada with the chosen FunctionCode.
Imports GALVONIA.WelraNor.Hermes.Forms

Namespace UseHermes
Public Class ClsSolBotonera
    Inherits HermesShared.PageCollection

    Public Event FuncionSeleccionada(funcion As HermesShared.FunctionCode)

    Private mNumPaginaActual As Integer
    Private mBotonesVisuales As List(Of ClsSolBoton)

End Class
End Namespace
