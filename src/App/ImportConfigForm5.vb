Imports CapaUtil

Partial Public Class ImportConfigForm5
End Class
