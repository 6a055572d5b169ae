' Declares a class whose only member is a private logger field.
Imports CapaRecursos

Public Class DistributorTestSalesForm

    Private logger As CapaUtil.ILog

End Class
