' Declares a class holding one private SalonesDataTable field.
Imports Infragistics.Win.UltraWinGrid
Imports CapaDatos_Stocks
Imports CapaRecursos

Public Class UnlockHandysForm

    ''' <summary>
    ''' Stays Nothing until some code assigns a table.
    ''' </summary>
    Private SalonesDt As CapaDatos.DsSalones.SalonesDataTable

End Class
