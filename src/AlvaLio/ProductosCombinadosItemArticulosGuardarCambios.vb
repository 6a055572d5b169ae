' Holds a Long Cod and a Boolean Des. Instances are the entries of
' ProductosCombinadosListaArticulosModificar.ListaArticulos.
Imports System

Public Class ProductosCombinadosItemArticulosGuardarCambios
    Public Property Cod As Long
    Public Property Des As Boolean

End Class
