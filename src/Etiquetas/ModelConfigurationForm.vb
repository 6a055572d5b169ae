Partial Public Class ModelConfigurationForm


End Class
