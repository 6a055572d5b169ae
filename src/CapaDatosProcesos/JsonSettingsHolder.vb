' Holds one set of Newtonsoft JSON serializer settings.
Imports Newtonsoft.Json

Public Class JsonSettingsHolder

    Private ReadOnly _settings As JsonSerializerSettings

End Class
