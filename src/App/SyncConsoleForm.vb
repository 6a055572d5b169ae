' Declares a class whose only member is a read-only ILog field.
Imports CapaRecursos
Imports CapaUtil
Imports LantaZa
Imports BrabeRo
Imports CapaDatos_Comunicaciones
Imports Handys

Public Class SyncConsoleForm
#Region "Variables"
    ''' <summary>
    ''' Being ReadOnly, it can be assigned only here or in a constructor.
    ''' </summary>
    Private ReadOnly clog As ILog
#End Region


End Class
