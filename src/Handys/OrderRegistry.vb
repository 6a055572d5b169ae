''' <summary>
''' Maps integer printer keys to one order document each, plus a documents-to-print flag.
''' </summary>
Public Class OrderRegistry

#Region "MIEMBROS"
  Private DocumentosPorImpresora As Dictionary(Of Integer, OrderDocument)

  Private m_HayDocumentosAImprimir As Boolean


#End Region

End Class
