''' <summary>
''' Form that declares a CapaUtil.zClsFoco field wired for events, plus a private Boolean flag.
''' </summary>
Public Class CodeEntryForm

    Private WithEvents Zfoco As CapaUtil.zClsFoco
    Private RespuestaOk As Boolean

End Class
