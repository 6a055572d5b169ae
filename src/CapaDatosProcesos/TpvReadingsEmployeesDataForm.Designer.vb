Partial Class TpvReadingsEmployeesDataForm
    Inherits TpvReadingsEmployeesForm

    Friend WithEvents ActionButton As CapaRecursos.BotonNaranja
End Class
