''' <summary>
''' Sales representatives (Representantes) with, by flag, their commissions by family (line table
''' 1) and by article (line table 2), and the commission rate that applies to a sale.
''' </summary>
Public Class CommissionCalculator
    Inherits CapaUtil.zMantenimiento

    Public DatosRepresentante As CapaDatos_Gestion.DsRepresentantes.RepresentantesRow

    Public Sub New(ByVal ConComisionFamilias As Boolean, ByVal ConComisionArticulos As Boolean)
        MyBase.New(0)
        EnlaceCabecera(New CapaDatos_Gestion.DsRepresentantes.RepresentantesDataTable)
        If ConComisionFamilias Then EnlaceLineas(1, New CapaDatos_Gestion.DsRepresentantes.Representantes_Comision_FamiliasDataTable)
        If ConComisionArticulos Then EnlaceLineas(2, New CapaDatos_Gestion.DsRepresentantes.Representantes_Comision_ArticulosDataTable)
    End Sub

    Protected Overrides Sub EnlaceTipadoCabecera(ByRef dr As DataRow)
        DatosRepresentante = dr
    End Sub

    ''' <summary>
    ''' The representative's name, "" when the code does not exist.
    ''' </summary>
    Public Shared Function FindRepresentative(ByVal Codigo As Decimal) As String
        Using ta As New CapaUtil.zTableAdapter
            Dim Nombre As Object = ta.EjecutarEscalarConParametros("SELECT Nombre FROM Representantes WHERE Codigo = @Codigo",
                                                                   New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Codigo", Codigo)})
            If Nombre Is Nothing OrElse IsDBNull(Nombre) Then Return ""
            Return CStr(Nombre)
        End Using
    End Function

    Public Shared Function SalesRepExists(ByVal Codigo As Decimal) As Boolean
        Using ta As New CapaUtil.zTableAdapter
            Dim Cuantos As Object = ta.EjecutarEscalarConParametros("SELECT COUNT(*) FROM Representantes WHERE Codigo = @Codigo",
                                                                    New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Codigo", Codigo)})
            Return Cuantos IsNot Nothing AndAlso Not IsDBNull(Cuantos) AndAlso CInt(Cuantos) > 0
        End Using
    End Function

    ''' <summary>
    ''' The rate of the representative's commission line for the key, the customer's own line
    ''' before the line for every customer (0) and the tariff's line before the line for every
    ''' tariff (0); 0 when none applies.
    ''' </summary>
    Private Shared Function PorcentajeComision(ByVal Tabla As String, ByVal Columna As String, ByVal Clave As Decimal, ByVal Tarifa As Decimal,
                                               ByVal Cliente As Decimal, ByVal Representante As Decimal) As Decimal
        Dim Lineas As New DataTable(Tabla)
        Using ta As New CapaUtil.zTableAdapter
            ta.FillConParametros(Lineas, "Tarifa, Codigo_Cliente, Porcen_Comision", Tabla,
                                 String.Format("Codigo = @Representante AND {0} = @Clave AND Codigo_Cliente IN (0, @Cliente) AND Tarifa IN (0, @Tarifa)", Columna),
                                 New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Representante", Representante), New SqlClient.SqlParameter("@Clave", Clave),
                                                                            New SqlClient.SqlParameter("@Cliente", Cliente), New SqlClient.SqlParameter("@Tarifa", Tarifa)},
                                 "Codigo_Cliente DESC, Tarifa DESC", True)
        End Using
        For Each Fila As DataRow In Lineas.Rows
            If Not IsDBNull(Fila("Porcen_Comision")) Then Return CDec(Fila("Porcen_Comision"))
        Next
        Return 0D
    End Function

    ''' <summary>
    ''' The representative's commission for the customer, whatever the article.
    ''' </summary>
    Public Function ComisionCliente(ByVal Cliente As Decimal, ByVal Representante As Decimal) As Decimal
        If Cliente = 0 Then Return 0D
        Return PorcentajeComision("Representantes_Comision_Articulos", "Articulo", 0D, 0D, Cliente, Representante)
    End Function

    ''' <summary>
    ''' The representative's commission for the article, by tariff and customer.
    ''' </summary>
    Public Function ComisionArticulo(ByVal Articulo As Decimal, ByVal Tarifa As Decimal, ByVal Cliente As Decimal, ByVal Representante As Decimal) As Decimal
        Return PorcentajeComision("Representantes_Comision_Articulos", "Articulo", Articulo, Tarifa, Cliente, Representante)
    End Function

    ''' <summary>
    ''' The representative's commission for the family, by tariff and customer.
    ''' </summary>
    Public Function ComisionFamilia(ByVal Familia As Decimal, ByVal Tarifa As Decimal, ByVal Cliente As Decimal, ByVal Representante As Decimal) As Decimal
        Return PorcentajeComision("Representantes_Comision_Familias", "Familia", Familia, Tarifa, Cliente, Representante)
    End Function

    ''' <summary>
    ''' The article's own commission in tariff Tarifa (1 to 5), else Comision; 0 when the article
    ''' earns no commission.
    ''' </summary>
    Public Function ComisionPropiaArticulo(ByVal Articulo As Decimal, ByVal Tarifa As Decimal, ByVal Comision As Decimal) As Decimal
        Dim Columna As String = "Por_Comision" & If(Tarifa >= 1 AndAlso Tarifa <= 5, CInt(Tarifa), 1)
        Dim Datos As New DataTable("Articulos")
        Using ta As New CapaUtil.zTableAdapter
            ta.FillConParametros(Datos, "Es_Comisionable, " & Columna, "Articulos", "Codigo = @Codigo",
                                 New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Codigo", Articulo)})
        End Using
        If Datos.Rows.Count = 0 OrElse IsDBNull(Datos.Rows(0)("Es_Comisionable")) OrElse Not CBool(Datos.Rows(0)("Es_Comisionable")) Then Return 0D
        If Not IsDBNull(Datos.Rows(0)(Columna)) AndAlso CDec(Datos.Rows(0)(Columna)) <> 0 Then Return CDec(Datos.Rows(0)(Columna))
        Return Comision
    End Function

End Class
