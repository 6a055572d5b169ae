' Holds a page of documents together with their employee and tender lists and the overall document
' count. All four values are set by the constructor and then only read through properties. A
' shared helper maps certain integer codes to negative results.
Imports BrabeRo.WebLink_Comandos_InOut

Public Class PaymentBatch

    Private _tenders As List(Of Tender)
    Private _dsDocumentos As CapaDatos.DsDocumentos
    ''' <summary>
    ''' Stores the total document count from the constructor, which TotalDocumentos returns.
    ''' </summary>
    Private _idDocumento As Long
    Private _empleados As List(Of Employee)

    ''' <summary>
    ''' One page of POS documents with the employees and tenders they name, and the number of
    ''' documents in all pages.
    ''' </summary>
    Public Sub New(ByVal Documentos As CapaDatos.DsDocumentos, ByVal Empleados As List(Of Employee), ByVal FormasPago As List(Of Tender), ByVal TotalDocumentos As Long)
        _dsDocumentos = Documentos
        _empleados = Empleados
        _tenders = FormasPago
        _idDocumento = TotalDocumentos
    End Sub

    Public ReadOnly Property Empleados As List(Of Employee)
        Get
            Return _empleados
        End Get
    End Property

    Public ReadOnly Property FormasPago As List(Of Tender)
        Get
            Return _tenders
        End Get
    End Property

    Public ReadOnly Property Documentos As CapaDatos.DsDocumentos
        Get
            Return _dsDocumentos
        End Get
    End Property

    Public ReadOnly Property TotalDocumentos As Long
        Get
            Return _idDocumento
        End Get
    End Property

    ''' <summary>
    ''' Nine listed codes map to fixed negative values; for example, 88 gives -9 and 101 gives -49.
    ''' Every other code, including 0 or a negative one, gives -1.
    ''' </summary>
    Friend Shared Function ResolveCode(ByVal codigo As Integer) As Integer
        Select Case codigo
            Case 81
                Return -28
            Case 83
                Return -22
            Case 84
                Return -23
            Case 86
                Return -19
            Case 88
                Return -9
            Case 89
                Return -13
            Case 91
                Return -10
            Case 92
                Return -30
            Case 101
                Return -49
            Case Else
                Return -1
        End Select
    End Function

End Class
