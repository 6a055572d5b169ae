Partial Public Class EmployeeTypeForm

End Class
