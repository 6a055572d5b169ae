' Request for the POS series list; it has no members, so it carries no parameters.
Namespace WebLink_Comandos_InOut
<Serializable()>
Public Class xwsInputGetPOSSeriesList


End Class
End Namespace
