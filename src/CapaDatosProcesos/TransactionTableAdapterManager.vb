'************************************
'**     GESTOR DE TABLAS
'************************************
<System.ComponentModel.DesignerCategoryAttribute("code"), System.ComponentModel.ToolboxItem(True), System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerDesigner, Microsoft.VS" & _
    "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"), System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapterManager")> _
Public Class TransactionTableAdapterManager
  Inherits System.ComponentModel.Component

#Region " Miembros "
  ''' <summary>
  ''' UpdateOrderOption names the order of insert, update and delete statements in a save:
  ''' InsertUpdateDelete is 0, UpdateInsertDelete is 1.
  ''' </summary>
  <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
  Public Enum UpdateOrderOption
    InsertUpdateDelete = 0
    UpdateInsertDelete
  End Enum

  ''' <summary>
  ''' Starts as 0, which is InsertUpdateDelete.
  ''' </summary>
  Private _updateOrder As UpdateOrderOption
  Private _transactionTableAdapter As TransactionTableAdapter
  Private _backupDataSetBeforeUpdate As Boolean
  Private _connection As System.Data.IDbConnection
#End Region


  ''' <summary>
  ''' A DataRow comparer built around one DataRelation and an Integer _childFirst, which start as
  ''' Nothing and 0.
  ''' </summary>
  <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
  Private Class SelfReferenceComparer
    Implements IComparer(Of DataRow)

    Private _relation As DataRelation
    Private _childFirst As Integer
  End Class
End Class
