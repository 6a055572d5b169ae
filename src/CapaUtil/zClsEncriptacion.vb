''' <summary>
''' The encryption helper that 008's article importers hold a field of; they call none of its members.
''' </summary>
Public Class zClsEncriptacion
End Class
