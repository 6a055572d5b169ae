' Declares a class holding three private Boolean flags and one private Date field.
Imports CapaDatos
Imports CapaUtil.Util

Public Class TreatmentEditorForm
    Dim loaded As Boolean
    Dim referenceDate As Date
    Dim modified As Boolean
    Dim confirmed As Boolean
End Class
