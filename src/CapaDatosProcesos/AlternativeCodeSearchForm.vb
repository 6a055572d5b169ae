Imports CapaRecursos

Partial Public Class AlternativeCodeSearchForm

    ''' <summary>
    ''' Starts False, so the form is non-modal until set otherwise.
    ''' </summary>
    Dim esModal As Boolean = False
    ''' <summary>
    ''' Starts True, so the form counts as loading from construction.
    ''' </summary>
    Dim estaCargando As Boolean = True

End Class
