' Wraps a single AlvaLio Carrito in a private field, with no members.
Imports AlvaLio

Public Class CartHolder
    Private _cart As Carrito
End Class
