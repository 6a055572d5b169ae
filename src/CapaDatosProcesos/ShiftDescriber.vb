''' <summary>
''' Shift maintenance: the shift and, with ConCajonTerminales, the drawer each terminal opens in
''' it (line table 1).
''' </summary>
Public Class ShiftDescriber
    Inherits CapaUtil.zMantenimiento

    Public DatosTurno As CapaDatos.DsTurnos.TurnosRow

    Public Sub New(ByVal ConCajonTerminales As Boolean)
        MyBase.New(0)
        EnlaceCabecera(New CapaDatos.DsTurnos.TurnosDataTable)
        If ConCajonTerminales Then EnlaceLineas(1, New CapaDatos.DsTurnos.Turnos_CajonTerminalesDataTable)
    End Sub

    Protected Overrides Sub EnlaceTipadoCabecera(ByRef dr As DataRow)
        DatosTurno = dr
    End Sub

    ''' <summary>
    ''' The shift's description, "" when it does not exist.
    ''' </summary>
    Public Shared Function GetShiftDescription(ByVal Codigo As Decimal) As String
        Using ta As New CapaUtil.zTableAdapter
            Dim Descripcion As Object = ta.EjecutarEscalarConParametros("SELECT Descripcion FROM Turnos WHERE Codigo = @Codigo",
                                                                        New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Codigo", Codigo)})
            If Descripcion Is Nothing OrElse IsDBNull(Descripcion) Then Return ""
            Return Descripcion.ToString
        End Using
    End Function

End Class
