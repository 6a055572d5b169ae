' Declares the public ExportForm class and brings the CapaUtil namespace into scope.
Imports CapaUtil

Public Class ExportForm
End Class
