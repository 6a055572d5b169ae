' Declares a class whose only member is one typed dataset row.
Imports CapaUtil

Public Class ArticleNotFoundSoundForm
    ''' <summary>
    ''' Row of the DsTerminales typed dataset; holds Nothing until assigned.
    ''' </summary>
    Dim Tabl_Terminales As CapaDatos.DsTerminales.TerminalesRow


End Class
