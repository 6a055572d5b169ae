Option Strict Off
Option Explicit On

' DataSet DsCobrosMasivosHos: the documents of a mass collection (006 MassPaymentForm binds its grid
' to the table DsDocumentos by name), with the columns of that grid's band.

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
    End Sub
End Class
