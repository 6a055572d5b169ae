' Keeps a list of alternative codes and exposes it through a read-only property that returns the
' list itself, so callers can change its contents but cannot replace it.
#Region " CLASE NUCLEO "

Public Class AlternativeCodeHolder

#Region " DECLARACIONES "

  Private mCodigosAlternativos As List(Of BrabeRo.WebLink_Comandos_InOut.ImportExportAlternativeCode)

#End Region

#Region " PROPIEDADES "

  Public ReadOnly Property AlternativeCodes() As List(Of BrabeRo.WebLink_Comandos_InOut.ImportExportAlternativeCode)
    Get
      Return Me.mCodigosAlternativos
    End Get
  End Property

#End Region

End Class

#End Region
