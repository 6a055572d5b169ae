' Runs InicializarPantalla when the form is first shown and hands closing to the base-class
' zPrCerrarFormulario. Also holds a counter-review routine that stops when an error message is
' showing, a transfer of the calculator value into parameters, and an enable toggle for the
' show-employees button.
Imports Infragistics.Win
Imports CapaDatos
Imports CapaDatosPlanificaciones
Imports CapaUtil.zModFuncionesComunes
Imports CapaDatos_Comunicaciones
Imports ReportUtilCRXI
Imports System.IO.Ports

Partial Public Class ControlPresenciaForm

    Private Sub ControlPresenciaForm_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        Call InicializarPantalla()
    End Sub

#Region " Revision contadores control de presencia al cerrar la aplicación "
    Private Sub RevisarContadoresAlCerrar()

        ' errorMostrado is set by the write routines' error branch, so no review runs while that
        ' message is up.
        If errorMostrado Then Exit Sub

        'Revision entradas sin Salida, para saber sin el detalle de menu lo rellena un empleado o no
        Call Calculadora_KeyDown()
        Call Fecha_Click()

        Call MyBase.zPrCometidoPrincipal()
    End Sub
#End Region

    Private Sub ControlPresenciaForm_Closing(sender As Object, e As EventArgs) Handles MyBase.Closing

        Call MyBase.zPrCerrarFormulario()

    End Sub

#Region " Pasar parametros a la calculadora"

    Private Sub PasarParametrosCalculadora()

        ' Only a non-empty value other than a lone "." is converted with CInt, which fails on
        ' non-numeric text.
        If Not Calculadora.LabCal Is Nothing AndAlso Calculadora.LabCal <> "" AndAlso Calculadora.LabCal <> "." Then
            SetParamControls(CInt(Calculadora.LabCal))
        End If

    End Sub

#End Region 'Fin de propiedades de la calculadora

    Private Sub MostrarEmpleadosButton_Click(sender As Object, e As System.EventArgs) Handles MostrarEmpleadosButton.Click

    End Sub

    Private Sub HabilitarMostrarEmpleados(ByVal Habilitado As Boolean)

        MostrarEmpleadosButton.Enabled = Habilitado

    End Sub

End Class
