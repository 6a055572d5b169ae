' Imports the shared tax namespace so the class can hold a private list of TaxRegistryOld records.
Imports VellaLio.Taxes.Shared

Public Class CorrectionsViewerForm
    ''' <summary>
    ''' Declared without New, so it holds Nothing until something assigns a list.
    ''' </summary>
    Private ListaRegistrosTax As List(Of TaxRegistryOld)

End Class
