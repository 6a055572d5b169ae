Imports CapaDatos.Tablas.TablasSistema
Imports CapaDatos.Tablas.TablasGestion
Imports CapaUtil

''' <summary>
''' Every field binds to Agencias_Transporte through AgenciasBindingSource, set in the designer
''' partial.
''' </summary>
Public Class AgenciasTransporteForm

End Class
