Option Strict Off
Option Explicit On

Namespace DsDefinicionPacksTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class DefinicionPacksTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "DefinicionPacks"
            tableMapping.ColumnMappings.Add("Codigo", "Codigo")
            tableMapping.ColumnMappings.Add("Descripcion", "Descripcion")
            tableMapping.ColumnMappings.Add("Elementos_Grupo1", "Elementos_Grupo1")
            tableMapping.ColumnMappings.Add("Elementos_Grupo2", "Elementos_Grupo2")
            tableMapping.ColumnMappings.Add("Elementos_Grupo3", "Elementos_Grupo3")
            tableMapping.ColumnMappings.Add("Elementos_Grupo4", "Elementos_Grupo4")
            tableMapping.ColumnMappings.Add("Elementos_Grupo5", "Elementos_Grupo5")
            tableMapping.ColumnMappings.Add("Elementos_Grupo6", "Elementos_Grupo6")
            tableMapping.ColumnMappings.Add("PrecioFijo_SumasPrecio", "PrecioFijo_SumasPrecio")
            tableMapping.ColumnMappings.Add("Tipo_Precio", "Tipo_Precio")
            tableMapping.ColumnMappings.Add("Nombre_Grupo1", "Nombre_Grupo1")
            tableMapping.ColumnMappings.Add("Nombre_Grupo2", "Nombre_Grupo2")
            tableMapping.ColumnMappings.Add("Nombre_Grupo3", "Nombre_Grupo3")
            tableMapping.ColumnMappings.Add("Nombre_Grupo4", "Nombre_Grupo4")
            tableMapping.ColumnMappings.Add("Nombre_Grupo5", "Nombre_Grupo5")
            tableMapping.ColumnMappings.Add("Nombre_Grupo6", "Nombre_Grupo6")
            tableMapping.ColumnMappings.Add("ObligatoriedadUnElem_Grupo1", "ObligatoriedadUnElem_Grupo1")
            tableMapping.ColumnMappings.Add("ObligatoriedadUnElem_Grupo2", "ObligatoriedadUnElem_Grupo2")
            tableMapping.ColumnMappings.Add("ObligatoriedadUnElem_Grupo3", "ObligatoriedadUnElem_Grupo3")
            tableMapping.ColumnMappings.Add("ObligatoriedadUnElem_Grupo4", "ObligatoriedadUnElem_Grupo4")
            tableMapping.ColumnMappings.Add("ObligatoriedadUnElem_Grupo5", "ObligatoriedadUnElem_Grupo5")
            tableMapping.ColumnMappings.Add("ObligatoriedadUnElem_Grupo6", "ObligatoriedadUnElem_Grupo6")
            tableMapping.ColumnMappings.Add("Aplicar_MinMax_PLU_EnVending", "Aplicar_MinMax_PLU_EnVending")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [DefinicionPacks] WHERE (([Codigo] = @Original_Codigo) AND ([Descrip"& _ 
                "cion] = @Original_Descripcion) AND ([Elementos_Grupo1] = @Original_Elementos_Gru"& _ 
                "po1) AND ([Elementos_Grupo2] = @Original_Elementos_Grupo2) AND ([Elementos_Grupo"& _ 
                "3] = @Original_Elementos_Grupo3) AND ([Elementos_Grupo4] = @Original_Elementos_G"& _ 
                "rupo4) AND ([Elementos_Grupo5] = @Original_Elementos_Grupo5) AND ([Elementos_Gru"& _ 
                "po6] = @Original_Elementos_Grupo6) AND ([PrecioFijo_SumasPrecio] = @Original_Prec"& _ 
                "ioFijo_SumasPrecio) AND ([Tipo_Precio] = @Original_Tipo_Precio) AND ([Nombre_Gru"& _ 
                "po1] = @Original_Nombre_Grupo1) AND ([Nombre_Grupo2] = @Original_Nombre_Grupo2) "& _ 
                "AND ([Nombre_Grupo3] = @Original_Nombre_Grupo3) AND ([Nombre_Grupo4] = @Original"& _ 
                "_Nombre_Grupo4) AND ([Nombre_Grupo5] = @Original_Nombre_Grupo5) AND ([Nombre_Gru"& _ 
                "po6] = @Original_Nombre_Grupo6) AND ([ObligatoriedadUnElem_Grupo1] = @Original_Ob"& _ 
                "ligatoriedadUnElem_Grupo1) AND ([ObligatoriedadUnElem_Grupo2] = @Original_Obliga"& _ 
                "toriedadUnElem_Grupo2) AND ([ObligatoriedadUnElem_Grupo3] = @Original_Obligatorie"& _ 
                "dadUnElem_Grupo3) AND ([ObligatoriedadUnElem_Grupo4] = @Original_ObligatoriedadUn"& _ 
                "Elem_Grupo4) AND ([ObligatoriedadUnElem_Grupo5] = @Original_ObligatoriedadUnElem_"& _ 
                "Grupo5) AND ([ObligatoriedadUnElem_Grupo6] = @Original_ObligatoriedadUnElem_Grupo"& _ 
                "6) AND ([Aplicar_MinMax_PLU_EnVending] = @Original_Aplicar_MinMax_PLU_EnVending))"& _ 
                ""
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Elementos_Grupo1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Elementos_Grupo1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Elementos_Grupo2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Elementos_Grupo2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Elementos_Grupo3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Elementos_Grupo3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Elementos_Grupo4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Elementos_Grupo4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Elementos_Grupo5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Elementos_Grupo5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Elementos_Grupo6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Elementos_Grupo6", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PrecioFijo_SumasPrecio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "PrecioFijo_SumasPrecio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Precio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Precio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Grupo1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Grupo1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Grupo2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Grupo2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Grupo3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Grupo3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Grupo4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Grupo4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Grupo5", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Grupo5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Grupo6", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Grupo6", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ObligatoriedadUnElem_Grupo1", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ObligatoriedadUnElem_Grupo1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ObligatoriedadUnElem_Grupo2", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ObligatoriedadUnElem_Grupo2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ObligatoriedadUnElem_Grupo3", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ObligatoriedadUnElem_Grupo3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ObligatoriedadUnElem_Grupo4", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ObligatoriedadUnElem_Grupo4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ObligatoriedadUnElem_Grupo5", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ObligatoriedadUnElem_Grupo5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ObligatoriedadUnElem_Grupo6", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ObligatoriedadUnElem_Grupo6", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Aplicar_MinMax_PLU_EnVending", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Aplicar_MinMax_PLU_EnVending", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [DefinicionPacks] ([Codigo], [Descripcion], [Elementos_Grupo1], [Ele"& _ 
                "mentos_Grupo2], [Elementos_Grupo3], [Elementos_Grupo4], [Elementos_Grupo5], [Ele"& _ 
                "mentos_Grupo6], [PrecioFijo_SumasPrecio], [Tipo_Precio], [Nombre_Grupo1], [Nombr"& _ 
                "e_Grupo2], [Nombre_Grupo3], [Nombre_Grupo4], [Nombre_Grupo5], [Nombre_Grupo6], ["& _ 
                "ObligatoriedadUnElem_Grupo1], [ObligatoriedadUnElem_Grupo2], [ObligatoriedadUnEl"& _ 
                "em_Grupo3], [ObligatoriedadUnElem_Grupo4], [ObligatoriedadUnElem_Grupo5], [Oblig"& _ 
                "atoriedadUnElem_Grupo6], [Aplicar_MinMax_PLU_EnVending]) VALUES (@Codigo, @Desc"& _ 
                "ripcion, @Elementos_Grupo1, @Elementos_Grupo2, @Elementos_Grupo3, @Elementos_Gru"& _ 
                "po4, @Elementos_Grupo5, @Elementos_Grupo6, @PrecioFijo_SumasPrecio, @Tipo_Precio"& _ 
                ", @Nombre_Grupo1, @Nombre_Grupo2, @Nombre_Grupo3, @Nombre_Grupo4, @Nombre_Grupo5"& _ 
                ", @Nombre_Grupo6, @ObligatoriedadUnElem_Grupo1, @ObligatoriedadUnElem_Grupo2, @O"& _ 
                "bligatoriedadUnElem_Grupo3, @ObligatoriedadUnElem_Grupo4, @ObligatoriedadUnElem_G"& _ 
                "rupo5, @ObligatoriedadUnElem_Grupo6, @Aplicar_MinMax_PLU_EnVending);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Codigo, Descripcion, Elementos_Grupo1, Elem"& _ 
                "entos_Grupo2, Elementos_Grupo3, Elementos_Grupo4, Elementos_Grupo5, Elementos_Gr"& _ 
                "upo6, PrecioFijo_SumasPrecio, Tipo_Precio, Nombre_Grupo1, Nombre_Grupo2, Nombre_G"& _ 
                "rupo3, Nombre_Grupo4, Nombre_Grupo5, Nombre_Grupo6, ObligatoriedadUnElem_Grupo1,"& _ 
                " ObligatoriedadUnElem_Grupo2, ObligatoriedadUnElem_Grupo3, ObligatoriedadUnElem_"& _ 
                "Grupo4, ObligatoriedadUnElem_Grupo5, ObligatoriedadUnElem_Grupo6, Aplicar_MinMax"& _ 
                "_PLU_EnVending FROM DefinicionPacks WHERE (Codigo = @Codigo)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Elementos_Grupo1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Elementos_Grupo1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Elementos_Grupo2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Elementos_Grupo2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Elementos_Grupo3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Elementos_Grupo3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Elementos_Grupo4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Elementos_Grupo4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Elementos_Grupo5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Elementos_Grupo5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Elementos_Grupo6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Elementos_Grupo6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PrecioFijo_SumasPrecio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "PrecioFijo_SumasPrecio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Precio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Precio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Grupo1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Grupo1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Grupo2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Grupo2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Grupo3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Grupo3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Grupo4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Grupo4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Grupo5", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Grupo5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Grupo6", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Grupo6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ObligatoriedadUnElem_Grupo1", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ObligatoriedadUnElem_Grupo1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ObligatoriedadUnElem_Grupo2", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ObligatoriedadUnElem_Grupo2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ObligatoriedadUnElem_Grupo3", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ObligatoriedadUnElem_Grupo3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ObligatoriedadUnElem_Grupo4", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ObligatoriedadUnElem_Grupo4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ObligatoriedadUnElem_Grupo5", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ObligatoriedadUnElem_Grupo5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ObligatoriedadUnElem_Grupo6", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ObligatoriedadUnElem_Grupo6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Aplicar_MinMax_PLU_EnVending", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Aplicar_MinMax_PLU_EnVending", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [DefinicionPacks] SET [Codigo] = @Codigo, [Descripcion] = @Descripcion, ["& _ 
                "Elementos_Grupo1] = @Elementos_Grupo1, [Elementos_Grupo2] = @Elementos_Grupo2, ["& _ 
                "Elementos_Grupo3] = @Elementos_Grupo3, [Elementos_Grupo4] = @Elementos_Grupo4, ["& _ 
                "Elementos_Grupo5] = @Elementos_Grupo5, [Elementos_Grupo6] = @Elementos_Grupo6, ["& _ 
                "PrecioFijo_SumasPrecio] = @PrecioFijo_SumasPrecio, [Tipo_Precio] = @Tipo_Precio,"& _ 
                " [Nombre_Grupo1] = @Nombre_Grupo1, [Nombre_Grupo2] = @Nombre_Grupo2, [Nombre_Gru"& _ 
                "po3] = @Nombre_Grupo3, [Nombre_Grupo4] = @Nombre_Grupo4, [Nombre_Grupo5] = @Nomb"& _ 
                "re_Grupo5, [Nombre_Grupo6] = @Nombre_Grupo6, [ObligatoriedadUnElem_Grupo1] = @Oblig"& _ 
                "atoriedadUnElem_Grupo1, [ObligatoriedadUnElem_Grupo2] = @ObligatoriedadUnElem_Gru"& _ 
                "po2, [ObligatoriedadUnElem_Grupo3] = @ObligatoriedadUnElem_Grupo3, [Obligatoriedad"& _ 
                "UnElem_Grupo4] = @ObligatoriedadUnElem_Grupo4, [ObligatoriedadUnElem_Grupo5] = @O"& _ 
                "bligatoriedadUnElem_Grupo5, [ObligatoriedadUnElem_Grupo6] = @ObligatoriedadUnElem"& _ 
                "_Grupo6, [Aplicar_MinMax_PLU_EnVending] = @Aplicar_MinMax_PLU_EnVending WHERE (("& _ 
                "[Codigo] = @Original_Codigo) AND ([Descripcion] = @Original_Descripcion) AND (["& _ 
                "Elementos_Grupo1] = @Original_Elementos_Grupo1) AND ([Elementos_Grupo2] = @Origi"& _ 
                "nal_Elementos_Grupo2) AND ([Elementos_Grupo3] = @Original_Elementos_Grupo3) AND ("& _ 
                "[Elementos_Grupo4] = @Original_Elementos_Grupo4) AND ([Elementos_Grupo5] = @Orig"& _ 
                "inal_Elementos_Grupo5) AND ([Elementos_Grupo6] = @Original_Elementos_Grupo6) AND "& _ 
                "([PrecioFijo_SumasPrecio] = @Original_PrecioFijo_SumasPrecio) AND ([Tipo_Precio]"& _ 
                " = @Original_Tipo_Precio) AND ([Nombre_Grupo1] = @Original_Nombre_Grupo1) AND (["& _ 
                "Nombre_Grupo2] = @Original_Nombre_Grupo2) AND ([Nombre_Grupo3] = @Original_Nombr"& _ 
                "e_Grupo3) AND ([Nombre_Grupo4] = @Original_Nombre_Grupo4) AND ([Nombre_Grupo5] ="& _ 
                " @Original_Nombre_Grupo5) AND ([Nombre_Grupo6] = @Original_Nombre_Grupo6) AND (["& _ 
                "ObligatoriedadUnElem_Grupo1] = @Original_ObligatoriedadUnElem_Grupo1) AND ([Obli"& _ 
                "gatoriedadUnElem_Grupo2] = @Original_ObligatoriedadUnElem_Grupo2) AND ([Obligato"& _ 
                "riedadUnElem_Grupo3] = @Original_ObligatoriedadUnElem_Grupo3) AND ([Obligatoried"& _ 
                "adUnElem_Grupo4] = @Original_ObligatoriedadUnElem_Grupo4) AND ([ObligatoriedadUn"& _ 
                "Elem_Grupo5] = @Original_ObligatoriedadUnElem_Grupo5) AND ([ObligatoriedadUnElem"& _ 
                "_Grupo6] = @Original_ObligatoriedadUnElem_Grupo6) AND ([Aplicar_MinMax_PLU_EnVen"& _ 
                "ding] = @Original_Aplicar_MinMax_PLU_EnVending));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Codigo, Descripci"& _ 
                "on, Elementos_Grupo1, Elementos_Grupo2, Elementos_Grupo3, Elementos_Grupo4, Elem"& _ 
                "entos_Grupo5, Elementos_Grupo6, PrecioFijo_SumasPrecio, Tipo_Precio, Nombre_Grup"& _ 
                "o1, Nombre_Grupo2, Nombre_Grupo3, Nombre_Grupo4, Nombre_Grupo5, Nombre_Grupo6, O"& _ 
                "bligatoriedadUnElem_Grupo1, ObligatoriedadUnElem_Grupo2, ObligatoriedadUnElem_Gr"& _ 
                "upo3, ObligatoriedadUnElem_Grupo4, ObligatoriedadUnElem_Grupo5, ObligatoriedadUn"& _ 
                "Elem_Grupo6, Aplicar_MinMax_PLU_EnVending FROM DefinicionPacks WHERE (Codigo = @C"& _ 
                "odigo)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Elementos_Grupo1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Elementos_Grupo1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Elementos_Grupo2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Elementos_Grupo2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Elementos_Grupo3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Elementos_Grupo3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Elementos_Grupo4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Elementos_Grupo4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Elementos_Grupo5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Elementos_Grupo5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Elementos_Grupo6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Elementos_Grupo6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PrecioFijo_SumasPrecio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "PrecioFijo_SumasPrecio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Precio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Precio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Grupo1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Grupo1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Grupo2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Grupo2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Grupo3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Grupo3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Grupo4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Grupo4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Grupo5", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Grupo5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Grupo6", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Grupo6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ObligatoriedadUnElem_Grupo1", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ObligatoriedadUnElem_Grupo1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ObligatoriedadUnElem_Grupo2", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ObligatoriedadUnElem_Grupo2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ObligatoriedadUnElem_Grupo3", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ObligatoriedadUnElem_Grupo3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ObligatoriedadUnElem_Grupo4", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ObligatoriedadUnElem_Grupo4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ObligatoriedadUnElem_Grupo5", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ObligatoriedadUnElem_Grupo5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ObligatoriedadUnElem_Grupo6", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ObligatoriedadUnElem_Grupo6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Aplicar_MinMax_PLU_EnVending", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Aplicar_MinMax_PLU_EnVending", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Elementos_Grupo1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Elementos_Grupo1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Elementos_Grupo2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Elementos_Grupo2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Elementos_Grupo3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Elementos_Grupo3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Elementos_Grupo4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Elementos_Grupo4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Elementos_Grupo5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Elementos_Grupo5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Elementos_Grupo6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Elementos_Grupo6", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PrecioFijo_SumasPrecio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "PrecioFijo_SumasPrecio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Precio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Precio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Grupo1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Grupo1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Grupo2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Grupo2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Grupo3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Grupo3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Grupo4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Grupo4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Grupo5", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Grupo5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Grupo6", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Grupo6", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ObligatoriedadUnElem_Grupo1", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ObligatoriedadUnElem_Grupo1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ObligatoriedadUnElem_Grupo2", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ObligatoriedadUnElem_Grupo2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ObligatoriedadUnElem_Grupo3", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ObligatoriedadUnElem_Grupo3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ObligatoriedadUnElem_Grupo4", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ObligatoriedadUnElem_Grupo4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ObligatoriedadUnElem_Grupo5", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ObligatoriedadUnElem_Grupo5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ObligatoriedadUnElem_Grupo6", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ObligatoriedadUnElem_Grupo6", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Aplicar_MinMax_PLU_EnVending", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Aplicar_MinMax_PLU_EnVending", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.CapaDatosConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        Codigo, Descripcion, Elementos_Grupo1, Elementos_Grupo2, Elementos"& _ 
                "_Grupo3, Elementos_Grupo4, Elementos_Grupo5, Elementos_Grupo6, PrecioFijo_SumasP"& _ 
                "recio, Tipo_Precio, Nombre_Grupo1, Nombre_Grupo2, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Nombre_Gru"& _ 
                "po3, Nombre_Grupo4, Nombre_Grupo5, Nombre_Grupo6, ObligatoriedadUnElem_Grupo1, O"& _ 
                "bligatoriedadUnElem_Grupo2, ObligatoriedadUnElem_Grupo3, ObligatoriedadUnElem_Gr"& _ 
                "upo4, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         ObligatoriedadUnElem_Grupo5, ObligatoriedadUnElem_"& _ 
                "Grupo6, Aplicar_MinMax_PLU_EnVending"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            DefinicionPa"& _ 
                "cks"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsDefinicionPacks.DefinicionPacksDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As DsDefinicionPacks.DefinicionPacksDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsDefinicionPacks.DefinicionPacksDataTable = New DsDefinicionPacks.DefinicionPacksDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsDefinicionPacks.DefinicionPacksDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsDefinicionPacks) As Integer
            Return Me.Adapter.Update(dataSet, "DefinicionPacks")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_Codigo As Decimal, ByVal Original_Descripcion As String, ByVal Original_Elementos_Grupo1 As Decimal, ByVal Original_Elementos_Grupo2 As Decimal, ByVal Original_Elementos_Grupo3 As Decimal, ByVal Original_Elementos_Grupo4 As Decimal, ByVal Original_Elementos_Grupo5 As Decimal, ByVal Original_Elementos_Grupo6 As Decimal, ByVal Original_PrecioFijo_SumasPrecio As Decimal, ByVal Original_Tipo_Precio As Decimal, ByVal Original_Nombre_Grupo1 As String, ByVal Original_Nombre_Grupo2 As String, ByVal Original_Nombre_Grupo3 As String, ByVal Original_Nombre_Grupo4 As String, ByVal Original_Nombre_Grupo5 As String, ByVal Original_Nombre_Grupo6 As String, ByVal Original_ObligatoriedadUnElem_Grupo1 As Boolean, ByVal Original_ObligatoriedadUnElem_Grupo2 As Boolean, ByVal Original_ObligatoriedadUnElem_Grupo3 As Boolean, ByVal Original_ObligatoriedadUnElem_Grupo4 As Boolean, ByVal Original_ObligatoriedadUnElem_Grupo5 As Boolean, ByVal Original_ObligatoriedadUnElem_Grupo6 As Boolean, ByVal Original_Aplicar_MinMax_PLU_EnVending As Boolean) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Codigo,Decimal)
            If (Original_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Descripcion,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Elementos_Grupo1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Elementos_Grupo2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Elementos_Grupo3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Elementos_Grupo4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Elementos_Grupo5,Decimal)
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Elementos_Grupo6,Decimal)
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_PrecioFijo_SumasPrecio,Decimal)
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Tipo_Precio,Decimal)
            If (Original_Nombre_Grupo1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Grupo1")
            Else
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Nombre_Grupo1,String)
            End If
            If (Original_Nombre_Grupo2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Grupo2")
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_Nombre_Grupo2,String)
            End If
            If (Original_Nombre_Grupo3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Grupo3")
            Else
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Nombre_Grupo3,String)
            End If
            If (Original_Nombre_Grupo4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Grupo4")
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_Nombre_Grupo4,String)
            End If
            If (Original_Nombre_Grupo5 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Grupo5")
            Else
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_Nombre_Grupo5,String)
            End If
            If (Original_Nombre_Grupo6 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Grupo6")
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_Nombre_Grupo6,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_ObligatoriedadUnElem_Grupo1,Boolean)
            Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_ObligatoriedadUnElem_Grupo2,Boolean)
            Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_ObligatoriedadUnElem_Grupo3,Boolean)
            Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_ObligatoriedadUnElem_Grupo4,Boolean)
            Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_ObligatoriedadUnElem_Grupo5,Boolean)
            Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_ObligatoriedadUnElem_Grupo6,Boolean)
            Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_Aplicar_MinMax_PLU_EnVending,Boolean)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal Codigo As Decimal, ByVal Descripcion As String, ByVal Elementos_Grupo1 As Decimal, ByVal Elementos_Grupo2 As Decimal, ByVal Elementos_Grupo3 As Decimal, ByVal Elementos_Grupo4 As Decimal, ByVal Elementos_Grupo5 As Decimal, ByVal Elementos_Grupo6 As Decimal, ByVal PrecioFijo_SumasPrecio As Decimal, ByVal Tipo_Precio As Decimal, ByVal Nombre_Grupo1 As String, ByVal Nombre_Grupo2 As String, ByVal Nombre_Grupo3 As String, ByVal Nombre_Grupo4 As String, ByVal Nombre_Grupo5 As String, ByVal Nombre_Grupo6 As String, ByVal ObligatoriedadUnElem_Grupo1 As Boolean, ByVal ObligatoriedadUnElem_Grupo2 As Boolean, ByVal ObligatoriedadUnElem_Grupo3 As Boolean, ByVal ObligatoriedadUnElem_Grupo4 As Boolean, ByVal ObligatoriedadUnElem_Grupo5 As Boolean, ByVal ObligatoriedadUnElem_Grupo6 As Boolean, ByVal Aplicar_MinMax_PLU_EnVending As Boolean) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Codigo,Decimal)
            If (Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Descripcion,String)
            End If
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(Elementos_Grupo1,Decimal)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(Elementos_Grupo2,Decimal)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(Elementos_Grupo3,Decimal)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(Elementos_Grupo4,Decimal)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(Elementos_Grupo5,Decimal)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(Elementos_Grupo6,Decimal)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(PrecioFijo_SumasPrecio,Decimal)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(Tipo_Precio,Decimal)
            If (Nombre_Grupo1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Grupo1")
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(Nombre_Grupo1,String)
            End If
            If (Nombre_Grupo2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Grupo2")
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(Nombre_Grupo2,String)
            End If
            If (Nombre_Grupo3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Grupo3")
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(Nombre_Grupo3,String)
            End If
            If (Nombre_Grupo4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Grupo4")
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(Nombre_Grupo4,String)
            End If
            If (Nombre_Grupo5 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Grupo5")
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(Nombre_Grupo5,String)
            End If
            If (Nombre_Grupo6 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Grupo6")
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(Nombre_Grupo6,String)
            End If
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(ObligatoriedadUnElem_Grupo1,Boolean)
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(ObligatoriedadUnElem_Grupo2,Boolean)
            Me.Adapter.InsertCommand.Parameters(18).Value = CType(ObligatoriedadUnElem_Grupo3,Boolean)
            Me.Adapter.InsertCommand.Parameters(19).Value = CType(ObligatoriedadUnElem_Grupo4,Boolean)
            Me.Adapter.InsertCommand.Parameters(20).Value = CType(ObligatoriedadUnElem_Grupo5,Boolean)
            Me.Adapter.InsertCommand.Parameters(21).Value = CType(ObligatoriedadUnElem_Grupo6,Boolean)
            Me.Adapter.InsertCommand.Parameters(22).Value = CType(Aplicar_MinMax_PLU_EnVending,Boolean)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal Codigo As Decimal, ByVal Descripcion As String, ByVal Elementos_Grupo1 As Decimal, ByVal Elementos_Grupo2 As Decimal, ByVal Elementos_Grupo3 As Decimal, ByVal Elementos_Grupo4 As Decimal, ByVal Elementos_Grupo5 As Decimal, ByVal Elementos_Grupo6 As Decimal, ByVal PrecioFijo_SumasPrecio As Decimal, ByVal Tipo_Precio As Decimal, ByVal Nombre_Grupo1 As String, ByVal Nombre_Grupo2 As String, ByVal Nombre_Grupo3 As String, ByVal Nombre_Grupo4 As String, ByVal Nombre_Grupo5 As String, ByVal Nombre_Grupo6 As String, ByVal ObligatoriedadUnElem_Grupo1 As Boolean, ByVal ObligatoriedadUnElem_Grupo2 As Boolean, ByVal ObligatoriedadUnElem_Grupo3 As Boolean, ByVal ObligatoriedadUnElem_Grupo4 As Boolean, ByVal ObligatoriedadUnElem_Grupo5 As Boolean, ByVal ObligatoriedadUnElem_Grupo6 As Boolean, ByVal Aplicar_MinMax_PLU_EnVending As Boolean, ByVal Original_Codigo As Decimal, ByVal Original_Descripcion As String, ByVal Original_Elementos_Grupo1 As Decimal, ByVal Original_Elementos_Grupo2 As Decimal, ByVal Original_Elementos_Grupo3 As Decimal, ByVal Original_Elementos_Grupo4 As Decimal, ByVal Original_Elementos_Grupo5 As Decimal, ByVal Original_Elementos_Grupo6 As Decimal, ByVal Original_PrecioFijo_SumasPrecio As Decimal, ByVal Original_Tipo_Precio As Decimal, ByVal Original_Nombre_Grupo1 As String, ByVal Original_Nombre_Grupo2 As String, ByVal Original_Nombre_Grupo3 As String, ByVal Original_Nombre_Grupo4 As String, ByVal Original_Nombre_Grupo5 As String, ByVal Original_Nombre_Grupo6 As String, ByVal Original_ObligatoriedadUnElem_Grupo1 As Boolean, ByVal Original_ObligatoriedadUnElem_Grupo2 As Boolean, ByVal Original_ObligatoriedadUnElem_Grupo3 As Boolean, ByVal Original_ObligatoriedadUnElem_Grupo4 As Boolean, ByVal Original_ObligatoriedadUnElem_Grupo5 As Boolean, ByVal Original_ObligatoriedadUnElem_Grupo6 As Boolean, ByVal Original_Aplicar_MinMax_PLU_EnVending As Boolean) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Codigo,Decimal)
            If (Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Descripcion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Elementos_Grupo1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Elementos_Grupo2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Elementos_Grupo3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Elementos_Grupo4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Elementos_Grupo5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Elementos_Grupo6,Decimal)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(PrecioFijo_SumasPrecio,Decimal)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Tipo_Precio,Decimal)
            If (Nombre_Grupo1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Grupo1")
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Nombre_Grupo1,String)
            End If
            If (Nombre_Grupo2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Grupo2")
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Nombre_Grupo2,String)
            End If
            If (Nombre_Grupo3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Grupo3")
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Nombre_Grupo3,String)
            End If
            If (Nombre_Grupo4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Grupo4")
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Nombre_Grupo4,String)
            End If
            If (Nombre_Grupo5 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Grupo5")
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Nombre_Grupo5,String)
            End If
            If (Nombre_Grupo6 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Grupo6")
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Nombre_Grupo6,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(ObligatoriedadUnElem_Grupo1,Boolean)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(ObligatoriedadUnElem_Grupo2,Boolean)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(ObligatoriedadUnElem_Grupo3,Boolean)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(ObligatoriedadUnElem_Grupo4,Boolean)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(ObligatoriedadUnElem_Grupo5,Boolean)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(ObligatoriedadUnElem_Grupo6,Boolean)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Aplicar_MinMax_PLU_EnVending,Boolean)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_Codigo,Decimal)
            If (Original_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_Descripcion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_Elementos_Grupo1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_Elementos_Grupo2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_Elementos_Grupo3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_Elementos_Grupo4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_Elementos_Grupo5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Original_Elementos_Grupo6,Decimal)
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Original_PrecioFijo_SumasPrecio,Decimal)
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Original_Tipo_Precio,Decimal)
            If (Original_Nombre_Grupo1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Grupo1")
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Original_Nombre_Grupo1,String)
            End If
            If (Original_Nombre_Grupo2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Grupo2")
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Original_Nombre_Grupo2,String)
            End If
            If (Original_Nombre_Grupo3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Grupo3")
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Original_Nombre_Grupo3,String)
            End If
            If (Original_Nombre_Grupo4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Grupo4")
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Original_Nombre_Grupo4,String)
            End If
            If (Original_Nombre_Grupo5 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Grupo5")
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Original_Nombre_Grupo5,String)
            End If
            If (Original_Nombre_Grupo6 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Grupo6")
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Original_Nombre_Grupo6,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Original_ObligatoriedadUnElem_Grupo1,Boolean)
            Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Original_ObligatoriedadUnElem_Grupo2,Boolean)
            Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Original_ObligatoriedadUnElem_Grupo3,Boolean)
            Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Original_ObligatoriedadUnElem_Grupo4,Boolean)
            Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Original_ObligatoriedadUnElem_Grupo5,Boolean)
            Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Original_ObligatoriedadUnElem_Grupo6,Boolean)
            Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Original_Aplicar_MinMax_PLU_EnVending,Boolean)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal Descripcion As String, ByVal Elementos_Grupo1 As Decimal, ByVal Elementos_Grupo2 As Decimal, ByVal Elementos_Grupo3 As Decimal, ByVal Elementos_Grupo4 As Decimal, ByVal Elementos_Grupo5 As Decimal, ByVal Elementos_Grupo6 As Decimal, ByVal PrecioFijo_SumasPrecio As Decimal, ByVal Tipo_Precio As Decimal, ByVal Nombre_Grupo1 As String, ByVal Nombre_Grupo2 As String, ByVal Nombre_Grupo3 As String, ByVal Nombre_Grupo4 As String, ByVal Nombre_Grupo5 As String, ByVal Nombre_Grupo6 As String, ByVal ObligatoriedadUnElem_Grupo1 As Boolean, ByVal ObligatoriedadUnElem_Grupo2 As Boolean, ByVal ObligatoriedadUnElem_Grupo3 As Boolean, ByVal ObligatoriedadUnElem_Grupo4 As Boolean, ByVal ObligatoriedadUnElem_Grupo5 As Boolean, ByVal ObligatoriedadUnElem_Grupo6 As Boolean, ByVal Aplicar_MinMax_PLU_EnVending As Boolean, ByVal Original_Codigo As Decimal, ByVal Original_Descripcion As String, ByVal Original_Elementos_Grupo1 As Decimal, ByVal Original_Elementos_Grupo2 As Decimal, ByVal Original_Elementos_Grupo3 As Decimal, ByVal Original_Elementos_Grupo4 As Decimal, ByVal Original_Elementos_Grupo5 As Decimal, ByVal Original_Elementos_Grupo6 As Decimal, ByVal Original_PrecioFijo_SumasPrecio As Decimal, ByVal Original_Tipo_Precio As Decimal, ByVal Original_Nombre_Grupo1 As String, ByVal Original_Nombre_Grupo2 As String, ByVal Original_Nombre_Grupo3 As String, ByVal Original_Nombre_Grupo4 As String, ByVal Original_Nombre_Grupo5 As String, ByVal Original_Nombre_Grupo6 As String, ByVal Original_ObligatoriedadUnElem_Grupo1 As Boolean, ByVal Original_ObligatoriedadUnElem_Grupo2 As Boolean, ByVal Original_ObligatoriedadUnElem_Grupo3 As Boolean, ByVal Original_ObligatoriedadUnElem_Grupo4 As Boolean, ByVal Original_ObligatoriedadUnElem_Grupo5 As Boolean, ByVal Original_ObligatoriedadUnElem_Grupo6 As Boolean, ByVal Original_Aplicar_MinMax_PLU_EnVending As Boolean) As Integer
            Return Me.Update(Original_Codigo, Descripcion, Elementos_Grupo1, Elementos_Grupo2, Elementos_Grupo3, Elementos_Grupo4, Elementos_Grupo5, Elementos_Grupo6, PrecioFijo_SumasPrecio, Tipo_Precio, Nombre_Grupo1, Nombre_Grupo2, Nombre_Grupo3, Nombre_Grupo4, Nombre_Grupo5, Nombre_Grupo6, ObligatoriedadUnElem_Grupo1, ObligatoriedadUnElem_Grupo2, ObligatoriedadUnElem_Grupo3, ObligatoriedadUnElem_Grupo4, ObligatoriedadUnElem_Grupo5, ObligatoriedadUnElem_Grupo6, Aplicar_MinMax_PLU_EnVending, Original_Codigo, Original_Descripcion, Original_Elementos_Grupo1, Original_Elementos_Grupo2, Original_Elementos_Grupo3, Original_Elementos_Grupo4, Original_Elementos_Grupo5, Original_Elementos_Grupo6, Original_PrecioFijo_SumasPrecio, Original_Tipo_Precio, Original_Nombre_Grupo1, Original_Nombre_Grupo2, Original_Nombre_Grupo3, Original_Nombre_Grupo4, Original_Nombre_Grupo5, Original_Nombre_Grupo6, Original_ObligatoriedadUnElem_Grupo1, Original_ObligatoriedadUnElem_Grupo2, Original_ObligatoriedadUnElem_Grupo3, Original_ObligatoriedadUnElem_Grupo4, Original_ObligatoriedadUnElem_Grupo5, Original_ObligatoriedadUnElem_Grupo6, Original_Aplicar_MinMax_PLU_EnVending)
        End Function
    End Class
    
End Namespace
