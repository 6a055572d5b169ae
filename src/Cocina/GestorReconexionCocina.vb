' Implements IGestorReconexion with three methods whose bodies are empty, so each call ignores its
' arguments and returns the default value of its declared result type.
Imports CapaUtil
Public Class GestorReconexionCocina
    Implements IGestorReconexion


    Function Mostrar_OnlineObligatorio(caderror As String, desc_conexion As String) As IGestorReconexion.resultado Implements IGestorReconexion.Mostrar_OnlineObligatorio


    End Function

    ''' <summary>
    ''' The licecomu flag, like the message arguments, is never read, so no combination of inputs
    ''' changes the returned result.
    ''' </summary>
    Function MostrarDesconexion(caderror As String, desc_conexion As String, licecomu As Boolean) As IGestorReconexion.ResultadoDesconexionMaster Implements IGestorReconexion.MostrarDesconexion


    End Function

    Function Mostrar_reconectado(desc_conex As String) As IGestorReconexion.resultado Implements IGestorReconexion.Mostrar_reconectado

    End Function
End Class
