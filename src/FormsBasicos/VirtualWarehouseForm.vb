''' <summary>
''' Public class whose body here declares no fields, methods or events.
''' </summary>
Public Class VirtualWarehouseForm

End Class
