' Shared contract giving an article's numeric code as a Long, inherited by supplement export data.
Namespace WebLink_Comandos_InOut
Public Interface IArticleCodeBase

  Property ArtCode As Long

End Interface
End Namespace
