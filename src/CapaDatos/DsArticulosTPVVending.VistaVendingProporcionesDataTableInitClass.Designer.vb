Option Strict Off
Option Explicit On

Partial Public Class DsArticulosTPVVending
    Inherits Global.System.Data.DataSet
    
    Partial Public Class VistaVendingProporcionesDataTable
        Inherits Global.System.Data.TypedTableBase(Of VistaVendingProporcionesRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnPerfil = New Global.System.Data.DataColumn("Perfil", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfil)
            Me.columnCod_Articulo = New Global.System.Data.DataColumn("Cod_Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Articulo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnPVP1 = New Global.System.Data.DataColumn("PVP1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP1)
            Me.columnPVP2 = New Global.System.Data.DataColumn("PVP2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP2)
            Me.columnPVP3 = New Global.System.Data.DataColumn("PVP3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP3)
            Me.columnPVP4 = New Global.System.Data.DataColumn("PVP4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP4)
            Me.columnPVP5 = New Global.System.Data.DataColumn("PVP5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP5)
            Me.columnDescripcion_Proporcion_2 = New Global.System.Data.DataColumn("Descripcion_Proporcion_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Proporcion_2)
            Me.columnDescripcion_Proporcion_3 = New Global.System.Data.DataColumn("Descripcion_Proporcion_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Proporcion_3)
            Me.columnDescripcion_Proporcion_4 = New Global.System.Data.DataColumn("Descripcion_Proporcion_4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Proporcion_4)
            Me.columnDescripcion_Proporcion_5 = New Global.System.Data.DataColumn("Descripcion_Proporcion_5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Proporcion_5)
            Me.columnDescripcion_Proporcion_6 = New Global.System.Data.DataColumn("Descripcion_Proporcion_6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Proporcion_6)
            Me.columnDescripcion_Proporcion_7 = New Global.System.Data.DataColumn("Descripcion_Proporcion_7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Proporcion_7)
            Me.columnDescripcion_Proporcion_8 = New Global.System.Data.DataColumn("Descripcion_Proporcion_8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Proporcion_8)
            Me.columnDescripcion_Proporcion_9 = New Global.System.Data.DataColumn("Descripcion_Proporcion_9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Proporcion_9)
            Me.columnPVP1_Proporcion_2 = New Global.System.Data.DataColumn("PVP1_Proporcion_2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP1_Proporcion_2)
            Me.columnPVP1_Proporcion_3 = New Global.System.Data.DataColumn("PVP1_Proporcion_3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP1_Proporcion_3)
            Me.columnPVP1_Proporcion_4 = New Global.System.Data.DataColumn("PVP1_Proporcion_4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP1_Proporcion_4)
            Me.columnPVP1_Proporcion_5 = New Global.System.Data.DataColumn("PVP1_Proporcion_5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP1_Proporcion_5)
            Me.columnPVP1_Proporcion_6 = New Global.System.Data.DataColumn("PVP1_Proporcion_6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP1_Proporcion_6)
            Me.columnPVP1_Proporcion_7 = New Global.System.Data.DataColumn("PVP1_Proporcion_7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP1_Proporcion_7)
            Me.columnPVP1_Proporcion_9 = New Global.System.Data.DataColumn("PVP1_Proporcion_9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP1_Proporcion_9)
            Me.columnPVP1_Proporcion_8 = New Global.System.Data.DataColumn("PVP1_Proporcion_8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP1_Proporcion_8)
            Me.columnPVP2_Proporcion_2 = New Global.System.Data.DataColumn("PVP2_Proporcion_2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP2_Proporcion_2)
            Me.columnPVP2_Proporcion_3 = New Global.System.Data.DataColumn("PVP2_Proporcion_3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP2_Proporcion_3)
            Me.columnPVP2_Proporcion_4 = New Global.System.Data.DataColumn("PVP2_Proporcion_4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP2_Proporcion_4)
            Me.columnPVP2_Proporcion_5 = New Global.System.Data.DataColumn("PVP2_Proporcion_5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP2_Proporcion_5)
            Me.columnPVP2_Proporcion_6 = New Global.System.Data.DataColumn("PVP2_Proporcion_6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP2_Proporcion_6)
            Me.columnPVP2_Proporcion_7 = New Global.System.Data.DataColumn("PVP2_Proporcion_7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP2_Proporcion_7)
            Me.columnPVP2_Proporcion_8 = New Global.System.Data.DataColumn("PVP2_Proporcion_8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP2_Proporcion_8)
            Me.columnPVP2_Proporcion_9 = New Global.System.Data.DataColumn("PVP2_Proporcion_9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP2_Proporcion_9)
            Me.columnPVP3_Proporcion_2 = New Global.System.Data.DataColumn("PVP3_Proporcion_2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP3_Proporcion_2)
            Me.columnPVP3_Proporcion_3 = New Global.System.Data.DataColumn("PVP3_Proporcion_3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP3_Proporcion_3)
            Me.columnPVP3_Proporcion_4 = New Global.System.Data.DataColumn("PVP3_Proporcion_4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP3_Proporcion_4)
            Me.columnPVP3_Proporcion_6 = New Global.System.Data.DataColumn("PVP3_Proporcion_6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP3_Proporcion_6)
            Me.columnPVP3_Proporcion_5 = New Global.System.Data.DataColumn("PVP3_Proporcion_5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP3_Proporcion_5)
            Me.columnPVP3_Proporcion_7 = New Global.System.Data.DataColumn("PVP3_Proporcion_7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP3_Proporcion_7)
            Me.columnPVP3_Proporcion_8 = New Global.System.Data.DataColumn("PVP3_Proporcion_8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP3_Proporcion_8)
            Me.columnPVP3_Proporcion_9 = New Global.System.Data.DataColumn("PVP3_Proporcion_9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP3_Proporcion_9)
            Me.columnPVP4_Proporcion_2 = New Global.System.Data.DataColumn("PVP4_Proporcion_2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP4_Proporcion_2)
            Me.columnPVP4_Proporcion_3 = New Global.System.Data.DataColumn("PVP4_Proporcion_3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP4_Proporcion_3)
            Me.columnPVP4_Proporcion_4 = New Global.System.Data.DataColumn("PVP4_Proporcion_4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP4_Proporcion_4)
            Me.columnPVP4_Proporcion_5 = New Global.System.Data.DataColumn("PVP4_Proporcion_5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP4_Proporcion_5)
            Me.columnPVP4_Proporcion_6 = New Global.System.Data.DataColumn("PVP4_Proporcion_6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP4_Proporcion_6)
            Me.columnPVP4_Proporcion_7 = New Global.System.Data.DataColumn("PVP4_Proporcion_7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP4_Proporcion_7)
            Me.columnPVP4_Proporcion_8 = New Global.System.Data.DataColumn("PVP4_Proporcion_8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP4_Proporcion_8)
            Me.columnPVP4_Proporcion_9 = New Global.System.Data.DataColumn("PVP4_Proporcion_9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP4_Proporcion_9)
            Me.columnPVP5_Proporcion_2 = New Global.System.Data.DataColumn("PVP5_Proporcion_2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP5_Proporcion_2)
            Me.columnPVP5_Proporcion_3 = New Global.System.Data.DataColumn("PVP5_Proporcion_3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP5_Proporcion_3)
            Me.columnPVP5_Proporcion_4 = New Global.System.Data.DataColumn("PVP5_Proporcion_4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP5_Proporcion_4)
            Me.columnPVP5_Proporcion_5 = New Global.System.Data.DataColumn("PVP5_Proporcion_5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP5_Proporcion_5)
            Me.columnPVP5_Proporcion_6 = New Global.System.Data.DataColumn("PVP5_Proporcion_6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP5_Proporcion_6)
            Me.columnPVP5_Proporcion_7 = New Global.System.Data.DataColumn("PVP5_Proporcion_7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP5_Proporcion_7)
            Me.columnPVP5_Proporcion_8 = New Global.System.Data.DataColumn("PVP5_Proporcion_8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP5_Proporcion_8)
            Me.columnPVP5_Proporcion_9 = New Global.System.Data.DataColumn("PVP5_Proporcion_9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP5_Proporcion_9)
            Me.columnDescripcion_Proporcion_1 = New Global.System.Data.DataColumn("Descripcion_Proporcion_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Proporcion_1)
            Me.columnActivar_Proporcion_2 = New Global.System.Data.DataColumn("Activar_Proporcion_2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivar_Proporcion_2)
            Me.columnActivar_Proporcion_3 = New Global.System.Data.DataColumn("Activar_Proporcion_3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivar_Proporcion_3)
            Me.columnActivar_Proporcion_4 = New Global.System.Data.DataColumn("Activar_Proporcion_4", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivar_Proporcion_4)
            Me.columnActivar_Proporcion_5 = New Global.System.Data.DataColumn("Activar_Proporcion_5", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivar_Proporcion_5)
            Me.columnActivar_Proporcion_6 = New Global.System.Data.DataColumn("Activar_Proporcion_6", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivar_Proporcion_6)
            Me.columnActivar_Proporcion_7 = New Global.System.Data.DataColumn("Activar_Proporcion_7", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivar_Proporcion_7)
            Me.columnActivar_Proporcion_8 = New Global.System.Data.DataColumn("Activar_Proporcion_8", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivar_Proporcion_8)
            Me.columnActivar_Proporcion_9 = New Global.System.Data.DataColumn("Activar_Proporcion_9", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivar_Proporcion_9)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPerfil, Me.columnCod_Articulo}, true))
            Me.columnPerfil.AllowDBNull = false
            Me.columnCod_Articulo.AllowDBNull = false
            Me.columnDescripcion.AllowDBNull = false
            Me.columnDescripcion.MaxLength = 40
            Me.columnPVP1.AllowDBNull = false
            Me.columnPVP2.AllowDBNull = false
            Me.columnPVP3.AllowDBNull = false
            Me.columnPVP4.AllowDBNull = false
            Me.columnPVP5.AllowDBNull = false
            Me.columnDescripcion_Proporcion_2.AllowDBNull = false
            Me.columnDescripcion_Proporcion_2.MaxLength = 40
            Me.columnDescripcion_Proporcion_3.AllowDBNull = false
            Me.columnDescripcion_Proporcion_3.MaxLength = 40
            Me.columnDescripcion_Proporcion_4.AllowDBNull = false
            Me.columnDescripcion_Proporcion_4.MaxLength = 40
            Me.columnDescripcion_Proporcion_5.AllowDBNull = false
            Me.columnDescripcion_Proporcion_5.MaxLength = 40
            Me.columnDescripcion_Proporcion_6.AllowDBNull = false
            Me.columnDescripcion_Proporcion_6.MaxLength = 40
            Me.columnDescripcion_Proporcion_7.AllowDBNull = false
            Me.columnDescripcion_Proporcion_7.MaxLength = 40
            Me.columnDescripcion_Proporcion_8.AllowDBNull = false
            Me.columnDescripcion_Proporcion_8.MaxLength = 40
            Me.columnDescripcion_Proporcion_9.AllowDBNull = false
            Me.columnDescripcion_Proporcion_9.MaxLength = 40
            Me.columnPVP1_Proporcion_2.AllowDBNull = false
            Me.columnPVP1_Proporcion_3.AllowDBNull = false
            Me.columnPVP1_Proporcion_4.AllowDBNull = false
            Me.columnPVP1_Proporcion_5.AllowDBNull = false
            Me.columnPVP1_Proporcion_6.AllowDBNull = false
            Me.columnPVP1_Proporcion_7.AllowDBNull = false
            Me.columnPVP1_Proporcion_9.AllowDBNull = false
            Me.columnPVP1_Proporcion_8.AllowDBNull = false
            Me.columnPVP2_Proporcion_2.AllowDBNull = false
            Me.columnPVP2_Proporcion_3.AllowDBNull = false
            Me.columnPVP2_Proporcion_4.AllowDBNull = false
            Me.columnPVP2_Proporcion_5.AllowDBNull = false
            Me.columnPVP2_Proporcion_6.AllowDBNull = false
            Me.columnPVP2_Proporcion_7.AllowDBNull = false
            Me.columnPVP2_Proporcion_8.AllowDBNull = false
            Me.columnPVP2_Proporcion_9.AllowDBNull = false
            Me.columnPVP3_Proporcion_2.AllowDBNull = false
            Me.columnPVP3_Proporcion_3.AllowDBNull = false
            Me.columnPVP3_Proporcion_4.AllowDBNull = false
            Me.columnPVP3_Proporcion_6.AllowDBNull = false
            Me.columnPVP3_Proporcion_5.AllowDBNull = false
            Me.columnPVP3_Proporcion_7.AllowDBNull = false
            Me.columnPVP3_Proporcion_8.AllowDBNull = false
            Me.columnPVP3_Proporcion_9.AllowDBNull = false
            Me.columnPVP4_Proporcion_2.AllowDBNull = false
            Me.columnPVP4_Proporcion_3.AllowDBNull = false
            Me.columnPVP4_Proporcion_4.AllowDBNull = false
            Me.columnPVP4_Proporcion_5.AllowDBNull = false
            Me.columnPVP4_Proporcion_6.AllowDBNull = false
            Me.columnPVP4_Proporcion_7.AllowDBNull = false
            Me.columnPVP4_Proporcion_8.AllowDBNull = false
            Me.columnPVP4_Proporcion_9.AllowDBNull = false
            Me.columnPVP5_Proporcion_2.AllowDBNull = false
            Me.columnPVP5_Proporcion_3.AllowDBNull = false
            Me.columnPVP5_Proporcion_4.AllowDBNull = false
            Me.columnPVP5_Proporcion_5.AllowDBNull = false
            Me.columnPVP5_Proporcion_6.AllowDBNull = false
            Me.columnPVP5_Proporcion_7.AllowDBNull = false
            Me.columnPVP5_Proporcion_8.AllowDBNull = false
            Me.columnPVP5_Proporcion_9.AllowDBNull = false
            Me.columnDescripcion_Proporcion_1.AllowDBNull = false
            Me.columnDescripcion_Proporcion_1.MaxLength = 40
            Me.columnActivar_Proporcion_2.AllowDBNull = false
            Me.columnActivar_Proporcion_3.AllowDBNull = false
            Me.columnActivar_Proporcion_4.AllowDBNull = false
            Me.columnActivar_Proporcion_5.AllowDBNull = false
            Me.columnActivar_Proporcion_6.AllowDBNull = false
            Me.columnActivar_Proporcion_7.AllowDBNull = false
            Me.columnActivar_Proporcion_8.AllowDBNull = false
            Me.columnActivar_Proporcion_9.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewVistaVendingProporcionesRow() As VistaVendingProporcionesRow
            Return CType(Me.NewRow,VistaVendingProporcionesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VistaVendingProporcionesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VistaVendingProporcionesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.VistaVendingProporcionesRowChangedEvent) Is Nothing) Then
                RaiseEvent VistaVendingProporcionesRowChanged(Me, New VistaVendingProporcionesRowChangeEvent(CType(e.Row,VistaVendingProporcionesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.VistaVendingProporcionesRowChangingEvent) Is Nothing) Then
                RaiseEvent VistaVendingProporcionesRowChanging(Me, New VistaVendingProporcionesRowChangeEvent(CType(e.Row,VistaVendingProporcionesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.VistaVendingProporcionesRowDeletedEvent) Is Nothing) Then
                RaiseEvent VistaVendingProporcionesRowDeleted(Me, New VistaVendingProporcionesRowChangeEvent(CType(e.Row,VistaVendingProporcionesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.VistaVendingProporcionesRowDeletingEvent) Is Nothing) Then
                RaiseEvent VistaVendingProporcionesRowDeleting(Me, New VistaVendingProporcionesRowChangeEvent(CType(e.Row,VistaVendingProporcionesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveVistaVendingProporcionesRow(ByVal row As VistaVendingProporcionesRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsArticulosTPVVending = New DsArticulosTPVVending()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "VistaVendingProporcionesDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ProporcionesVendingDataTable
        Inherits Global.System.Data.TypedTableBase(Of ProporcionesVendingRow)
        
        Private columnCod_Articulo As Global.System.Data.DataColumn
        
        Private columnNum_Proporcion As Global.System.Data.DataColumn
        
        Private columnDescripcion As Global.System.Data.DataColumn
        
        Private columnPVP1 As Global.System.Data.DataColumn
        
        Private columnPVP2 As Global.System.Data.DataColumn
        
        Private columnPVP3 As Global.System.Data.DataColumn
        
        Private columnPVP4 As Global.System.Data.DataColumn
        
        Private columnPVP5 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ProporcionesVending"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Cod_ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Articulo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Num_ProporcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Proporcion
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event ProporcionesVendingRowChanging As ProporcionesVendingRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event ProporcionesVendingRowChanged As ProporcionesVendingRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event ProporcionesVendingRowDeleting As ProporcionesVendingRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event ProporcionesVendingRowDeleted As ProporcionesVendingRowChangeEventHandler
        
    End Class
    
End Class
