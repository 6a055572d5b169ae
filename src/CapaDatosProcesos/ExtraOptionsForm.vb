Imports CapaRecursos
Imports CapaUtil
Imports Traducs.Traducs
Imports CapaDatos.TablaManip
Imports CapaUtil.zModImpresionDeclaracions
Imports CapaDatos.zModImpresion

Public Class ExtraOptionsForm
    ''' <summary>
    ''' Stays Nothing until assigned, being a reference field with no initializer.
    ''' </summary>
    Private logger As ILog


End Class
