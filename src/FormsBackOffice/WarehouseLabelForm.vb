' Declares a form subclass holding a zClsFoco field and an event-bound table.
Imports CapaUtil

Public Class WarehouseLabelForm
    Inherits FormBaseVisualConPie

    Private FocusManager As zClsFoco
    ''' <summary>
    ''' WithEvents lets Handles clauses receive this table's events; assigning a new table moves
    ''' them.
    ''' </summary>
    Private WithEvents ItemTable As Etiquetas.DsEti.EtiquetasCamposArticulosTYCDataTable

End Class
