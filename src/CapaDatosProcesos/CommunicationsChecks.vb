''' <summary>
''' The communications login configurations (ComuConfig), looked up by code.
''' </summary>
Public Class CommunicationsCodeCheck
    Public Shared Function ExisteComunicaciones(ByVal Codigo As Decimal) As Boolean
        Return ExisteCodigo("ComuConfig", Codigo)
    End Function

    Friend Shared Function ExisteCodigo(ByVal Tabla As String, ByVal Codigo As Decimal) As Boolean
        Using ta As New CapaUtil.zTableAdapter
            Return CInt(ta.EjecutarEscalarConParametros("SELECT COUNT(*) FROM " & Tabla & " WHERE Codigo = @Codigo",
                                                        New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Codigo", Codigo)})) > 0
        End Using
    End Function
End Class

''' <summary>
''' The terminal communications logins (Config_ComuTerm), looked up by code.
''' </summary>
Public Class TerminalCommunicationsCheck
    Public Shared Function ExisteTerminalComunicaciones(ByVal Codigo As Decimal) As Boolean
        Return CommunicationsCodeCheck.ExisteCodigo("Config_ComuTerm", Codigo)
    End Function
End Class

''' <summary>
''' The communications templates (PlantillaLineC), looked up by code.
''' </summary>
Public Class CommunicationsTemplateCheck
    Public Shared Function ExistePlantillaComunicaciones(ByVal Codigo As Decimal) As Boolean
        Return CommunicationsCodeCheck.ExisteCodigo("PlantillaLineC", Codigo)
    End Function
End Class
