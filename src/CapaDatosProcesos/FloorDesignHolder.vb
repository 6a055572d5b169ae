' Keeps a ProtoDisenyoSalon with a loaded flag that starts False.
Imports LantaZa

Public Class FloorDesignHolder
    Private _design As ProtoDisenyoSalon
    Private _loaded As Boolean
End Class
