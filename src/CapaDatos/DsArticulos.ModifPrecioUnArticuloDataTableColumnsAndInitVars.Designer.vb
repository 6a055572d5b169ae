Option Strict Off
Option Explicit On

Partial Public Class DsArticulos
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ModifPrecioUnArticuloDataTable
        Inherits Global.System.Data.TypedTableBase(Of ModifPrecioUnArticuloRow)

        Private columnPerfil As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnPVP1 As Global.System.Data.DataColumn

        Private columnPVP2 As Global.System.Data.DataColumn

        Private columnPVP3 As Global.System.Data.DataColumn

        Private columnPVP4 As Global.System.Data.DataColumn

        Private columnPVP5 As Global.System.Data.DataColumn

        Private columnPVP1_Proporcion_2 As Global.System.Data.DataColumn

        Private columnPVP1_Proporcion_3 As Global.System.Data.DataColumn

        Private columnPVP1_Proporcion_4 As Global.System.Data.DataColumn

        Private columnPVP1_Proporcion_5 As Global.System.Data.DataColumn

        Private columnPVP1_Proporcion_6 As Global.System.Data.DataColumn

        Private columnPVP1_Proporcion_7 As Global.System.Data.DataColumn

        Private columnPVP1_Proporcion_8 As Global.System.Data.DataColumn

        Private columnPVP1_Proporcion_9 As Global.System.Data.DataColumn

        Private columnPVP2_Proporcion_2 As Global.System.Data.DataColumn

        Private columnPVP2_Proporcion_3 As Global.System.Data.DataColumn

        Private columnPVP2_Proporcion_4 As Global.System.Data.DataColumn

        Private columnPVP2_Proporcion_5 As Global.System.Data.DataColumn

        Private columnPVP2_Proporcion_6 As Global.System.Data.DataColumn

        Private columnPVP2_Proporcion_7 As Global.System.Data.DataColumn

        Private columnPVP2_Proporcion_8 As Global.System.Data.DataColumn

        Private columnPVP2_Proporcion_9 As Global.System.Data.DataColumn

        Private columnPVP3_Proporcion_2 As Global.System.Data.DataColumn

        Private columnPVP3_Proporcion_3 As Global.System.Data.DataColumn

        Private columnPVP3_Proporcion_4 As Global.System.Data.DataColumn

        Private columnPVP3_Proporcion_5 As Global.System.Data.DataColumn

        Private columnPVP3_Proporcion_6 As Global.System.Data.DataColumn

        Private columnPVP3_Proporcion_7 As Global.System.Data.DataColumn

        Private columnPVP3_Proporcion_8 As Global.System.Data.DataColumn

        Private columnPVP3_Proporcion_9 As Global.System.Data.DataColumn

        Private columnPVP4_Proporcion_2 As Global.System.Data.DataColumn

        Private columnPVP4_Proporcion_3 As Global.System.Data.DataColumn

        Private columnPVP4_Proporcion_4 As Global.System.Data.DataColumn

        Private columnPVP4_Proporcion_5 As Global.System.Data.DataColumn

        Private columnPVP4_Proporcion_6 As Global.System.Data.DataColumn

        Private columnPVP4_Proporcion_7 As Global.System.Data.DataColumn

        Private columnPVP4_Proporcion_8 As Global.System.Data.DataColumn

        Private columnPVP4_Proporcion_9 As Global.System.Data.DataColumn

        Private columnPVP5_Proporcion_2 As Global.System.Data.DataColumn

        Private columnPVP5_Proporcion_3 As Global.System.Data.DataColumn

        Private columnPVP5_Proporcion_4 As Global.System.Data.DataColumn

        Private columnPVP5_Proporcion_5 As Global.System.Data.DataColumn

        Private columnPVP5_Proporcion_6 As Global.System.Data.DataColumn

        Private columnPVP5_Proporcion_7 As Global.System.Data.DataColumn

        Private columnPVP5_Proporcion_8 As Global.System.Data.DataColumn

        Private columnPVP5_Proporcion_9 As Global.System.Data.DataColumn

        Private columnPrecio_Base_Combinado_1 As Global.System.Data.DataColumn

        Private columnPrecio_Base_Combinado_2 As Global.System.Data.DataColumn

        Private columnPrecio_Base_Combinado_3 As Global.System.Data.DataColumn

        Private columnPrecio_Base_Combinado_4 As Global.System.Data.DataColumn

        Private columnPrecio_Base_Combinado_5 As Global.System.Data.DataColumn

        Private columnPrecio_Aux_Combinado_1 As Global.System.Data.DataColumn

        Private columnPrecio_Aux_Combinado_2 As Global.System.Data.DataColumn

        Private columnPrecio_Aux_Combinado_3 As Global.System.Data.DataColumn

        Private columnPrecio_Aux_Combinado_4 As Global.System.Data.DataColumn

        Private columnPrecio_Aux_Combinado_5 As Global.System.Data.DataColumn

        Private columnDto1 As Global.System.Data.DataColumn

        Private columnDto2 As Global.System.Data.DataColumn

        Private columnDto3 As Global.System.Data.DataColumn

        Private columnDto4 As Global.System.Data.DataColumn

        Private columnDto5 As Global.System.Data.DataColumn

        Private columnArticulo As Global.System.Data.DataColumn

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Event ModifPrecioUnArticuloRowDeleting As ModifPrecioUnArticuloRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Event ModifPrecioUnArticuloRowDeleted As ModifPrecioUnArticuloRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Overloads Sub AddModifPrecioUnArticuloRow(ByVal row As ModifPrecioUnArticuloRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Overloads Function AddModifPrecioUnArticuloRow( _
                    ByVal Perfil As Decimal, _
                    ByVal Descripcion As String, _
                    ByVal PVP1 As Decimal, _
                    ByVal PVP2 As Decimal, _
                    ByVal PVP3 As Decimal, _
                    ByVal PVP4 As Decimal, _
                    ByVal PVP5 As Decimal, _
                    ByVal PVP1_Proporcion_2 As Decimal, _
                    ByVal PVP1_Proporcion_3 As Decimal, _
                    ByVal PVP1_Proporcion_4 As Decimal, _
                    ByVal PVP1_Proporcion_5 As Decimal, _
                    ByVal PVP1_Proporcion_6 As Decimal, _
                    ByVal PVP1_Proporcion_7 As Decimal, _
                    ByVal PVP1_Proporcion_8 As Decimal, _
                    ByVal PVP1_Proporcion_9 As Decimal, _
                    ByVal PVP2_Proporcion_2 As Decimal, _
                    ByVal PVP2_Proporcion_3 As Decimal, _
                    ByVal PVP2_Proporcion_4 As Decimal, _
                    ByVal PVP2_Proporcion_5 As Decimal, _
                    ByVal PVP2_Proporcion_6 As Decimal, _
                    ByVal PVP2_Proporcion_7 As Decimal, _
                    ByVal PVP2_Proporcion_8 As Decimal, _
                    ByVal PVP2_Proporcion_9 As Decimal, _
                    ByVal PVP3_Proporcion_2 As Decimal, _
                    ByVal PVP3_Proporcion_3 As Decimal, _
                    ByVal PVP3_Proporcion_4 As Decimal, _
                    ByVal PVP3_Proporcion_5 As Decimal, _
                    ByVal PVP3_Proporcion_6 As Decimal, _
                    ByVal PVP3_Proporcion_7 As Decimal, _
                    ByVal PVP3_Proporcion_8 As Decimal, _
                    ByVal PVP3_Proporcion_9 As Decimal, _
                    ByVal PVP4_Proporcion_2 As Decimal, _
                    ByVal PVP4_Proporcion_3 As Decimal, _
                    ByVal PVP4_Proporcion_4 As Decimal, _
                    ByVal PVP4_Proporcion_5 As Decimal, _
                    ByVal PVP4_Proporcion_6 As Decimal, _
                    ByVal PVP4_Proporcion_7 As Decimal, _
                    ByVal PVP4_Proporcion_8 As Decimal, _
                    ByVal PVP4_Proporcion_9 As Decimal, _
                    ByVal PVP5_Proporcion_2 As Decimal, _
                    ByVal PVP5_Proporcion_3 As Decimal, _
                    ByVal PVP5_Proporcion_4 As Decimal, _
                    ByVal PVP5_Proporcion_5 As Decimal, _
                    ByVal PVP5_Proporcion_6 As Decimal, _
                    ByVal PVP5_Proporcion_7 As Decimal, _
                    ByVal PVP5_Proporcion_8 As Decimal, _
                    ByVal PVP5_Proporcion_9 As Decimal, _
                    ByVal Precio_Base_Combinado_1 As Decimal, _
                    ByVal Precio_Base_Combinado_2 As Decimal, _
                    ByVal Precio_Base_Combinado_3 As Decimal, _
                    ByVal Precio_Base_Combinado_4 As Decimal, _
                    ByVal Precio_Base_Combinado_5 As Decimal, _
                    ByVal Precio_Aux_Combinado_1 As Decimal, _
                    ByVal Precio_Aux_Combinado_2 As Decimal, _
                    ByVal Precio_Aux_Combinado_3 As Decimal, _
                    ByVal Precio_Aux_Combinado_4 As Decimal, _
                    ByVal Precio_Aux_Combinado_5 As Decimal, _
                    ByVal Dto1 As Decimal, _
                    ByVal Dto2 As Decimal, _
                    ByVal Dto3 As Decimal, _
                    ByVal Dto4 As Decimal, _
                    ByVal Dto5 As Decimal, _
                    ByVal Articulo As Decimal) As ModifPrecioUnArticuloRow
            Dim rowModifPrecioUnArticuloRow As ModifPrecioUnArticuloRow = CType(Me.NewRow, ModifPrecioUnArticuloRow)
            Dim columnValuesArray() As Object = New Object() {Perfil, Descripcion, PVP1, PVP2, PVP3, PVP4, PVP5, PVP1_Proporcion_2, PVP1_Proporcion_3, PVP1_Proporcion_4, PVP1_Proporcion_5, PVP1_Proporcion_6, PVP1_Proporcion_7, PVP1_Proporcion_8, PVP1_Proporcion_9, PVP2_Proporcion_2, PVP2_Proporcion_3, PVP2_Proporcion_4, PVP2_Proporcion_5, PVP2_Proporcion_6, PVP2_Proporcion_7, _
            PVP2_Proporcion_8, PVP2_Proporcion_9, PVP3_Proporcion_2, PVP3_Proporcion_3, PVP3_Proporcion_4, PVP3_Proporcion_5, PVP3_Proporcion_6, PVP3_Proporcion_7, PVP3_Proporcion_8, PVP3_Proporcion_9, PVP4_Proporcion_2, PVP4_Proporcion_3, PVP4_Proporcion_4, PVP4_Proporcion_5, PVP4_Proporcion_6, PVP4_Proporcion_7, PVP4_Proporcion_8, PVP4_Proporcion_9, PVP5_Proporcion_2, PVP5_Proporcion_3, _
            PVP5_Proporcion_4, PVP5_Proporcion_5, PVP5_Proporcion_6, PVP5_Proporcion_7, PVP5_Proporcion_8, PVP5_Proporcion_9, Precio_Base_Combinado_1, Precio_Base_Combinado_2, Precio_Base_Combinado_3, Precio_Base_Combinado_4, Precio_Base_Combinado_5, Precio_Aux_Combinado_1, Precio_Aux_Combinado_2, Precio_Aux_Combinado_3, Precio_Aux_Combinado_4, Precio_Aux_Combinado_5, Dto1, Dto2, _
            Dto3, Dto4, Dto5, Articulo}
            rowModifPrecioUnArticuloRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowModifPrecioUnArticuloRow)
            Return rowModifPrecioUnArticuloRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ModifPrecioUnArticuloDataTable = CType(MyBase.Clone, ModifPrecioUnArticuloDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ModifPrecioUnArticuloDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Friend Sub InitVars()
            Me.columnPerfil = MyBase.Columns("Perfil")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnPVP1 = MyBase.Columns("PVP1")
            Me.columnPVP2 = MyBase.Columns("PVP2")
            Me.columnPVP3 = MyBase.Columns("PVP3")
            Me.columnPVP4 = MyBase.Columns("PVP4")
            Me.columnPVP5 = MyBase.Columns("PVP5")
            Me.columnPVP1_Proporcion_2 = MyBase.Columns("PVP1_Proporcion_2")
            Me.columnPVP1_Proporcion_3 = MyBase.Columns("PVP1_Proporcion_3")
            Me.columnPVP1_Proporcion_4 = MyBase.Columns("PVP1_Proporcion_4")
            Me.columnPVP1_Proporcion_5 = MyBase.Columns("PVP1_Proporcion_5")
            Me.columnPVP1_Proporcion_6 = MyBase.Columns("PVP1_Proporcion_6")
            Me.columnPVP1_Proporcion_7 = MyBase.Columns("PVP1_Proporcion_7")
            Me.columnPVP1_Proporcion_8 = MyBase.Columns("PVP1_Proporcion_8")
            Me.columnPVP1_Proporcion_9 = MyBase.Columns("PVP1_Proporcion_9")
            Me.columnPVP2_Proporcion_2 = MyBase.Columns("PVP2_Proporcion_2")
            Me.columnPVP2_Proporcion_3 = MyBase.Columns("PVP2_Proporcion_3")
            Me.columnPVP2_Proporcion_4 = MyBase.Columns("PVP2_Proporcion_4")
            Me.columnPVP2_Proporcion_5 = MyBase.Columns("PVP2_Proporcion_5")
            Me.columnPVP2_Proporcion_6 = MyBase.Columns("PVP2_Proporcion_6")
            Me.columnPVP2_Proporcion_7 = MyBase.Columns("PVP2_Proporcion_7")
            Me.columnPVP2_Proporcion_8 = MyBase.Columns("PVP2_Proporcion_8")
            Me.columnPVP2_Proporcion_9 = MyBase.Columns("PVP2_Proporcion_9")
            Me.columnPVP3_Proporcion_2 = MyBase.Columns("PVP3_Proporcion_2")
            Me.columnPVP3_Proporcion_3 = MyBase.Columns("PVP3_Proporcion_3")
            Me.columnPVP3_Proporcion_4 = MyBase.Columns("PVP3_Proporcion_4")
            Me.columnPVP3_Proporcion_5 = MyBase.Columns("PVP3_Proporcion_5")
            Me.columnPVP3_Proporcion_6 = MyBase.Columns("PVP3_Proporcion_6")
            Me.columnPVP3_Proporcion_7 = MyBase.Columns("PVP3_Proporcion_7")
            Me.columnPVP3_Proporcion_8 = MyBase.Columns("PVP3_Proporcion_8")
            Me.columnPVP3_Proporcion_9 = MyBase.Columns("PVP3_Proporcion_9")
            Me.columnPVP4_Proporcion_2 = MyBase.Columns("PVP4_Proporcion_2")
            Me.columnPVP4_Proporcion_3 = MyBase.Columns("PVP4_Proporcion_3")
            Me.columnPVP4_Proporcion_4 = MyBase.Columns("PVP4_Proporcion_4")
            Me.columnPVP4_Proporcion_5 = MyBase.Columns("PVP4_Proporcion_5")
            Me.columnPVP4_Proporcion_6 = MyBase.Columns("PVP4_Proporcion_6")
            Me.columnPVP4_Proporcion_7 = MyBase.Columns("PVP4_Proporcion_7")
            Me.columnPVP4_Proporcion_8 = MyBase.Columns("PVP4_Proporcion_8")
            Me.columnPVP4_Proporcion_9 = MyBase.Columns("PVP4_Proporcion_9")
            Me.columnPVP5_Proporcion_2 = MyBase.Columns("PVP5_Proporcion_2")
            Me.columnPVP5_Proporcion_3 = MyBase.Columns("PVP5_Proporcion_3")
            Me.columnPVP5_Proporcion_4 = MyBase.Columns("PVP5_Proporcion_4")
            Me.columnPVP5_Proporcion_5 = MyBase.Columns("PVP5_Proporcion_5")
            Me.columnPVP5_Proporcion_6 = MyBase.Columns("PVP5_Proporcion_6")
            Me.columnPVP5_Proporcion_7 = MyBase.Columns("PVP5_Proporcion_7")
            Me.columnPVP5_Proporcion_8 = MyBase.Columns("PVP5_Proporcion_8")
            Me.columnPVP5_Proporcion_9 = MyBase.Columns("PVP5_Proporcion_9")
            Me.columnPrecio_Base_Combinado_1 = MyBase.Columns("Precio_Base_Combinado_1")
            Me.columnPrecio_Base_Combinado_2 = MyBase.Columns("Precio_Base_Combinado_2")
            Me.columnPrecio_Base_Combinado_3 = MyBase.Columns("Precio_Base_Combinado_3")
            Me.columnPrecio_Base_Combinado_4 = MyBase.Columns("Precio_Base_Combinado_4")
            Me.columnPrecio_Base_Combinado_5 = MyBase.Columns("Precio_Base_Combinado_5")
            Me.columnPrecio_Aux_Combinado_1 = MyBase.Columns("Precio_Aux_Combinado_1")
            Me.columnPrecio_Aux_Combinado_2 = MyBase.Columns("Precio_Aux_Combinado_2")
            Me.columnPrecio_Aux_Combinado_3 = MyBase.Columns("Precio_Aux_Combinado_3")
            Me.columnPrecio_Aux_Combinado_4 = MyBase.Columns("Precio_Aux_Combinado_4")
            Me.columnPrecio_Aux_Combinado_5 = MyBase.Columns("Precio_Aux_Combinado_5")
            Me.columnDto1 = MyBase.Columns("Dto1")
            Me.columnDto2 = MyBase.Columns("Dto2")
            Me.columnDto3 = MyBase.Columns("Dto3")
            Me.columnDto4 = MyBase.Columns("Dto4")
            Me.columnDto5 = MyBase.Columns("Dto5")
            Me.columnArticulo = MyBase.Columns("Articulo")
        End Sub

    End Class

End Class
