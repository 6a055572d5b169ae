' Declares AgreedPricesUpdateForm, holding one private field whose events the class can handle.
Imports CapaUtil
Imports Infragistics.Win
Imports CapaRecursos

Public Class AgreedPricesUpdateForm
    ''' <summary>
    ''' WithEvents lets methods of this class handle events of foco through Handles clauses.
    ''' </summary>
    Private WithEvents foco As zClsFoco

End Class
