<Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
 Global.System.ComponentModel.ToolboxItem(True), _
 Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerDesigner, Microso" & _
    "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a" _
    ), _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapterManager")> _
Partial Public Class SalesTableAdapterManager
    Inherits Global.System.ComponentModel.Component

    Private _updateOrder As SalesUpdateOrderOption
    Private _backupDataSetBeforeUpdate As Boolean
    Private _connection As Global.System.Data.IDbConnection

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
    Public Enum SalesUpdateOrderOption
        InsertUpdateDelete = 0
        UpdateInsertDelete = 1
    End Enum

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
    Partial Private Class OrderRowComparer
        Implements Global.System.Collections.Generic.IComparer(Of Global.System.Data.DataRow)

        Private _relation As Global.System.Data.DataRelation
        Private _childFirst As Integer

    End Class

End Class
