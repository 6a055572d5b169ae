' Adds one private zClsFoco field to the partial TicketIssueForm class; zClsFoco comes from the
' imported CapaUtil namespace.
Imports CapaUtil

Partial Public Class TicketIssueForm


#Region "Declaraciones"

    Private FocusManager As zClsFoco

#End Region

End Class
