''' <summary>
''' Holds one shared instance with a flag and references to theme, cache and log helpers.
''' </summary>
Friend Class AppState
    Private m_bHabilitado As Boolean

    Private m_oConfiguradorTema As ThemePresetConfigurator
    Private m_oCacheResultados As ResultCache
    Private m_oRegistro As LogWriter

    ''' <summary>
    ''' A writable shared field, so any code in this assembly can replace it.
    ''' </summary>
    Friend Shared Instance As AppState

    Public ReadOnly Property IsReady As Boolean

End Class
