''' <summary>
''' Controls and their bindings to the waiter dataset are set in the designer partial.
''' </summary>
Public Class WaiterEditForm

End Class
