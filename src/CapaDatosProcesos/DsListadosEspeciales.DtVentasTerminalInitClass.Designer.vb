Option Strict Off
Option Explicit On

Imports System

Partial Public Class DsListadosEspeciales
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class DtVentasTerminalDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtVentasTerminalRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnImporte1 = New Global.System.Data.DataColumn("Importe1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte1)
            Me.columnImporte2 = New Global.System.Data.DataColumn("Importe2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte2)
            Me.columnImporte3 = New Global.System.Data.DataColumn("Importe3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte3)
            Me.columnImporte4 = New Global.System.Data.DataColumn("Importe4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte4)
            Me.columnImporte5 = New Global.System.Data.DataColumn("Importe5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte5)
            Me.columnImporte6 = New Global.System.Data.DataColumn("Importe6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte6)
            Me.columnImporte7 = New Global.System.Data.DataColumn("Importe7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte7)
            Me.columnImporte8 = New Global.System.Data.DataColumn("Importe8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte8)
            Me.columnImporte9 = New Global.System.Data.DataColumn("Importe9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte9)
            Me.columnImporte10 = New Global.System.Data.DataColumn("Importe10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte10)
            Me.columnImporte11 = New Global.System.Data.DataColumn("Importe11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte11)
            Me.columnImporte12 = New Global.System.Data.DataColumn("Importe12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte12)
            Me.columnImporte13 = New Global.System.Data.DataColumn("Importe13", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte13)
            Me.columnImporte14 = New Global.System.Data.DataColumn("Importe14", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte14)
            Me.columnImporte15 = New Global.System.Data.DataColumn("Importe15", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte15)
            Me.columnImporte16 = New Global.System.Data.DataColumn("Importe16", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte16)
            Me.columnDesc1 = New Global.System.Data.DataColumn("Desc1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc1)
            Me.columnDesc2 = New Global.System.Data.DataColumn("Desc2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc2)
            Me.columnDesc3 = New Global.System.Data.DataColumn("Desc3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc3)
            Me.columnDesc4 = New Global.System.Data.DataColumn("Desc4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc4)
            Me.columnDesc5 = New Global.System.Data.DataColumn("Desc5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc5)
            Me.columnDesc6 = New Global.System.Data.DataColumn("Desc6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc6)
            Me.columnDesc7 = New Global.System.Data.DataColumn("Desc7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc7)
            Me.columnDesc8 = New Global.System.Data.DataColumn("Desc8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc8)
            Me.columnDesc9 = New Global.System.Data.DataColumn("Desc9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc9)
            Me.columnDesc10 = New Global.System.Data.DataColumn("Desc10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc10)
            Me.columnDesc11 = New Global.System.Data.DataColumn("Desc11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc11)
            Me.columnDesc12 = New Global.System.Data.DataColumn("Desc12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc12)
            Me.columnDesc13 = New Global.System.Data.DataColumn("Desc13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc13)
            Me.columnDesc14 = New Global.System.Data.DataColumn("Desc14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc14)
            Me.columnDesc15 = New Global.System.Data.DataColumn("Desc15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc15)
            Me.columnDesc16 = New Global.System.Data.DataColumn("Desc16", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc16)
            Me.columnImporAnt1 = New Global.System.Data.DataColumn("ImporAnt1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporAnt1)
            Me.columnImporAnt2 = New Global.System.Data.DataColumn("ImporAnt2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporAnt2)
            Me.columnImporAnt3 = New Global.System.Data.DataColumn("ImporAnt3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporAnt3)
            Me.columnImporAnt4 = New Global.System.Data.DataColumn("ImporAnt4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporAnt4)
            Me.columnImporAnt5 = New Global.System.Data.DataColumn("ImporAnt5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporAnt5)
            Me.columnImporAnt6 = New Global.System.Data.DataColumn("ImporAnt6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporAnt6)
            Me.columnImporAnt7 = New Global.System.Data.DataColumn("ImporAnt7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporAnt7)
            Me.columnImporAnt8 = New Global.System.Data.DataColumn("ImporAnt8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporAnt8)
            Me.columnImporAnt9 = New Global.System.Data.DataColumn("ImporAnt9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporAnt9)
            Me.columnImporAnt10 = New Global.System.Data.DataColumn("ImporAnt10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporAnt10)
            Me.columnImporAnt11 = New Global.System.Data.DataColumn("ImporAnt11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporAnt11)
            Me.columnImporAnt12 = New Global.System.Data.DataColumn("ImporAnt12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporAnt12)
            Me.columnImporAnt13 = New Global.System.Data.DataColumn("ImporAnt13", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporAnt13)
            Me.columnImporAnt14 = New Global.System.Data.DataColumn("ImporAnt14", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporAnt14)
            Me.columnImporAnt15 = New Global.System.Data.DataColumn("ImporAnt15", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporAnt15)
            Me.columnImporAnt16 = New Global.System.Data.DataColumn("ImporAnt16", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporAnt16)
            Me.columnFechaStr = New Global.System.Data.DataColumn("FechaStr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaStr)
            Me.columnAnyo1 = New Global.System.Data.DataColumn("Anyo1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnyo1)
            Me.columnAnyo2 = New Global.System.Data.DataColumn("Anyo2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnyo2)
            Me.columnDiasAnt1 = New Global.System.Data.DataColumn("DiasAnt1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiasAnt1)
            Me.columnDiasAnt2 = New Global.System.Data.DataColumn("DiasAnt2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiasAnt2)
            Me.columnDiasAnt3 = New Global.System.Data.DataColumn("DiasAnt3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiasAnt3)
            Me.columnDiasAnt4 = New Global.System.Data.DataColumn("DiasAnt4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiasAnt4)
            Me.columnDiasAnt5 = New Global.System.Data.DataColumn("DiasAnt5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiasAnt5)
            Me.columnDiasAnt6 = New Global.System.Data.DataColumn("DiasAnt6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiasAnt6)
            Me.columnDiasAnt7 = New Global.System.Data.DataColumn("DiasAnt7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiasAnt7)
            Me.columnDiasAnt8 = New Global.System.Data.DataColumn("DiasAnt8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiasAnt8)
            Me.columnDiasAnt9 = New Global.System.Data.DataColumn("DiasAnt9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiasAnt9)
            Me.columnDiasAnt10 = New Global.System.Data.DataColumn("DiasAnt10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiasAnt10)
            Me.columnDiasAnt11 = New Global.System.Data.DataColumn("DiasAnt11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiasAnt11)
            Me.columnDiasAnt12 = New Global.System.Data.DataColumn("DiasAnt12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiasAnt12)
            Me.columnDiasAnt13 = New Global.System.Data.DataColumn("DiasAnt13", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiasAnt13)
            Me.columnDiasAnt14 = New Global.System.Data.DataColumn("DiasAnt14", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiasAnt14)
            Me.columnDiasAnt15 = New Global.System.Data.DataColumn("DiasAnt15", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiasAnt15)
            Me.columnDiasAnt16 = New Global.System.Data.DataColumn("DiasAnt16", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiasAnt16)
            Me.columnCodigo.AllowDBNull = false
            Me.columnFecha.AllowDBNull = false
            Me.columnImporte1.AllowDBNull = false
            Me.columnImporte2.AllowDBNull = false
            Me.columnImporte3.AllowDBNull = false
            Me.columnImporte4.AllowDBNull = false
            Me.columnImporte5.AllowDBNull = false
            Me.columnImporte6.AllowDBNull = false
            Me.columnImporte7.AllowDBNull = false
            Me.columnImporte8.AllowDBNull = false
            Me.columnImporte9.AllowDBNull = false
            Me.columnImporte10.AllowDBNull = false
            Me.columnImporte11.AllowDBNull = false
            Me.columnImporte12.AllowDBNull = false
            Me.columnImporte13.AllowDBNull = false
            Me.columnImporte14.AllowDBNull = false
            Me.columnImporte15.AllowDBNull = false
            Me.columnImporte16.AllowDBNull = false
            Me.columnDesc1.AllowDBNull = false
            Me.columnDesc2.AllowDBNull = false
            Me.columnDesc3.AllowDBNull = false
            Me.columnDesc4.AllowDBNull = false
            Me.columnDesc5.AllowDBNull = false
            Me.columnDesc6.AllowDBNull = false
            Me.columnDesc7.AllowDBNull = false
            Me.columnDesc8.AllowDBNull = false
            Me.columnDesc9.AllowDBNull = false
            Me.columnDesc10.AllowDBNull = false
            Me.columnDesc11.AllowDBNull = false
            Me.columnDesc12.AllowDBNull = false
            Me.columnDesc13.AllowDBNull = false
            Me.columnDesc14.AllowDBNull = false
            Me.columnDesc15.AllowDBNull = false
            Me.columnDesc16.AllowDBNull = false
            Me.columnImporAnt1.AllowDBNull = false
            Me.columnImporAnt2.AllowDBNull = false
            Me.columnImporAnt3.AllowDBNull = false
            Me.columnImporAnt4.AllowDBNull = false
            Me.columnImporAnt5.AllowDBNull = false
            Me.columnImporAnt6.AllowDBNull = false
            Me.columnImporAnt7.AllowDBNull = false
            Me.columnImporAnt8.AllowDBNull = false
            Me.columnImporAnt9.AllowDBNull = false
            Me.columnImporAnt10.AllowDBNull = false
            Me.columnImporAnt11.AllowDBNull = false
            Me.columnImporAnt12.AllowDBNull = false
            Me.columnImporAnt13.AllowDBNull = false
            Me.columnImporAnt14.AllowDBNull = false
            Me.columnImporAnt15.AllowDBNull = false
            Me.columnImporAnt16.AllowDBNull = false
            Me.columnFechaStr.AllowDBNull = false
            Me.columnAnyo1.AllowDBNull = false
            Me.columnAnyo2.AllowDBNull = false
            Me.columnDiasAnt1.AllowDBNull = false
            Me.columnDiasAnt2.AllowDBNull = false
            Me.columnDiasAnt3.AllowDBNull = false
            Me.columnDiasAnt4.AllowDBNull = false
            Me.columnDiasAnt5.AllowDBNull = false
            Me.columnDiasAnt6.AllowDBNull = false
            Me.columnDiasAnt7.AllowDBNull = false
            Me.columnDiasAnt8.AllowDBNull = false
            Me.columnDiasAnt9.AllowDBNull = false
            Me.columnDiasAnt10.AllowDBNull = false
            Me.columnDiasAnt11.AllowDBNull = false
            Me.columnDiasAnt12.AllowDBNull = false
            Me.columnDiasAnt13.AllowDBNull = false
            Me.columnDiasAnt14.AllowDBNull = false
            Me.columnDiasAnt15.AllowDBNull = false
            Me.columnDiasAnt16.AllowDBNull = false
        End Sub
        
    End Class
    
End Class
