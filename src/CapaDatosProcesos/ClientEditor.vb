Imports System.Data.SqlClient
Imports CapaUtil

''' <summary>
''' Maintenance of a home-delivery customer (Clientes_SDO), and the Shared points of such a
''' customer (Puntos_HistoricoSDO), as CustomerMaintenance does for the other customers.
''' </summary>
Public Class ClientEditor
    Inherits CapaUtil.zMantenimiento

    Public Registro As CapaDatos.DsClientesSDO.Clientes_SDORow

    Public Sub New()
        MyBase.New(0)
        Dim Datos As New CapaDatos.DsClientesSDO
        Datos.Clientes_SDO.PrimaryKey = {Datos.Clientes_SDO.CodigoColumn}
        EnlaceCabecera(Datos.Clientes_SDO)
    End Sub

    Protected Overrides Sub EnlaceTipadoCabecera(ByRef dr As DataRow)
        Registro = CType(dr, CapaDatos.DsClientesSDO.Clientes_SDORow)
    End Sub

    ''' <summary>
    ''' The customer read by code (HayDatos False when there is none).
    ''' </summary>
    Public Shared Function LeerCliente(ByVal Codigo As Decimal) As ClientEditor
        Dim Cliente As New ClientEditor
        Cliente.Leer(Codigo)
        Return Cliente
    End Function

    ''' <summary>
    ''' The customer's points: the sum of its history, limited by Filtro when one is given.
    ''' </summary>
    Public Shared Function PuntosAcumulados(ByVal Codigo As Decimal, ByVal Filtro As String) As Decimal
        Dim Where As String = "Cod_Cliente = @Codigo"
        If Not String.IsNullOrEmpty(Filtro) Then Where &= " AND (" & Filtro & ")"
        Using ta As New zTableAdapter
            Dim Suma As Object = ta.EjecutarEscalarConParametros("SELECT SUM(Puntos) FROM Puntos_HistoricoSDO WHERE " & Where,
                                                                 New List(Of SqlParameter) From {New SqlParameter("@Codigo", Codigo)})
            If Suma Is Nothing OrElse IsDBNull(Suma) Then Return 0
            Return CDec(Suma)
        End Using
    End Function

    ''' <summary>
    ''' Writes a line of Puntos points (negative to take them off) to the customer's points
    ''' history. False, with the reason in MsgError, when the customer does not exist or the line
    ''' cannot be saved.
    ''' </summary>
    Public Shared Function AnotarPuntos(ByVal Codigo As Decimal, ByVal Puntos As Decimal, ByVal Fecha As Date, ByVal Terminal As Decimal, ByRef MsgError As String) As Boolean
        Dim Cliente As ClientEditor = LeerCliente(Codigo)
        If Not Cliente.HayDatos() Then
            MsgError = String.Format("El cliente {0} no existe.", Codigo)
            Return False
        End If
        Using ta As New zTableAdapter
            Dim Linea As Object = ta.EjecutarEscalarConParametros("SELECT MAX(Nlinea) FROM Puntos_HistoricoSDO WHERE Cod_Cliente = @Codigo AND Terminal = @Terminal",
                                                                  New List(Of SqlParameter) From {New SqlParameter("@Codigo", Codigo), New SqlParameter("@Terminal", Terminal)})
            Dim Nlinea As Decimal = If(Linea Is Nothing OrElse IsDBNull(Linea), 0, CDec(Linea)) + 1
            ta.EjecutarEscalarConParametros("INSERT INTO Puntos_HistoricoSDO (Fecha, Terminal, Nlinea, Cod_Cliente, Nombre, Puntos) VALUES (@Fecha, @Terminal, @Nlinea, @Codigo, @Nombre, @Puntos)",
                                            New List(Of SqlParameter) From {
                                                New SqlParameter("@Fecha", Fecha), New SqlParameter("@Terminal", Terminal), New SqlParameter("@Nlinea", Nlinea),
                                                New SqlParameter("@Codigo", Codigo), New SqlParameter("@Nombre", Cliente.Registro("Nombre").ToString), New SqlParameter("@Puntos", Puntos)})
            If ta.ErrorCodigo <> 0 Then
                MsgError = ta.ErrorDescripcion
                Return False
            End If
        End Using
        Return True
    End Function

End Class
