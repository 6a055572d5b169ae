Imports CapaUtil


''' <summary>
''' Controls and their bindings to the Marcas table are set up in the designer partial.
''' </summary>
Public Class MarcasForm



End Class
