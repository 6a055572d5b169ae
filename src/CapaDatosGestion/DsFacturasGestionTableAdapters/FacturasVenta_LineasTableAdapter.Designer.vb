Option Strict Off
Option Explicit On

Namespace DsFacturasGestionTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class FacturasVenta_LineasTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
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
        Private ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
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
            tableMapping.DataSetTable = "FacturasVenta_Lineas"
            tableMapping.ColumnMappings.Add("Serie", "Serie")
            tableMapping.ColumnMappings.Add("Num_Factura", "Num_Factura")
            tableMapping.ColumnMappings.Add("Linea", "Linea")
            tableMapping.ColumnMappings.Add("Serie_Albaran", "Serie_Albaran")
            tableMapping.ColumnMappings.Add("Num_Albaran", "Num_Albaran")
            tableMapping.ColumnMappings.Add("Fecha_Albaran", "Fecha_Albaran")
            tableMapping.ColumnMappings.Add("Total_Bases", "Total_Bases")
            tableMapping.ColumnMappings.Add("Total_Ivas", "Total_Ivas")
            tableMapping.ColumnMappings.Add("Total_Recargos", "Total_Recargos")
            tableMapping.ColumnMappings.Add("Total_Punto_Verde", "Total_Punto_Verde")
            tableMapping.ColumnMappings.Add("Total", "Total")
            tableMapping.ColumnMappings.Add("Base1", "Base1")
            tableMapping.ColumnMappings.Add("Base2", "Base2")
            tableMapping.ColumnMappings.Add("Base3", "Base3")
            tableMapping.ColumnMappings.Add("Base4", "Base4")
            tableMapping.ColumnMappings.Add("Base5", "Base5")
            tableMapping.ColumnMappings.Add("Porcen_Iva1", "Porcen_Iva1")
            tableMapping.ColumnMappings.Add("Porcen_Iva2", "Porcen_Iva2")
            tableMapping.ColumnMappings.Add("Porcen_Iva3", "Porcen_Iva3")
            tableMapping.ColumnMappings.Add("Porcen_Iva4", "Porcen_Iva4")
            tableMapping.ColumnMappings.Add("Porcen_Iva5", "Porcen_Iva5")
            tableMapping.ColumnMappings.Add("Impor_Iva1", "Impor_Iva1")
            tableMapping.ColumnMappings.Add("Impor_Iva2", "Impor_Iva2")
            tableMapping.ColumnMappings.Add("Impor_Iva3", "Impor_Iva3")
            tableMapping.ColumnMappings.Add("Impor_Iva4", "Impor_Iva4")
            tableMapping.ColumnMappings.Add("Impor_Iva5", "Impor_Iva5")
            tableMapping.ColumnMappings.Add("Porcen_Rec1", "Porcen_Rec1")
            tableMapping.ColumnMappings.Add("Porcen_Rec2", "Porcen_Rec2")
            tableMapping.ColumnMappings.Add("Porcen_Rec3", "Porcen_Rec3")
            tableMapping.ColumnMappings.Add("Porcen_Rec4", "Porcen_Rec4")
            tableMapping.ColumnMappings.Add("Porcen_Rec5", "Porcen_Rec5")
            tableMapping.ColumnMappings.Add("Impor_Rec1", "Impor_Rec1")
            tableMapping.ColumnMappings.Add("Impor_Rec2", "Impor_Rec2")
            tableMapping.ColumnMappings.Add("Impor_Rec3", "Impor_Rec3")
            tableMapping.ColumnMappings.Add("Impor_Rec4", "Impor_Rec4")
            tableMapping.ColumnMappings.Add("Impor_Rec5", "Impor_Rec5")
            tableMapping.ColumnMappings.Add("Total_1", "Total_1")
            tableMapping.ColumnMappings.Add("Total_2", "Total_2")
            tableMapping.ColumnMappings.Add("Total_3", "Total_3")
            tableMapping.ColumnMappings.Add("Total_4", "Total_4")
            tableMapping.ColumnMappings.Add("Total_5", "Total_5")
            tableMapping.ColumnMappings.Add("Referencia_Albaran", "Referencia_Albaran")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [FacturasVenta_Lineas] WHERE (([Serie] = @Original_Serie) AND ([Num_"& _ 
                "Factura] = @Original_Num_Factura) AND ([Linea] = @Original_Linea) AND ([Serie_Al"& _ 
                "baran] = @Original_Serie_Albaran) AND ([Num_Albaran] = @Original_Num_Albaran) AN"& _ 
                "D ([Fecha_Albaran] = @Original_Fecha_Albaran) AND ([Total_Bases] = @Original_Tot"& _ 
                "al_Bases) AND ([Total_Ivas] = @Original_Total_Ivas) AND ([Total_Recargos] = @Ori"& _ 
                "ginal_Total_Recargos) AND ([Total_Punto_Verde] = @Original_Total_Punto_Verde) AN"& _ 
                "D ([Total] = @Original_Total) AND ([Base1] = @Original_Base1) AND ([Base2] = @Or"& _ 
                "iginal_Base2) AND ([Base3] = @Original_Base3) AND ([Base4] = @Original_Base4) AN"& _ 
                "D ([Base5] = @Original_Base5) AND ([Porcen_Iva1] = @Original_Porcen_Iva1) AND (["& _ 
                "Porcen_Iva2] = @Original_Porcen_Iva2) AND ([Porcen_Iva3] = @Original_Porcen_Iva3"& _ 
                ") AND ([Porcen_Iva4] = @Original_Porcen_Iva4) AND ([Porcen_Iva5] = @Original_Por"& _ 
                "cen_Iva5) AND ([Impor_Iva1] = @Original_Impor_Iva1) AND ([Impor_Iva2] = @Origina"& _ 
                "l_Impor_Iva2) AND ([Impor_Iva3] = @Original_Impor_Iva3) AND ([Impor_Iva4] = @Ori"& _ 
                "ginal_Impor_Iva4) AND ([Impor_Iva5] = @Original_Impor_Iva5) AND ([Porcen_Rec1] ="& _ 
                " @Original_Porcen_Rec1) AND ([Porcen_Rec2] = @Original_Porcen_Rec2) AND ([Porcen"& _ 
                "_Rec3] = @Original_Porcen_Rec3) AND ([Porcen_Rec4] = @Original_Porcen_Rec4) AND "& _ 
                "([Porcen_Rec5] = @Original_Porcen_Rec5) AND ([Impor_Rec1] = @Original_Impor_Rec1"& _ 
                ") AND ([Impor_Rec2] = @Original_Impor_Rec2) AND ([Impor_Rec3] = @Original_Impor_"& _ 
                "Rec3) AND ([Impor_Rec4] = @Original_Impor_Rec4) AND ([Impor_Rec5] = @Original_Im"& _ 
                "por_Rec5) AND ([Total_1] = @Original_Total_1) AND ([Total_2] = @Original_Total_2"& _ 
                ") AND ([Total_3] = @Original_Total_3) AND ([Total_4] = @Original_Total_4) AND (["& _ 
                "Total_5] = @Original_Total_5) AND ([Referencia_Albaran] = @Original_Referencia_A"& _ 
                "lbaran))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Serie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Factura", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Num_Factura", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Serie_Albaran", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie_Albaran", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Albaran", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Num_Albaran", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Albaran", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Albaran", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_Bases", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Bases", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_Ivas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Ivas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_Recargos", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Recargos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_Punto_Verde", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Punto_Verde", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Base1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Base1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Base2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Base2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Base3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Base3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Base4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Base4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Base5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Base5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Porcen_Iva1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Iva1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Porcen_Iva2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Iva2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Porcen_Iva3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Iva3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Porcen_Iva4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Iva4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Porcen_Iva5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Iva5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Impor_Iva1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Impor_Iva1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Impor_Iva2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Impor_Iva2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Impor_Iva3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Impor_Iva3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Impor_Iva4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Impor_Iva4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Impor_Iva5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Impor_Iva5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Porcen_Rec1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Rec1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Porcen_Rec2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Rec2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Porcen_Rec3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Rec3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Porcen_Rec4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Rec4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Porcen_Rec5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Rec5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Impor_Rec1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Impor_Rec1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Impor_Rec2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Impor_Rec2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Impor_Rec3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Impor_Rec3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Impor_Rec4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Impor_Rec4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Impor_Rec5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Impor_Rec5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Referencia_Albaran", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Referencia_Albaran", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [FacturasVenta_Lineas] ([Serie], [Num_Factura], [Linea], [Serie_Alba"& _ 
                "ran], [Num_Albaran], [Fecha_Albaran], [Total_Bases], [Total_Ivas], [Total_Rec"& _ 
                "argos], [Total_Punto_Verde], [Total], [Base1], [Base2], [Base3], [Base4], [Base5"& _ 
                "], [Porcen_Iva1], [Porcen_Iva2], [Porcen_Iva3], [Porcen_Iva4], [Porcen_Iva5], [I"& _ 
                "mpor_Iva1], [Impor_Iva2], [Impor_Iva3], [Impor_Iva4], [Impor_Iva5], [Porcen_Rec1"& _ 
                "], [Porcen_Rec2], [Porcen_Rec3], [Porcen_Rec4], [Porcen_Rec5], [Impor_Rec1], [Im"& _ 
                "por_Rec2], [Impor_Rec3], [Impor_Rec4], [Impor_Rec5], [Total_1], [Total_2], [Tota"& _ 
                "l_3], [Total_4], [Total_5], [Referencia_Albaran]) VALUES (@Serie, @Num_Factura, "& _ 
                "@Linea, @Serie_Albaran, @Num_Albaran, @Fecha_Albaran, @Total_Bases, @Total_Ivas,"& _ 
                " @Total_Recargos, @Total_Punto_Verde, @Total, @Base1, @Base2, @Base3, @Base4, @B"& _ 
                "ase5, @Porcen_Iva1, @Porcen_Iva2, @Porcen_Iva3, @Porcen_Iva4, @Porcen_Iva5, @Imp"& _ 
                "or_Iva1, @Impor_Iva2, @Impor_Iva3, @Impor_Iva4, @Impor_Iva5, @Porcen_Rec1, @Porc"& _ 
                "en_Rec2, @Porcen_Rec3, @Porcen_Rec4, @Porcen_Rec5, @Impor_Rec1, @Impor_Rec2, @Im"& _ 
                "por_Rec3, @Impor_Rec4, @Impor_Rec5, @Total_1, @Total_2, @Total_3, @Total_4, @Tot"& _ 
                "al_5, @Referencia_Albaran);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Serie, Num_Factura, Linea, Serie_Albaran, Num_Albara"& _ 
                "n, Fecha_Albaran, Total_Bases, Total_Ivas, Total_Recargos, Total_Punto_Verde, To"& _ 
                "tal, Base1, Base2, Base3, Base4, Base5, Porcen_Iva1, Porcen_Iva2, Porcen_Iva3, P"& _ 
                "orcen_Iva4, Porcen_Iva5, Impor_Iva1, Impor_Iva2, Impor_Iva3, Impor_Iva4, Impor_I"& _ 
                "va5, Porcen_Rec1, Porcen_Rec2, Porcen_Rec3, Porcen_Rec4, Porcen_Rec5, Impor_Rec1"& _ 
                ", Impor_Rec2, Impor_Rec3, Impor_Rec4, Impor_Rec5, Total_1, Total_2, Total_3, Tot"& _ 
                "al_4, Total_5, Referencia_Albaran FROM FacturasVenta_Lineas WHERE (Linea = @Line"& _ 
                "a) AND (Num_Factura = @Num_Factura) AND (Serie = @Serie)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Serie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Factura", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Num_Factura", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Serie_Albaran", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie_Albaran", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Albaran", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Num_Albaran", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Albaran", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Albaran", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_Bases", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Bases", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_Ivas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Ivas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_Recargos", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Recargos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_Punto_Verde", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Punto_Verde", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Base1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Base1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Base2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Base2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Base3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Base3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Base4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Base4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Base5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Base5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Porcen_Iva1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Iva1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Porcen_Iva2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Iva2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Porcen_Iva3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Iva3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Porcen_Iva4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Iva4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Porcen_Iva5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Iva5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Impor_Iva1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Impor_Iva1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Impor_Iva2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Impor_Iva2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Impor_Iva3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Impor_Iva3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Impor_Iva4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Impor_Iva4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Impor_Iva5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Impor_Iva5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Porcen_Rec1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Rec1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Porcen_Rec2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Rec2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Porcen_Rec3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Rec3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Porcen_Rec4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Rec4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Porcen_Rec5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Rec5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Impor_Rec1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Impor_Rec1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Impor_Rec2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Impor_Rec2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Impor_Rec3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Impor_Rec3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Impor_Rec4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Impor_Rec4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Impor_Rec5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Impor_Rec5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Referencia_Albaran", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Referencia_Albaran", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [FacturasVenta_Lineas] SET [Serie] = @Serie, [Num_Factura] = @Num_Factura,"& _ 
                " [Linea] = @Linea, [Serie_Albaran] = @Serie_Albaran, [Num_Albaran] = @Num_Albara"& _ 
                "n, [Fecha_Albaran] = @Fecha_Albaran, [Total_Bases] = @Total_Bases, [Total_Ivas] "& _ 
                "= @Total_Ivas, [Total_Recargos] = @Total_Recargos, [Total_Punto_Verde] = @Total_"& _ 
                "Punto_Verde, [Total] = @Total, [Base1] = @Base1, [Base2] = @Base2, [Base3] = @Ba"& _ 
                "se3, [Base4] = @Base4, [Base5] = @Base5, [Porcen_Iva1] = @Porcen_Iva1, [Porcen_I"& _ 
                "va2] = @Porcen_Iva2, [Porcen_Iva3] = @Porcen_Iva3, [Porcen_Iva4] = @Porcen_Iva4,"& _ 
                " [Porcen_Iva5] = @Porcen_Iva5, [Impor_Iva1] = @Impor_Iva1, [Impor_Iva2] = @Impor"& _ 
                "_Iva2, [Impor_Iva3] = @Impor_Iva3, [Impor_Iva4] = @Impor_Iva4, [Impor_Iva5] = @Im"& _ 
                "por_Iva5, [Porcen_Rec1] = @Porcen_Rec1, [Porcen_Rec2] = @Porcen_Rec2, [Porcen_Re"& _ 
                "c3] = @Porcen_Rec3, [Porcen_Rec4] = @Porcen_Rec4, [Porcen_Rec5] = @Porcen_Rec5, "& _ 
                "[Impor_Rec1] = @Impor_Rec1, [Impor_Rec2] = @Impor_Rec2, [Impor_Rec3] = @Impor_Re"& _ 
                "c3, [Impor_Rec4] = @Impor_Rec4, [Impor_Rec5] = @Impor_Rec5, [Total_1] = @Total_1,"& _ 
                " [Total_2] = @Total_2, [Total_3] = @Total_3, [Total_4] = @Total_4, [Total_5] = @T"& _ 
                "otal_5, [Referencia_Albaran] = @Referencia_Albaran WHERE (([Serie] = @Original_Se"& _ 
                "rie) AND ([Num_Factura] = @Original_Num_Factura) AND ([Linea] = @Original_Linea)"& _ 
                " AND ([Serie_Albaran] = @Original_Serie_Albaran) AND ([Num_Albaran] = @Original"& _ 
                "_Num_Albaran) AND ([Fecha_Albaran] = @Original_Fecha_Albaran) AND ([Total_Bases]"& _ 
                " = @Original_Total_Bases) AND ([Total_Ivas] = @Original_Total_Ivas) AND ([Total_"& _ 
                "Recargos] = @Original_Total_Recargos) AND ([Total_Punto_Verde] = @Original_Total"& _ 
                "_Punto_Verde) AND ([Total] = @Original_Total) AND ([Base1] = @Original_Base1) AN"& _ 
                "D ([Base2] = @Original_Base2) AND ([Base3] = @Original_Base3) AND ([Base4] = @Or"& _ 
                "iginal_Base4) AND ([Base5] = @Original_Base5) AND ([Porcen_Iva1] = @Original_Por"& _ 
                "cen_Iva1) AND ([Porcen_Iva2] = @Original_Porcen_Iva2) AND ([Porcen_Iva3] = @Orig"& _ 
                "inal_Porcen_Iva3) AND ([Porcen_Iva4] = @Original_Porcen_Iva4) AND ([Porcen_Iva5]"& _ 
                " = @Original_Porcen_Iva5) AND ([Impor_Iva1] = @Original_Impor_Iva1) AND ([Impor_"& _ 
                "Iva2] = @Original_Impor_Iva2) AND ([Impor_Iva3] = @Original_Impor_Iva3) AND ([Im"& _ 
                "por_Iva4] = @Original_Impor_Iva4) AND ([Impor_Iva5] = @Original_Impor_Iva5) AND "& _ 
                "([Porcen_Rec1] = @Original_Porcen_Rec1) AND ([Porcen_Rec2] = @Original_Porcen_Re"& _ 
                "c2) AND ([Porcen_Rec3] = @Original_Porcen_Rec3) AND ([Porcen_Rec4] = @Original_P"& _ 
                "orcen_Rec4) AND ([Porcen_Rec5] = @Original_Porcen_Rec5) AND ([Impor_Rec1] = @Ori"& _ 
                "ginal_Impor_Rec1) AND ([Impor_Rec2] = @Original_Impor_Rec2) AND ([Impor_Rec3] = "& _ 
                "@Original_Impor_Rec3) AND ([Impor_Rec4] = @Original_Impor_Rec4) AND ([Impor_Rec5"& _ 
                "] = @Original_Impor_Rec5) AND ([Total_1] = @Original_Total_1) AND ([Total_2] = @"& _ 
                "Original_Total_2) AND ([Total_3] = @Original_Total_3) AND ([Total_4] = @Original"& _ 
                "_Total_4) AND ([Total_5] = @Original_Total_5) AND ([Referencia_Albaran] = @Origi"& _ 
                "nal_Referencia_Albaran));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Serie, Num_Factura, Linea, Serie_Albaran, Num_Albara"& _ 
                "n, Fecha_Albaran, Total_Bases, Total_Ivas, Total_Recargos, Total_Punto_Verde, To"& _ 
                "tal, Base1, Base2, Base3, Base4, Base5, Porcen_Iva1, Porcen_Iva2, Porcen_Iva3, P"& _ 
                "orcen_Iva4, Porcen_Iva5, Impor_Iva1, Impor_Iva2, Impor_Iva3, Impor_Iva4, Impor_I"& _ 
                "va5, Porcen_Rec1, Porcen_Rec2, Porcen_Rec3, Porcen_Rec4, Porcen_Rec5, Impor_Rec1"& _ 
                ", Impor_Rec2, Impor_Rec3, Impor_Rec4, Impor_Rec5, Total_1, Total_2, Total_3, Tot"& _ 
                "al_4, Total_5, Referencia_Albaran FROM FacturasVenta_Lineas WHERE (Linea = @Line"& _ 
                "a) AND (Num_Factura = @Num_Factura) AND (Serie = @Serie)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Serie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Factura", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Num_Factura", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Serie_Albaran", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie_Albaran", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Albaran", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Num_Albaran", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Albaran", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Albaran", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_Bases", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Bases", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_Ivas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Ivas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_Recargos", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Recargos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_Punto_Verde", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Punto_Verde", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Base1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Base1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Base2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Base2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Base3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Base3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Base4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Base4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Base5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Base5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Porcen_Iva1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Iva1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Porcen_Iva2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Iva2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Porcen_Iva3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Iva3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Porcen_Iva4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Iva4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Porcen_Iva5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Iva5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Impor_Iva1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Impor_Iva1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Impor_Iva2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Impor_Iva2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Impor_Iva3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Impor_Iva3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Impor_Iva4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Impor_Iva4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Impor_Iva5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Impor_Iva5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Porcen_Rec1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Rec1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Porcen_Rec2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Rec2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Porcen_Rec3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Rec3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Porcen_Rec4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Rec4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Porcen_Rec5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Rec5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Impor_Rec1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Impor_Rec1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Impor_Rec2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Impor_Rec2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Impor_Rec3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Impor_Rec3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Impor_Rec4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Impor_Rec4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Impor_Rec5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Impor_Rec5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Referencia_Albaran", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Referencia_Albaran", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Serie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Factura", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Num_Factura", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Serie_Albaran", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie_Albaran", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Albaran", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Num_Albaran", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Albaran", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Albaran", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_Bases", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Bases", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_Ivas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Ivas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_Recargos", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Recargos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_Punto_Verde", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Punto_Verde", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Base1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Base1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Base2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Base2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Base3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Base3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Base4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Base4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Base5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Base5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Porcen_Iva1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Iva1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Porcen_Iva2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Iva2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Porcen_Iva3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Iva3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Porcen_Iva4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Iva4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Porcen_Iva5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Iva5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Impor_Iva1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Impor_Iva1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Impor_Iva2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Impor_Iva2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Impor_Iva3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Impor_Iva3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Impor_Iva4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Impor_Iva4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Impor_Iva5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Impor_Iva5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Porcen_Rec1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Rec1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Porcen_Rec2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Rec2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Porcen_Rec3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Rec3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Porcen_Rec4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Rec4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Porcen_Rec5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Rec5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Impor_Rec1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Impor_Rec1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Impor_Rec2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Impor_Rec2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Impor_Rec3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Impor_Rec3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Impor_Rec4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Impor_Rec4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Impor_Rec5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Impor_Rec5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Referencia_Albaran", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Referencia_Albaran", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.CapaDatos_GestionConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        Serie, Num_Factura, Linea, Serie_Albaran, Num_Albaran, Fecha_A"& _ 
                "lbaran, Total_Bases, Total_Ivas, Total_Recargos, Total_Punto_Verde, Total, Base1"& _ 
                ", Base2, Base3, Base4, Base5, Porcen_Iva1, Porcen_Iva2, Porcen_Iva3, Porcen_Iva4"& _ 
                ", Porcen_Iva5, Impor_Iva1, Impor_Iva2, Impor_Iva3, Impor_Iva4, Impor_Iva5, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                 "& _ 
                "    Porcen_Rec1, Porcen_Rec2, Porcen_Rec3, Porcen_Rec4, Porcen_Rec5, Impor_R"& _ 
                "ec1, Impor_Rec2, Impor_Rec3, Impor_Rec4, Impor_Rec5, Total_1, Total_2, Total_3, "& _ 
                "Total_4, Total_5, Referencia_Albaran"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM           FacturasVenta_Lineas"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsFacturasGestion.FacturasVenta_LineasDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsFacturasGestion.FacturasVenta_LineasDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsFacturasGestion.FacturasVenta_LineasDataTable = New DsFacturasGestion.FacturasVenta_LineasDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsFacturasGestion.FacturasVenta_LineasDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsFacturasGestion) As Integer
            Return Me.Adapter.Update(dataSet, "FacturasVenta_Lineas")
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
        Public Overloads Overridable Function Delete( _
                    ByVal Original_Serie As String,  _
                    ByVal Original_Num_Factura As Decimal,  _
                    ByVal Original_Linea As Decimal,  _
                    ByVal Original_Serie_Albaran As String,  _
                    ByVal Original_Num_Albaran As Decimal,  _
                    ByVal Original_Fecha_Albaran As Date,  _
                    ByVal Original_Total_Bases As Decimal,  _
                    ByVal Original_Total_Ivas As Decimal,  _
                    ByVal Original_Total_Recargos As Decimal,  _
                    ByVal Original_Total_Punto_Verde As Decimal,  _
                    ByVal Original_Total As Decimal,  _
                    ByVal Original_Base1 As Decimal,  _
                    ByVal Original_Base2 As Decimal,  _
                    ByVal Original_Base3 As Decimal,  _
                    ByVal Original_Base4 As Decimal,  _
                    ByVal Original_Base5 As Decimal,  _
                    ByVal Original_Porcen_Iva1 As Decimal,  _
                    ByVal Original_Porcen_Iva2 As Decimal,  _
                    ByVal Original_Porcen_Iva3 As Decimal,  _
                    ByVal Original_Porcen_Iva4 As Decimal,  _
                    ByVal Original_Porcen_Iva5 As Decimal,  _
                    ByVal Original_Impor_Iva1 As Decimal,  _
                    ByVal Original_Impor_Iva2 As Decimal,  _
                    ByVal Original_Impor_Iva3 As Decimal,  _
                    ByVal Original_Impor_Iva4 As Decimal,  _
                    ByVal Original_Impor_Iva5 As Decimal,  _
                    ByVal Original_Porcen_Rec1 As Decimal,  _
                    ByVal Original_Porcen_Rec2 As Decimal,  _
                    ByVal Original_Porcen_Rec3 As Decimal,  _
                    ByVal Original_Porcen_Rec4 As Decimal,  _
                    ByVal Original_Porcen_Rec5 As Decimal,  _
                    ByVal Original_Impor_Rec1 As Decimal,  _
                    ByVal Original_Impor_Rec2 As Decimal,  _
                    ByVal Original_Impor_Rec3 As Decimal,  _
                    ByVal Original_Impor_Rec4 As Decimal,  _
                    ByVal Original_Impor_Rec5 As Decimal,  _
                    ByVal Original_Total_1 As Decimal,  _
                    ByVal Original_Total_2 As Decimal,  _
                    ByVal Original_Total_3 As Decimal,  _
                    ByVal Original_Total_4 As Decimal,  _
                    ByVal Original_Total_5 As Decimal,  _
                    ByVal Original_Referencia_Albaran As String) As Integer
            If (Original_Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Serie")
            Else
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Serie,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Num_Factura,Decimal)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Linea,Decimal)
            If (Original_Serie_Albaran Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Serie_Albaran")
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Serie_Albaran,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Num_Albaran,Decimal)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Fecha_Albaran,Date)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Total_Bases,Decimal)
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Total_Ivas,Decimal)
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Total_Recargos,Decimal)
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Total_Punto_Verde,Decimal)
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Total,Decimal)
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_Base1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Base2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_Base3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_Base4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_Base5,Decimal)
            Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_Porcen_Iva1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_Porcen_Iva2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_Porcen_Iva3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_Porcen_Iva4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_Porcen_Iva5,Decimal)
            Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_Impor_Iva1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_Impor_Iva2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Original_Impor_Iva3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_Impor_Iva4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(25).Value = CType(Original_Impor_Iva5,Decimal)
            Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_Porcen_Rec1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(27).Value = CType(Original_Porcen_Rec2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(28).Value = CType(Original_Porcen_Rec3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(29).Value = CType(Original_Porcen_Rec4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(30).Value = CType(Original_Porcen_Rec5,Decimal)
            Me.Adapter.DeleteCommand.Parameters(31).Value = CType(Original_Impor_Rec1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(32).Value = CType(Original_Impor_Rec2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(33).Value = CType(Original_Impor_Rec3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(34).Value = CType(Original_Impor_Rec4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(35).Value = CType(Original_Impor_Rec5,Decimal)
            Me.Adapter.DeleteCommand.Parameters(36).Value = CType(Original_Total_1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(37).Value = CType(Original_Total_2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(38).Value = CType(Original_Total_3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(39).Value = CType(Original_Total_4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(40).Value = CType(Original_Total_5,Decimal)
            If (Original_Referencia_Albaran Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Referencia_Albaran")
            Else
                Me.Adapter.DeleteCommand.Parameters(41).Value = CType(Original_Referencia_Albaran,String)
            End If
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
        Public Overloads Overridable Function Insert( _
                    ByVal Serie As String,  _
                    ByVal Num_Factura As Decimal,  _
                    ByVal Linea As Decimal,  _
                    ByVal Serie_Albaran As String,  _
                    ByVal Num_Albaran As Decimal,  _
                    ByVal Fecha_Albaran As Date,  _
                    ByVal Total_Bases As Decimal,  _
                    ByVal Total_Ivas As Decimal,  _
                    ByVal Total_Recargos As Decimal,  _
                    ByVal Total_Punto_Verde As Decimal,  _
                    ByVal Total As Decimal,  _
                    ByVal Base1 As Decimal,  _
                    ByVal Base2 As Decimal,  _
                    ByVal Base3 As Decimal,  _
                    ByVal Base4 As Decimal,  _
                    ByVal Base5 As Decimal,  _
                    ByVal Porcen_Iva1 As Decimal,  _
                    ByVal Porcen_Iva2 As Decimal,  _
                    ByVal Porcen_Iva3 As Decimal,  _
                    ByVal Porcen_Iva4 As Decimal,  _
                    ByVal Porcen_Iva5 As Decimal,  _
                    ByVal Impor_Iva1 As Decimal,  _
                    ByVal Impor_Iva2 As Decimal,  _
                    ByVal Impor_Iva3 As Decimal,  _
                    ByVal Impor_Iva4 As Decimal,  _
                    ByVal Impor_Iva5 As Decimal,  _
                    ByVal Porcen_Rec1 As Decimal,  _
                    ByVal Porcen_Rec2 As Decimal,  _
                    ByVal Porcen_Rec3 As Decimal,  _
                    ByVal Porcen_Rec4 As Decimal,  _
                    ByVal Porcen_Rec5 As Decimal,  _
                    ByVal Impor_Rec1 As Decimal,  _
                    ByVal Impor_Rec2 As Decimal,  _
                    ByVal Impor_Rec3 As Decimal,  _
                    ByVal Impor_Rec4 As Decimal,  _
                    ByVal Impor_Rec5 As Decimal,  _
                    ByVal Total_1 As Decimal,  _
                    ByVal Total_2 As Decimal,  _
                    ByVal Total_3 As Decimal,  _
                    ByVal Total_4 As Decimal,  _
                    ByVal Total_5 As Decimal,  _
                    ByVal Referencia_Albaran As String) As Integer
            If (Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Serie")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(Serie,String)
            End If
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(Num_Factura,Decimal)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(Linea,Decimal)
            If (Serie_Albaran Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Serie_Albaran")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Serie_Albaran,String)
            End If
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(Num_Albaran,Decimal)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(Fecha_Albaran,Date)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(Total_Bases,Decimal)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(Total_Ivas,Decimal)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(Total_Recargos,Decimal)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(Total_Punto_Verde,Decimal)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(Total,Decimal)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(Base1,Decimal)
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(Base2,Decimal)
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(Base3,Decimal)
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(Base4,Decimal)
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(Base5,Decimal)
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(Porcen_Iva1,Decimal)
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(Porcen_Iva2,Decimal)
            Me.Adapter.InsertCommand.Parameters(18).Value = CType(Porcen_Iva3,Decimal)
            Me.Adapter.InsertCommand.Parameters(19).Value = CType(Porcen_Iva4,Decimal)
            Me.Adapter.InsertCommand.Parameters(20).Value = CType(Porcen_Iva5,Decimal)
            Me.Adapter.InsertCommand.Parameters(21).Value = CType(Impor_Iva1,Decimal)
            Me.Adapter.InsertCommand.Parameters(22).Value = CType(Impor_Iva2,Decimal)
            Me.Adapter.InsertCommand.Parameters(23).Value = CType(Impor_Iva3,Decimal)
            Me.Adapter.InsertCommand.Parameters(24).Value = CType(Impor_Iva4,Decimal)
            Me.Adapter.InsertCommand.Parameters(25).Value = CType(Impor_Iva5,Decimal)
            Me.Adapter.InsertCommand.Parameters(26).Value = CType(Porcen_Rec1,Decimal)
            Me.Adapter.InsertCommand.Parameters(27).Value = CType(Porcen_Rec2,Decimal)
            Me.Adapter.InsertCommand.Parameters(28).Value = CType(Porcen_Rec3,Decimal)
            Me.Adapter.InsertCommand.Parameters(29).Value = CType(Porcen_Rec4,Decimal)
            Me.Adapter.InsertCommand.Parameters(30).Value = CType(Porcen_Rec5,Decimal)
            Me.Adapter.InsertCommand.Parameters(31).Value = CType(Impor_Rec1,Decimal)
            Me.Adapter.InsertCommand.Parameters(32).Value = CType(Impor_Rec2,Decimal)
            Me.Adapter.InsertCommand.Parameters(33).Value = CType(Impor_Rec3,Decimal)
            Me.Adapter.InsertCommand.Parameters(34).Value = CType(Impor_Rec4,Decimal)
            Me.Adapter.InsertCommand.Parameters(35).Value = CType(Impor_Rec5,Decimal)
            Me.Adapter.InsertCommand.Parameters(36).Value = CType(Total_1,Decimal)
            Me.Adapter.InsertCommand.Parameters(37).Value = CType(Total_2,Decimal)
            Me.Adapter.InsertCommand.Parameters(38).Value = CType(Total_3,Decimal)
            Me.Adapter.InsertCommand.Parameters(39).Value = CType(Total_4,Decimal)
            Me.Adapter.InsertCommand.Parameters(40).Value = CType(Total_5,Decimal)
            If (Referencia_Albaran Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Referencia_Albaran")
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(Referencia_Albaran,String)
            End If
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
        Public Overloads Overridable Function Update( _
                    ByVal Serie As String,  _
                    ByVal Num_Factura As Decimal,  _
                    ByVal Linea As Decimal,  _
                    ByVal Serie_Albaran As String,  _
                    ByVal Num_Albaran As Decimal,  _
                    ByVal Fecha_Albaran As Date,  _
                    ByVal Total_Bases As Decimal,  _
                    ByVal Total_Ivas As Decimal,  _
                    ByVal Total_Recargos As Decimal,  _
                    ByVal Total_Punto_Verde As Decimal,  _
                    ByVal Total As Decimal,  _
                    ByVal Base1 As Decimal,  _
                    ByVal Base2 As Decimal,  _
                    ByVal Base3 As Decimal,  _
                    ByVal Base4 As Decimal,  _
                    ByVal Base5 As Decimal,  _
                    ByVal Porcen_Iva1 As Decimal,  _
                    ByVal Porcen_Iva2 As Decimal,  _
                    ByVal Porcen_Iva3 As Decimal,  _
                    ByVal Porcen_Iva4 As Decimal,  _
                    ByVal Porcen_Iva5 As Decimal,  _
                    ByVal Impor_Iva1 As Decimal,  _
                    ByVal Impor_Iva2 As Decimal,  _
                    ByVal Impor_Iva3 As Decimal,  _
                    ByVal Impor_Iva4 As Decimal,  _
                    ByVal Impor_Iva5 As Decimal,  _
                    ByVal Porcen_Rec1 As Decimal,  _
                    ByVal Porcen_Rec2 As Decimal,  _
                    ByVal Porcen_Rec3 As Decimal,  _
                    ByVal Porcen_Rec4 As Decimal,  _
                    ByVal Porcen_Rec5 As Decimal,  _
                    ByVal Impor_Rec1 As Decimal,  _
                    ByVal Impor_Rec2 As Decimal,  _
                    ByVal Impor_Rec3 As Decimal,  _
                    ByVal Impor_Rec4 As Decimal,  _
                    ByVal Impor_Rec5 As Decimal,  _
                    ByVal Total_1 As Decimal,  _
                    ByVal Total_2 As Decimal,  _
                    ByVal Total_3 As Decimal,  _
                    ByVal Total_4 As Decimal,  _
                    ByVal Total_5 As Decimal,  _
                    ByVal Referencia_Albaran As String,  _
                    ByVal Original_Serie As String,  _
                    ByVal Original_Num_Factura As Decimal,  _
                    ByVal Original_Linea As Decimal,  _
                    ByVal Original_Serie_Albaran As String,  _
                    ByVal Original_Num_Albaran As Decimal,  _
                    ByVal Original_Fecha_Albaran As Date,  _
                    ByVal Original_Total_Bases As Decimal,  _
                    ByVal Original_Total_Ivas As Decimal,  _
                    ByVal Original_Total_Recargos As Decimal,  _
                    ByVal Original_Total_Punto_Verde As Decimal,  _
                    ByVal Original_Total As Decimal,  _
                    ByVal Original_Base1 As Decimal,  _
                    ByVal Original_Base2 As Decimal,  _
                    ByVal Original_Base3 As Decimal,  _
                    ByVal Original_Base4 As Decimal,  _
                    ByVal Original_Base5 As Decimal,  _
                    ByVal Original_Porcen_Iva1 As Decimal,  _
                    ByVal Original_Porcen_Iva2 As Decimal,  _
                    ByVal Original_Porcen_Iva3 As Decimal,  _
                    ByVal Original_Porcen_Iva4 As Decimal,  _
                    ByVal Original_Porcen_Iva5 As Decimal,  _
                    ByVal Original_Impor_Iva1 As Decimal,  _
                    ByVal Original_Impor_Iva2 As Decimal,  _
                    ByVal Original_Impor_Iva3 As Decimal,  _
                    ByVal Original_Impor_Iva4 As Decimal,  _
                    ByVal Original_Impor_Iva5 As Decimal,  _
                    ByVal Original_Porcen_Rec1 As Decimal,  _
                    ByVal Original_Porcen_Rec2 As Decimal,  _
                    ByVal Original_Porcen_Rec3 As Decimal,  _
                    ByVal Original_Porcen_Rec4 As Decimal,  _
                    ByVal Original_Porcen_Rec5 As Decimal,  _
                    ByVal Original_Impor_Rec1 As Decimal,  _
                    ByVal Original_Impor_Rec2 As Decimal,  _
                    ByVal Original_Impor_Rec3 As Decimal,  _
                    ByVal Original_Impor_Rec4 As Decimal,  _
                    ByVal Original_Impor_Rec5 As Decimal,  _
                    ByVal Original_Total_1 As Decimal,  _
                    ByVal Original_Total_2 As Decimal,  _
                    ByVal Original_Total_3 As Decimal,  _
                    ByVal Original_Total_4 As Decimal,  _
                    ByVal Original_Total_5 As Decimal,  _
                    ByVal Original_Referencia_Albaran As String) As Integer
            If (Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Serie")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Serie,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Num_Factura,Decimal)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Linea,Decimal)
            If (Serie_Albaran Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Serie_Albaran")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Serie_Albaran,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Num_Albaran,Decimal)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Fecha_Albaran,Date)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Total_Bases,Decimal)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Total_Ivas,Decimal)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Total_Recargos,Decimal)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Total_Punto_Verde,Decimal)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Total,Decimal)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Base1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Base2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Base3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Base4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Base5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Porcen_Iva1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Porcen_Iva2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Porcen_Iva3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Porcen_Iva4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Porcen_Iva5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Impor_Iva1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Impor_Iva2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Impor_Iva3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Impor_Iva4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Impor_Iva5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Porcen_Rec1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Porcen_Rec2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Porcen_Rec3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Porcen_Rec4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Porcen_Rec5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Impor_Rec1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Impor_Rec2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Impor_Rec3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Impor_Rec4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Impor_Rec5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Total_1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Total_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Total_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Total_4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Total_5,Decimal)
            If (Referencia_Albaran Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Referencia_Albaran")
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Referencia_Albaran,String)
            End If
            If (Original_Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Serie")
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Original_Serie,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Original_Num_Factura,Decimal)
            Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Original_Linea,Decimal)
            If (Original_Serie_Albaran Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Serie_Albaran")
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Original_Serie_Albaran,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Original_Num_Albaran,Decimal)
            Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Original_Fecha_Albaran,Date)
            Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Original_Total_Bases,Decimal)
            Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Original_Total_Ivas,Decimal)
            Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Original_Total_Recargos,Decimal)
            Me.Adapter.UpdateCommand.Parameters(51).Value = CType(Original_Total_Punto_Verde,Decimal)
            Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Original_Total,Decimal)
            Me.Adapter.UpdateCommand.Parameters(53).Value = CType(Original_Base1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Original_Base2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(55).Value = CType(Original_Base3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Original_Base4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(57).Value = CType(Original_Base5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Original_Porcen_Iva1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(59).Value = CType(Original_Porcen_Iva2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Original_Porcen_Iva3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(61).Value = CType(Original_Porcen_Iva4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Original_Porcen_Iva5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(63).Value = CType(Original_Impor_Iva1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Original_Impor_Iva2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(65).Value = CType(Original_Impor_Iva3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Original_Impor_Iva4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(67).Value = CType(Original_Impor_Iva5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Original_Porcen_Rec1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(69).Value = CType(Original_Porcen_Rec2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Original_Porcen_Rec3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(71).Value = CType(Original_Porcen_Rec4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Original_Porcen_Rec5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(73).Value = CType(Original_Impor_Rec1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Original_Impor_Rec2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(75).Value = CType(Original_Impor_Rec3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Original_Impor_Rec4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(77).Value = CType(Original_Impor_Rec5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Original_Total_1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(79).Value = CType(Original_Total_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(80).Value = CType(Original_Total_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(81).Value = CType(Original_Total_4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Original_Total_5,Decimal)
            If (Original_Referencia_Albaran Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Referencia_Albaran")
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(Original_Referencia_Albaran,String)
            End If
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
        Public Overloads Overridable Function Update( _
                    ByVal Serie_Albaran As String,  _
                    ByVal Num_Albaran As Decimal,  _
                    ByVal Fecha_Albaran As Date,  _
                    ByVal Total_Bases As Decimal,  _
                    ByVal Total_Ivas As Decimal,  _
                    ByVal Total_Recargos As Decimal,  _
                    ByVal Total_Punto_Verde As Decimal,  _
                    ByVal Total As Decimal,  _
                    ByVal Base1 As Decimal,  _
                    ByVal Base2 As Decimal,  _
                    ByVal Base3 As Decimal,  _
                    ByVal Base4 As Decimal,  _
                    ByVal Base5 As Decimal,  _
                    ByVal Porcen_Iva1 As Decimal,  _
                    ByVal Porcen_Iva2 As Decimal,  _
                    ByVal Porcen_Iva3 As Decimal,  _
                    ByVal Porcen_Iva4 As Decimal,  _
                    ByVal Porcen_Iva5 As Decimal,  _
                    ByVal Impor_Iva1 As Decimal,  _
                    ByVal Impor_Iva2 As Decimal,  _
                    ByVal Impor_Iva3 As Decimal,  _
                    ByVal Impor_Iva4 As Decimal,  _
                    ByVal Impor_Iva5 As Decimal,  _
                    ByVal Porcen_Rec1 As Decimal,  _
                    ByVal Porcen_Rec2 As Decimal,  _
                    ByVal Porcen_Rec3 As Decimal,  _
                    ByVal Porcen_Rec4 As Decimal,  _
                    ByVal Porcen_Rec5 As Decimal,  _
                    ByVal Impor_Rec1 As Decimal,  _
                    ByVal Impor_Rec2 As Decimal,  _
                    ByVal Impor_Rec3 As Decimal,  _
                    ByVal Impor_Rec4 As Decimal,  _
                    ByVal Impor_Rec5 As Decimal,  _
                    ByVal Total_1 As Decimal,  _
                    ByVal Total_2 As Decimal,  _
                    ByVal Total_3 As Decimal,  _
                    ByVal Total_4 As Decimal,  _
                    ByVal Total_5 As Decimal,  _
                    ByVal Referencia_Albaran As String,  _
                    ByVal Original_Serie As String,  _
                    ByVal Original_Num_Factura As Decimal,  _
                    ByVal Original_Linea As Decimal,  _
                    ByVal Original_Serie_Albaran As String,  _
                    ByVal Original_Num_Albaran As Decimal,  _
                    ByVal Original_Fecha_Albaran As Date,  _
                    ByVal Original_Total_Bases As Decimal,  _
                    ByVal Original_Total_Ivas As Decimal,  _
                    ByVal Original_Total_Recargos As Decimal,  _
                    ByVal Original_Total_Punto_Verde As Decimal,  _
                    ByVal Original_Total As Decimal,  _
                    ByVal Original_Base1 As Decimal,  _
                    ByVal Original_Base2 As Decimal,  _
                    ByVal Original_Base3 As Decimal,  _
                    ByVal Original_Base4 As Decimal,  _
                    ByVal Original_Base5 As Decimal,  _
                    ByVal Original_Porcen_Iva1 As Decimal,  _
                    ByVal Original_Porcen_Iva2 As Decimal,  _
                    ByVal Original_Porcen_Iva3 As Decimal,  _
                    ByVal Original_Porcen_Iva4 As Decimal,  _
                    ByVal Original_Porcen_Iva5 As Decimal,  _
                    ByVal Original_Impor_Iva1 As Decimal,  _
                    ByVal Original_Impor_Iva2 As Decimal,  _
                    ByVal Original_Impor_Iva3 As Decimal,  _
                    ByVal Original_Impor_Iva4 As Decimal,  _
                    ByVal Original_Impor_Iva5 As Decimal,  _
                    ByVal Original_Porcen_Rec1 As Decimal,  _
                    ByVal Original_Porcen_Rec2 As Decimal,  _
                    ByVal Original_Porcen_Rec3 As Decimal,  _
                    ByVal Original_Porcen_Rec4 As Decimal,  _
                    ByVal Original_Porcen_Rec5 As Decimal,  _
                    ByVal Original_Impor_Rec1 As Decimal,  _
                    ByVal Original_Impor_Rec2 As Decimal,  _
                    ByVal Original_Impor_Rec3 As Decimal,  _
                    ByVal Original_Impor_Rec4 As Decimal,  _
                    ByVal Original_Impor_Rec5 As Decimal,  _
                    ByVal Original_Total_1 As Decimal,  _
                    ByVal Original_Total_2 As Decimal,  _
                    ByVal Original_Total_3 As Decimal,  _
                    ByVal Original_Total_4 As Decimal,  _
                    ByVal Original_Total_5 As Decimal,  _
                    ByVal Original_Referencia_Albaran As String) As Integer
            Return Me.Update(Original_Serie, Original_Num_Factura, Original_Linea, Serie_Albaran, Num_Albaran, Fecha_Albaran, Total_Bases, Total_Ivas, Total_Recargos, Total_Punto_Verde, Total, Base1, Base2, Base3, Base4, Base5, Porcen_Iva1, Porcen_Iva2, Porcen_Iva3, Porcen_Iva4, Porcen_Iva5, Impor_Iva1, Impor_Iva2, Impor_Iva3, Impor_Iva4, Impor_Iva5, Porcen_Rec1, Porcen_Rec2, Porcen_Rec3, Porcen_Rec4, Porcen_Rec5, Impor_Rec1, Impor_Rec2, Impor_Rec3, Impor_Rec4, Impor_Rec5, Total_1, Total_2, Total_3, Total_4, Total_5, Referencia_Albaran, Original_Serie, Original_Num_Factura, Original_Linea, Original_Serie_Albaran, Original_Num_Albaran, Original_Fecha_Albaran, Original_Total_Bases, Original_Total_Ivas, Original_Total_Recargos, Original_Total_Punto_Verde, Original_Total, Original_Base1, Original_Base2, Original_Base3, Original_Base4, Original_Base5, Original_Porcen_Iva1, Original_Porcen_Iva2, Original_Porcen_Iva3, Original_Porcen_Iva4, Original_Porcen_Iva5, Original_Impor_Iva1, Original_Impor_Iva2, Original_Impor_Iva3, Original_Impor_Iva4, Original_Impor_Iva5, Original_Porcen_Rec1, Original_Porcen_Rec2, Original_Porcen_Rec3, Original_Porcen_Rec4, Original_Porcen_Rec5, Original_Impor_Rec1, Original_Impor_Rec2, Original_Impor_Rec3, Original_Impor_Rec4, Original_Impor_Rec5, Original_Total_1, Original_Total_2, Original_Total_3, Original_Total_4, Original_Total_5, Original_Referencia_Albaran)
        End Function
    End Class
    
End Namespace
