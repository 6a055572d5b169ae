' Carries a single read-only menu value of type MenuDataType.
Imports BrabeRo.WebLink_Comandos_InOut

Public Class MenuResponse
    Public ReadOnly Property Menu As MenuDataType
End Class
