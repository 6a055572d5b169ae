''' <summary>
''' The company's licensed modules and permission scheme, read when a new employee row is filled.
''' No file holds the installation licence they come from: no module is licensed, and the
''' permission scheme is empty.
''' </summary>
Friend Module ModEmpresa

    Friend ReadOnly gEmpresa As New DatosEmpresa

    Friend Class DatosEmpresa
        Public ReadOnly Property Opc_BackOfficeWeb As Boolean
        Public ReadOnly Property Opc_Planning As Boolean
        Public ReadOnly Property Opc_gIntermedios As Boolean
        Public ReadOnly Property Opc_Facturacion As Boolean
        Public ReadOnly Property Opc_BorradoresWeb As Boolean
        Public ReadOnly Property Opc_Encargos As Boolean
        Public ReadOnly Property Opc_Recepcion As Boolean
        Public ReadOnly Property Opc_HosteleriaTPV As Boolean
        Public ReadOnly Property NuevosPermisos As String = ""
    End Class

End Module
