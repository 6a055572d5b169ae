Imports BrabeRo.WebLink_Comandos_InOut

''' <summary>
''' Answers getinfovat with the VAT information input and output types.
''' </summary>
Public Class GetInfoVatCommand
    Inherits CapaUtil.RenverelSocketCommand(Of wsInputGetInfoVAT, wsOutputGetInfoVAT)

    Public Overrides ReadOnly Property sID As String
        Get
            Return "getinfovat"
        End Get
    End Property

End Class
