Option Strict Off
Option Explicit On

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(True),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DsInformes"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DsInformes
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class DtNumericoDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtNumericoRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitializeNumericColumns()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnNum1 = New Global.System.Data.DataColumn("Num1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum1)
            Me.columnNum2 = New Global.System.Data.DataColumn("Num2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum2)
            Me.columnNum3 = New Global.System.Data.DataColumn("Num3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum3)
            Me.columnNum4 = New Global.System.Data.DataColumn("Num4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum4)
            Me.columnNum5 = New Global.System.Data.DataColumn("Num5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum5)
            Me.columnNum6 = New Global.System.Data.DataColumn("Num6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum6)
            Me.columnNum7 = New Global.System.Data.DataColumn("Num7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum7)
            Me.columnNum8 = New Global.System.Data.DataColumn("Num8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum8)
            Me.columnNum9 = New Global.System.Data.DataColumn("Num9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum9)
            Me.columnNum10 = New Global.System.Data.DataColumn("Num10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum10)
            Me.columnNum11 = New Global.System.Data.DataColumn("Num11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum11)
            Me.columnNum12 = New Global.System.Data.DataColumn("Num12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum12)
            Me.columnNum13 = New Global.System.Data.DataColumn("Num13", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum13)
            Me.columnNum14 = New Global.System.Data.DataColumn("Num14", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum14)
            Me.columnNum15 = New Global.System.Data.DataColumn("Num15", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum15)
            Me.columnNum16 = New Global.System.Data.DataColumn("Num16", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum16)
            Me.columnNum17 = New Global.System.Data.DataColumn("Num17", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum17)
            Me.columnNum18 = New Global.System.Data.DataColumn("Num18", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum18)
            Me.columnNum19 = New Global.System.Data.DataColumn("Num19", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum19)
            Me.columnNum20 = New Global.System.Data.DataColumn("Num20", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum20)
            Me.columnNum21 = New Global.System.Data.DataColumn("Num21", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum21)
            Me.columnNum22 = New Global.System.Data.DataColumn("Num22", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum22)
            Me.columnNum23 = New Global.System.Data.DataColumn("Num23", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum23)
            Me.columnNum24 = New Global.System.Data.DataColumn("Num24", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum24)
            Me.columnNum25 = New Global.System.Data.DataColumn("Num25", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum25)
            Me.columnNum26 = New Global.System.Data.DataColumn("Num26", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum26)
            Me.columnNum27 = New Global.System.Data.DataColumn("Num27", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum27)
            Me.columnNum28 = New Global.System.Data.DataColumn("Num28", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum28)
            Me.columnNum29 = New Global.System.Data.DataColumn("Num29", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum29)
            Me.columnNum30 = New Global.System.Data.DataColumn("Num30", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum30)
            Me.columnNum31 = New Global.System.Data.DataColumn("Num31", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum31)
            Me.columnNum32 = New Global.System.Data.DataColumn("Num32", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum32)
            Me.columnNum33 = New Global.System.Data.DataColumn("Num33", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum33)
            Me.columnNum34 = New Global.System.Data.DataColumn("Num34", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum34)
            Me.columnNum35 = New Global.System.Data.DataColumn("Num35", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum35)
            Me.columnNum36 = New Global.System.Data.DataColumn("Num36", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum36)
            Me.columnNum37 = New Global.System.Data.DataColumn("Num37", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum37)
            Me.columnNum38 = New Global.System.Data.DataColumn("Num38", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum38)
            Me.columnNum39 = New Global.System.Data.DataColumn("Num39", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum39)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class DtNumerico1DataTable
        Inherits Global.System.Data.TypedTableBase(Of DtNumerico1Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitializeNumeric1Columns()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnNum1 = New Global.System.Data.DataColumn("Num1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum1)
            Me.columnNum2 = New Global.System.Data.DataColumn("Num2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum2)
            Me.columnNum3 = New Global.System.Data.DataColumn("Num3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum3)
            Me.columnNum4 = New Global.System.Data.DataColumn("Num4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum4)
            Me.columnNum5 = New Global.System.Data.DataColumn("Num5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum5)
            Me.columnNum6 = New Global.System.Data.DataColumn("Num6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum6)
            Me.columnNum7 = New Global.System.Data.DataColumn("Num7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum7)
            Me.columnNum8 = New Global.System.Data.DataColumn("Num8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum8)
            Me.columnNum9 = New Global.System.Data.DataColumn("Num9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum9)
            Me.columnNum10 = New Global.System.Data.DataColumn("Num10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum10)
            Me.columnNum11 = New Global.System.Data.DataColumn("Num11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum11)
            Me.columnNum12 = New Global.System.Data.DataColumn("Num12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum12)
            Me.columnNum13 = New Global.System.Data.DataColumn("Num13", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum13)
            Me.columnNum14 = New Global.System.Data.DataColumn("Num14", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum14)
            Me.columnNum15 = New Global.System.Data.DataColumn("Num15", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum15)
            Me.columnNum16 = New Global.System.Data.DataColumn("Num16", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum16)
            Me.columnNum17 = New Global.System.Data.DataColumn("Num17", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum17)
            Me.columnNum18 = New Global.System.Data.DataColumn("Num18", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum18)
            Me.columnNum19 = New Global.System.Data.DataColumn("Num19", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum19)
            Me.columnNum20 = New Global.System.Data.DataColumn("Num20", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum20)
            Me.columnNum21 = New Global.System.Data.DataColumn("Num21", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum21)
            Me.columnNum22 = New Global.System.Data.DataColumn("Num22", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum22)
            Me.columnNum23 = New Global.System.Data.DataColumn("Num23", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum23)
            Me.columnNum24 = New Global.System.Data.DataColumn("Num24", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum24)
            Me.columnNum25 = New Global.System.Data.DataColumn("Num25", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum25)
            Me.columnNum26 = New Global.System.Data.DataColumn("Num26", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum26)
            Me.columnNum27 = New Global.System.Data.DataColumn("Num27", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum27)
            Me.columnNum28 = New Global.System.Data.DataColumn("Num28", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum28)
            Me.columnNum29 = New Global.System.Data.DataColumn("Num29", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum29)
            Me.columnNum30 = New Global.System.Data.DataColumn("Num30", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum30)
            Me.columnNUm31 = New Global.System.Data.DataColumn("Num31", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.columnNUm31.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "NUm31")
            Me.columnNUm31.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "NUm31Column")
            Me.columnNUm31.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnNUm31")
            Me.columnNUm31.ExtendedProperties.Add("Generator_UserColumnName", "Num31")
            MyBase.Columns.Add(Me.columnNUm31)
            Me.columnNum32 = New Global.System.Data.DataColumn("Num32", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum32)
            Me.columnNum33 = New Global.System.Data.DataColumn("Num33", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum33)
            Me.columnNum34 = New Global.System.Data.DataColumn("Num34", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum34)
            Me.columnNum35 = New Global.System.Data.DataColumn("Num35", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum35)
            Me.columnNum36 = New Global.System.Data.DataColumn("Num36", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum36)
            Me.columnNum37 = New Global.System.Data.DataColumn("Num37", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum37)
            Me.columnNum38 = New Global.System.Data.DataColumn("Num38", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum38)
            Me.columnNum39 = New Global.System.Data.DataColumn("Num39", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum39)
            Me.columnNum40 = New Global.System.Data.DataColumn("Num40", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum40)
            Me.columnNum41 = New Global.System.Data.DataColumn("Num41", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum41)
            Me.columnNum42 = New Global.System.Data.DataColumn("Num42", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum42)
            Me.columnNum43 = New Global.System.Data.DataColumn("Num43", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum43)
            Me.columnNum44 = New Global.System.Data.DataColumn("Num44", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum44)
            Me.columnNum45 = New Global.System.Data.DataColumn("Num45", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum45)
            Me.columnNum46 = New Global.System.Data.DataColumn("Num46", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum46)
            Me.columnNum47 = New Global.System.Data.DataColumn("Num47", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum47)
            Me.columnNum48 = New Global.System.Data.DataColumn("Num48", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum48)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DtAbonosLineasRow
        Inherits Global.System.Data.DataRow
        
    End Class
    
End Class
