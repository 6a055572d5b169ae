Public Class LoginActivationForm

    ''' <summary>
    ''' WithEvents lets handlers declared with Handles FOCO follow whichever instance is assigned.
    ''' </summary>
    Private WithEvents FOCO As CapaUtil.zClsFoco

    Dim pError As Boolean = False
    Dim mTituloError As String = ""
    Dim mDescripcionError As String = ""
    Dim mInstruccionError As String = ""
    Dim vUsuarioPorDefecto As String = ""
    ''' <summary>
    ''' Starts as Nothing, not empty.
    ''' </summary>
    Dim vDatosPorDefecto As String()
    Dim vEstadoActivacionAutomatica As Byte()

    ''' <summary>
    ''' Nothing until assigned.
    ''' </summary>
    Public Property ActivationCode As String

End Class
