' Holds form-level state for this editor form: two System.Drawing.Color fields and one Boolean
' flag.
Imports CapaUtil
Imports CapaDatos
Imports CapaRecursos
Imports CapaDatosProcesos
Imports System.Security

Public Class ProgrammableKeysEditorForm

    Dim ColorQueTeniaLaCajaDeTextoAlLlegar As System.Drawing.Color
    Dim ColorQueTeniaLaCajaDeTextoAlSalirDeEsa As System.Drawing.Color

    ''' <summary>
    ''' Starts as False until some code assigns it.
    ''' </summary>
    Dim SinDar As Boolean
End Class
