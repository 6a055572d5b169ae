' Answers "getnextarticlecode" by asking ArticleSynchronizer.GenerateAutomaticCode for a code and
' returning its Code as ArtCode. When the returned ToggleState reports no Success, only a fixed
' error text is sent back. CrearObjetoSalida builds the error-only output.
Imports BrabeRo.WebLink_Comandos_InOut

Public Class GetNextArticleCodeCommand
    Inherits CapaUtil.BdpSocketCommand(Of wsInputGetNextArticleCode, wsOutputGetNextArticleCode)

    Public Overrides ReadOnly Property sID As String
        Get
            Return "getnextarticlecode"
        End Get
    End Property

    ''' <summary>
    ''' The code after the highest article code; the error when it cannot be read or runs out of
    ''' range.
    ''' </summary>
    Public Overrides Sub EjecutarProceso(pInputParam As wsInputGetNextArticleCode, pOutputParam As wsOutputGetNextArticleCode, pSession As CapaUtil.IBdpSocketSessionInfo)
        ' A new synchronizer is created on each request, so no code is kept between calls here.
        Dim Codigo As ToggleState = New ArticleSynchronizer().GenerateAutomaticCode()
        If Not Codigo.Success Then
            pOutputParam.ErrorMessage = "NO SE PUEDE OBTENER EL SIGUIENTE CÓDIGO DE ARTÍCULO"
            Exit Sub
        End If
        ' ArtCode is set only on success, so it keeps its default whenever ErrorMessage is filled.
        pOutputParam.ArtCode = Codigo.Code
    End Sub

    Public Overrides Function CrearObjetoSalida(sError As String) As wsOutputGetNextArticleCode
        Return New wsOutputGetNextArticleCode With {.ErrorMessage = sError}
    End Function

    Public Overrides Sub onDispose()
    End Sub

End Class
