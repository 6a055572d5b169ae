' Declares two disposable caches with the same pattern, one over a tax event registry table and
' one over a tax registry table. Each class tracks its instances in a shared concurrent dictionary
' keyed by string, and each instance keeps an identifier and a disposal flag.
Imports CapaDatos.CSVHelper
Imports Newtonsoft.Json
Imports Nancy
Imports System.IO.Compression
Imports CapaDatos

Partial Public Class TaxEventRegistryCache : Implements IDisposable
    Private _registryTable As DsControlFiscalCore.CFCoreTaxEventRegistryDataTable
    Private _identifier As String
    Private disposedValue As Boolean ' To detect redundant calls
    ''' <summary>
    ''' ConcurrentDictionary allows adds and lookups from several threads without an external lock.
    ''' </summary>
    Public Shared Instances As System.Collections.Concurrent.ConcurrentDictionary(Of String, TaxEventRegistryCache)
    Public ReadOnly Property Key As String
End Class

Partial Public Class TaxRegistryCache : Implements IDisposable
    Private _registryTable As DsControlFiscalCore.CFCoreTaxRegistryDataTable
    Private _identifier As String
    Private disposedValue As Boolean ' To detect redundant calls
    Public Shared Instances As System.Collections.Concurrent.ConcurrentDictionary(Of String, TaxRegistryCache)
    Public ReadOnly Property Key As String
End Class
