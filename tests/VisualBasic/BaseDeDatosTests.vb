Imports System.Data.SqlClient
Imports CapaUtil
Imports Xunit

' The programs' own SQL layer (CapaUtil's zTableAdapter and its transactions) against the database
' that .ci/run starts (the SQL Server stand-in on 127.0.0.1:1433, the code's own login).
Public Class BaseDeDatosTests

    ''' <summary>
    ''' Both tests connect with this string, so they share one database and clean up the rows they
    ''' use by code.
    ''' </summary>
    Private Const Cadena As String = "Data Source=127.0.0.1,1433;Initial Catalog=TpvNet;User ID=usuario;Password=<password>"

    <Fact>
    Public Sub UnaConsultaConParametrosDevuelveSusFilas()
        Dim Ta As New zTableAdapter(Cadena)
        Dim n As Integer
        ' Clearing codes 901 and 902 first keeps rows left by an earlier failed run from adding
        ' matches or clashing with the inserts.
        Assert.True(Ta.EjecutarNonQuery(n, "DELETE FROM Agencias_Transporte WHERE Codigo IN (901, 902)"))
        Assert.True(Ta.EjecutarNonQuery(n, "INSERT INTO Agencias_Transporte (Codigo, Nombre, Poblacion) VALUES (901, 'Norte', 'Bilbao')"))
        Assert.True(Ta.EjecutarNonQuery(n, "INSERT INTO Agencias_Transporte (Codigo, Nombre, Poblacion) VALUES (902, 'Sur', 'Sevilla')"))

        Dim Dt As New DataTable("Agencias_Transporte")
        ' Only row 902 has Poblacion 'Sevilla', so the parameterised filter should return exactly
        ' one row.
        Ta.FillConParametros(Dt, "Codigo, Nombre", "Agencias_Transporte", "Poblacion = @Poblacion",
                             New List(Of SqlParameter) From {New SqlParameter("@Poblacion", "Sevilla")})
        Assert.Equal(1, Dt.Rows.Count)
        Assert.Equal("Sur", Dt.Rows(0)("Nombre"))
        ' Converting with CDec lets the check pass whichever numeric type the Codigo column comes
        ' back as.
        Assert.Equal(902D, CDec(Dt.Rows(0)("Codigo")))
        Ta.EjecutarNonQuery(n, "DELETE FROM Agencias_Transporte WHERE Codigo IN (901, 902)")
    End Sub

    <Fact>
    Public Sub UnaTransaccionDeshechaNoDejaNada()
        Dim Ta As New zTableAdapter(Cadena)
        Dim n As Integer
        Ta.EjecutarNonQuery(n, "DELETE FROM Agencias_Transporte WHERE Codigo = 903")
        ' The insert is not handed this transaction, so the zero count afterwards shows whether it
        ' ran inside it.
        Using Tr = zTransactionManager.NewTransaction()
            Assert.True(Ta.EjecutarNonQuery(n, "INSERT INTO Agencias_Transporte (Codigo, Nombre) VALUES (903, 'Este')"))
            ' n holds the affected row count, one for a single insert.
            Assert.Equal(1, n)
            Tr.Rollback()
        End Using
        Assert.Equal(0, Ta.EjecutarEscalarInt("SELECT COUNT(*) FROM Agencias_Transporte WHERE Codigo = 903"))
    End Sub

End Class
