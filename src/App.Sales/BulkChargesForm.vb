' Declares five private fields of the partial form class, two Date values and three Decimal codes.
Imports CapaUtil
Imports CapaDatos
Imports CapaDatos_Gestion
Imports CapaRecursos
Imports FormsBasicos
Imports FormsBackOffice

Partial Public Class BulkChargesForm

    Dim fecha_ini As Date
    Dim cod_formapago As Decimal
    Dim cod_terminal As Decimal
    Dim cod_terminal_fin As Decimal
    Dim fecha_ultcobro As Date

End Class
