''' <summary>
''' The encryption helper that CapaDatosProcesos's article importers hold a field of; they call none of its members.
''' </summary>
Public Class zClsEncriptacion
End Class
