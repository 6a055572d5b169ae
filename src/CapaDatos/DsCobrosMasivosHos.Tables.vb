Option Strict Off
Option Explicit On

' DataSet DsCobrosMasivosHos: the documents and the invoices of a mass collection (App.Sales MassPaymentForm
' binds its grid to the table DsDocumentos, BulkChargesForm to DsFacturas, by name), with the
' columns of those grids' bands.

Partial Public Class DsCobrosMasivosHos
    Inherits Global.System.Data.DataSet

    Public Sub New()
        MyBase.New
        Me.DataSetName = "DsCobrosMasivosHos"
        Dim Documentos As New Global.System.Data.DataTable("DsDocumentos")
        Documentos.Columns.Add("Serie", GetType(String))
        Documentos.Columns.Add("Numero", GetType(Decimal))
        Documentos.Columns.Add("Terminal", GetType(Decimal))
        Documentos.Columns.Add("Fecha", GetType(Date))
        Documentos.Columns.Add("Hora_Cierre", GetType(Date))
        Documentos.Columns.Add("Numero_Documento", GetType(Decimal))
        Documentos.Columns.Add("Total_Con_Propina", GetType(Decimal))
        Documentos.Columns.Add("Seleccion", GetType(Boolean))
        Documentos.Columns.Add("Salon", GetType(Decimal))
        Documentos.Columns.Add("Mesa", GetType(Decimal))
        Documentos.Columns.Add("Comensales", GetType(Decimal))
        Me.Tables.Add(Documentos)
        Dim Facturas As New Global.System.Data.DataTable("DsFacturas")
        Facturas.Columns.Add("Tipo", GetType(Decimal))
        Facturas.Columns.Add("Numero", GetType(Decimal))
        Facturas.Columns.Add("Terminal", GetType(Decimal))
        Facturas.Columns.Add("Fecha", GetType(Date))
        Facturas.Columns.Add("Numero_Documento", GetType(Decimal))
        Facturas.Columns.Add("Codigo_Cliente", GetType(Decimal))
        Facturas.Columns.Add("Nombre_Cliente", GetType(String))
        Facturas.Columns.Add("Total_Con_Propina", GetType(Decimal))
        Facturas.Columns.Add("FormaPago", GetType(Decimal))
        Facturas.Columns.Add("DescFormaPago", GetType(String))
        Facturas.Columns.Add("FechaPago", GetType(Date))
        Facturas.Columns.Add("Seleccion", GetType(Boolean))
        Me.Tables.Add(Facturas)
    End Sub
End Class
