Option Strict Off
Option Explicit On

' DataSet DsDesbloquearHandys: the tables the handhelds hold locked (App.Sales UnlockHandysForm binds its
' grid to the table BloqueosActivos by name), with the columns of that grid's band.

Partial Public Class DsDesbloquearHandys
    Inherits Global.System.Data.DataSet

    Public Sub New()
        MyBase.New
        Me.DataSetName = "DsDesbloquearHandys"
        Dim Bloqueos As New Global.System.Data.DataTable("BloqueosActivos")
        Bloqueos.Columns.Add("Id_Handy", GetType(Decimal))
        Bloqueos.Columns.Add("Cod_Salon", GetType(Decimal))
        Bloqueos.Columns.Add("Mesa", GetType(Decimal))
        Bloqueos.Columns.Add("Salon_Descripcion", GetType(String))
        Me.Tables.Add(Bloqueos)
    End Sub
End Class
