Partial Public Class DsAMG

    ''' <summary>
    ''' Loads into DTAMG the departments whose graphics the screen assigns: code, description, the
    ''' current graphic and its three caption lines, none marked modified or wrong yet. True when
    ''' there is any.
    ''' </summary>
    Public Function Preparar_Datos_Gestion() As Boolean
        DTAMG.Clear()
        Using Conexion As New Global.System.Data.SqlClient.SqlConnection(My.MySettings.Default.CapaDatosConnectionString),
              Adaptador As New Global.System.Data.SqlClient.SqlDataAdapter("SELECT Codigo, Descripcion, Ruta_Grafico AS Gr_Actual, Desc_Grafico_Lin1 AS Txt1, Desc_Grafico_Lin2 AS Txt2, Desc_Grafico_Lin3 AS Txt3 FROM Departamentos ORDER BY Codigo", Conexion)
            Adaptador.Fill(DTAMG)
        End Using
        For Each Fila As DTAMGRow In DTAMG
            Fila.Modificado = False
            Fila.Erroneo = False
        Next
        DTAMG.AcceptChanges()
        Return DTAMG.Count > 0
    End Function

End Class
