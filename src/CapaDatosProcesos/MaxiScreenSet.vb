' Declares a read-only Screens list of Maxipantalla items, plus a private list field.
Imports BrabeRo.WebLink_Comandos_InOut

Public Class MaxiScreenSet

    Private _maxipantallas As List(Of Maxipantalla)

    Public ReadOnly Property Screens As List(Of Maxipantalla)

End Class
