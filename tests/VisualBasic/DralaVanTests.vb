Imports System.Diagnostics
Imports Xunit

' DralaVan: "IPALL <instance> <port>" moves a SQL Server instance to a fixed port.
Public Class DralaVanTests

    ''' <summary>
    ''' The program is expected beside the test assembly's output.
    ''' </summary>
    Private Shared ReadOnly Programa As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "DralaVan.exe")

    <Fact>
    Public Sub LaLineaDeComandosIpallLlegaASuAccion()
        ' It runs under mono with its path quoted; standard output is redirected so its lines can
        ' be read.
        Dim Inicio As New ProcessStartInfo("mono", $"""{Programa}"" ipall BDPSOFTWARECF 60012") With {
            .UseShellExecute = False, .RedirectStandardOutput = True}
        Using Proceso = Process.Start(Inicio)
            Try
                Assert.Equal("DralaVan", Proceso.StandardOutput.ReadLine())
                ' The command is echoed upper-cased although it was typed as "ipall".
                Assert.Equal("Ejecutando IPALL BDPSOFTWARECF 60012", Proceso.StandardOutput.ReadLine())
            Finally
                ' The program then shows its result in a message box.
                If Not Proceso.WaitForExit(200) Then Proceso.Kill()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub SinServicioSqlNoSeCambiaElPuerto()
        ' Passing True makes Type.GetType throw if the type cannot be loaded, instead of returning
        ' Nothing.
        Dim SqlUtils = Type.GetType("DralaVan.SqlUtils, DralaVan", True)
        ' A Shared method is invoked with no target. Where no SQL Server service exists, it
        ' returns an error text instead of changing the port.
        Dim Resultado = SqlUtils.GetMethod("CambiaPuertoIPALL").Invoke(Nothing, New Object() {"BDPSOFTWARECF", 60012})
        Assert.Equal("ERROR PARANDO SERVICIO SQL:Servicio no encontrado", Resultado)
    End Sub

End Class
