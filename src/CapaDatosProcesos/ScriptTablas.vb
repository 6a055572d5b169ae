''' <summary>
''' The groups of the export-template screen's field selectors: each group's code is the section
''' of its first table (header), the next codes those of its next tables (lines, payments).
''' </summary>
Public Enum SelectorGroupKind
    TicketsBarra = 10
    TicketsMesa = 20
    Facturas = 40
    FacturasRectificativas = 50
    Albaranes = 60
    AlbaranesCompra = 70
    FacturasCompra = 80
    AlbaranesVenta = 90
    Clientes = 201
    ClientesSDO = 202
    Articulos = 203
    Proveedores = 205
    Departamentos = 206
    Familias = 207
    SubFamilias = 208
    CodigosAlternativos = 209
    Puntos = 210
    Regularizaciones = 220
    FacturasVenta = 300
End Enum

''' <summary>
''' The field selector tables (DsTablasAuxiliares.SelectorCampos) of the export-template screen.
''' </summary>
Public Class ScriptTablas

    ''' <summary>
    ''' Gives a group's tables their sections, in the list's order: the group's code to the first,
    ''' the following codes to the next ones. A table not created yet is skipped.
    ''' </summary>
    Public Shared Sub FilEmpTablas(ByVal Tablas As List(Of DsTablasAuxiliares.SelectorCamposDataTable), ByVal Grupo As SelectorGroupKind)
        For i As Integer = 0 To Tablas.Count - 1
            FilEmpTablas(Tablas(i), CType(Grupo + i, SelectorGroupKind))
        Next
    End Sub

    ''' <summary>
    ''' Puts every field of the table in the section Grupo.
    ''' </summary>
    Public Shared Sub FilEmpTablas(ByVal Tabla As DsTablasAuxiliares.SelectorCamposDataTable, ByVal Grupo As SelectorGroupKind)
        If Tabla Is Nothing Then Exit Sub
        For Each Fila As DsTablasAuxiliares.SelectorCamposRow In Tabla
            Fila.Tabla = Grupo
        Next
    End Sub

End Class
