' Filters articles by their web flag: 0 keeps all of them, 1 keeps only web articles and 2 only
' non-web ones.
Namespace WebLink_Enums
<Serializable()>
Public Enum WebArticleFilter As Integer

  [AllArticles] = 0
  OnlyWebArticles = 1
  OnlyNonWebArticles = 2

End Enum
End Namespace
