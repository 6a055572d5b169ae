Imports CapaDatos
Imports CapaUtil
Imports Newtonsoft.Json

''' <summary>
''' A voucher of the Vales table a sale deals with: one paid with (its MetaInfo names it), which
''' the sale spends, or one the sale issues (the change given as a voucher).
''' </summary>
Public Class VoucherPayment

    Private ReadOnly _vales As New DsVales.ValesDataTable

    ''' <summary>
    ''' The voucher read (Nothing when none).
    ''' </summary>
    Public ReadOnly Property Vale As DsVales.ValesRow
        Get
            If _vales.Rows.Count = 0 Then Return Nothing
            Return _vales(0)
        End Get
    End Property

    Public Function HayDatos() As Boolean
        Return _vales.Rows.Count > 0
    End Function

    ''' <summary>
    ''' The voucher a payment names in its MetaInfo (voucher: number and terminal; gift cheque:
    ''' number). Empty when the MetaInfo names none or the voucher does not exist.
    ''' </summary>
    Public Shared Function Cargar(ByVal MetaInfo As String) As VoucherPayment
        Dim Resultado As New VoucherPayment
        If String.IsNullOrWhiteSpace(MetaInfo) Then Return Resultado
        Dim Info As Tpv.Cobros.MetaInfoCobro = Nothing
        Try
            Info = JsonConvert.DeserializeObject(Of Tpv.Cobros.MetaInfoCobro)(MetaInfo)
        Catch ex As JsonException
            Return Resultado
        End Try
        If Info Is Nothing Then Return Resultado
        If Info.Vale IsNot Nothing Then
            Resultado.Leer(Info.Vale.Numero, Info.Vale.Terminal)
        ElseIf Info.ChequeRegalo IsNot Nothing Then
            Resultado.Leer(Info.ChequeRegalo.Numero, -1)
        End If
        Return Resultado
    End Function

    Private Sub Leer(ByVal Numero As Decimal, ByVal Terminal As Decimal)
        Dim Parametros As New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Numero", Numero)}
        Dim Filtro As String = "Numero = @Numero"
        If Terminal >= 0 Then
            Filtro &= " AND Terminal = @Terminal"
            Parametros.Add(New SqlClient.SqlParameter("@Terminal", Terminal))
        End If
        Using Ta As New zTableAdapter
            Ta.FillConParametros(_vales, "*", "Vales", Filtro, Parametros, "", True)
        End Using
    End Sub

    ''' <summary>
    ''' The voucher is spent by the document given.
    ''' </summary>
    Public Sub AsignarDocumento(ByVal Tipo As Decimal, ByVal Numero As Decimal, ByVal Terminal As Decimal, ByVal Fecha As Date, ByVal Serie As String)
        If Not HayDatos() Then Return
        With Vale
            .Item("Gastado") = True
            .Item("Fecha_Gastado") = Fecha
            .Item("SerieTpv_Documento_Gastado") = Serie
            .Item("Tipo_Documento_Gastado") = Tipo
            .Item("Numero_Documento_Gastado") = Numero
            .Item("Terminal_Documento_Gastado") = Terminal
            .Item("Fecha_Documento_Gastado") = Fecha
        End With
        Grabar()
    End Sub

    ''' <summary>
    ''' The voucher is issued by the document of Cabecera (for its customer); Origen is the voucher
    ''' the same payment spent, whose document is kept as the first one.
    ''' </summary>
    Public Sub Cargar(ByVal Cabecera As DsDocumentos.Documentos_CabeceraRow, ByVal Origen As VoucherPayment)
        If Not HayDatos() OrElse Cabecera Is Nothing Then Return
        With Vale
            .Tipo_Documento = Cabecera.Tipo
            .Numero_Documento = Cabecera.Numero
            .Terminal_Documento = Cabecera.Terminal
            .Fecha_Documento = Cabecera.Fecha
            .Item("SerieTpv_Documento") = Cabecera.Serie
            .Codigo_Cliente = Cabecera.Codigo_Cliente
            .Nombre_Cliente = Cabecera.Nombre_Cliente
            If Origen IsNot Nothing AndAlso Origen.HayDatos() Then
                .Item("SerieTpv_Documento_Inicial") = Origen.Vale.Item("SerieTpv_Documento")
                .Item("Tipo_Documento_Inicial") = Origen.Vale.Tipo_Documento
                .Item("Numero_Documento_Inicial") = Origen.Vale.Numero_Documento
                .Item("Terminal_Documento_Inicial") = Origen.Vale.Terminal_Documento
                .Item("Fecha_Documento_Inicial") = Origen.Vale.Fecha_Documento
            End If
        End With
    End Sub

    ''' <summary>
    ''' Saves the voucher. False when it cannot be saved.
    ''' </summary>
    Public Function Grabar() As Boolean
        If Not HayDatos() Then Return False
        Try
            Using Ta As New DsValesTableAdapters.ValesTableAdapter
                Ta.Update(_vales)
            End Using
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

End Class
