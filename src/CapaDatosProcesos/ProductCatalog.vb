' Declares ProductCatalog, a class with CapaUtil in scope.
Imports CapaUtil

Public Class ProductCatalog


End Class
