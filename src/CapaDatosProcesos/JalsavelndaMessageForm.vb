' Declares a form class whose only state is the private Boolean flag Activo.
Imports CapaUtil.zFormatStr
Imports Etiquetas
Imports CapaUtil.zFunctionStr
Imports CapaUtil.zTimeStr
Imports CapaDatos
Imports CapaRecursos

Public Class JalsavelndaMessageForm

    Private Activo As Boolean

End Class
