Option Strict Off
Option Explicit On

Namespace DsFacturasCTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class FacturasC_LineasTableAdapter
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
            tableMapping.DataSetTable = "FacturasC_Lineas"
            tableMapping.ColumnMappings.Add("Serie", "Serie")
            tableMapping.ColumnMappings.Add("N_FRA", "N_FRA")
            tableMapping.ColumnMappings.Add("N_Linea", "N_Linea")
            tableMapping.ColumnMappings.Add("Cod_Albaran", "Cod_Albaran")
            tableMapping.ColumnMappings.Add("Fecha_Albaran", "Fecha_Albaran")
            tableMapping.ColumnMappings.Add("N_Albaran_Prov", "N_Albaran_Prov")
            tableMapping.ColumnMappings.Add("Fecha_Entrega", "Fecha_Entrega")
            tableMapping.ColumnMappings.Add("Total_Base", "Total_Base")
            tableMapping.ColumnMappings.Add("Total_IVA", "Total_IVA")
            tableMapping.ColumnMappings.Add("Total_RE", "Total_RE")
            tableMapping.ColumnMappings.Add("Total_Albaran", "Total_Albaran")
            tableMapping.ColumnMappings.Add("Base_1", "Base_1")
            tableMapping.ColumnMappings.Add("Base_2", "Base_2")
            tableMapping.ColumnMappings.Add("Base_3", "Base_3")
            tableMapping.ColumnMappings.Add("Base_4", "Base_4")
            tableMapping.ColumnMappings.Add("Base_5", "Base_5")
            tableMapping.ColumnMappings.Add("IVA_Por_1", "IVA_Por_1")
            tableMapping.ColumnMappings.Add("IVA_Por_2", "IVA_Por_2")
            tableMapping.ColumnMappings.Add("IVA_Por_3", "IVA_Por_3")
            tableMapping.ColumnMappings.Add("IVA_Por_4", "IVA_Por_4")
            tableMapping.ColumnMappings.Add("IVA_Por_5", "IVA_Por_5")
            tableMapping.ColumnMappings.Add("RE_Por_1", "RE_Por_1")
            tableMapping.ColumnMappings.Add("RE_Por_2", "RE_Por_2")
            tableMapping.ColumnMappings.Add("RE_Por_3", "RE_Por_3")
            tableMapping.ColumnMappings.Add("RE_Por_4", "RE_Por_4")
            tableMapping.ColumnMappings.Add("RE_Por_5", "RE_Por_5")
            tableMapping.ColumnMappings.Add("Serie_Original", "Serie_Original")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[FacturasC_Lineas] WHERE (([Serie] = @Original_Serie) AND ([N_F"& _ 
                "RA] = @Original_N_FRA) AND ([N_Linea] = @Original_N_Linea) AND ([Cod_Albaran] = "& _ 
                "@Original_Cod_Albaran) AND ([Fecha_Albaran] = @Original_Fecha_Albaran) AND ([N_A"& _ 
                "lbaran_Prov] = @Original_N_Albaran_Prov) AND ([Fecha_Entrega] = @Original_Fecha_"& _ 
                "Entrega) AND ([Total_Base] = @Original_Total_Base) AND ([Total_IVA] = @Original_"& _ 
                "Total_IVA) AND ([Total_RE] = @Original_Total_RE) AND ([Total_Albaran] = @Origina"& _ 
                "l_Total_Albaran) AND ([Base_1] = @Original_Base_1) AND ([Base_2] = @Original_Bas"& _ 
                "e_2) AND ([Base_3] = @Original_Base_3) AND ([Base_4] = @Original_Base_4) AND ([B"& _ 
                "ase_5] = @Original_Base_5) AND ([IVA_Por_1] = @Original_IVA_Por_1) AND ([IVA_Por"& _ 
                "_2] = @Original_IVA_Por_2) AND ([IVA_Por_3] = @Original_IVA_Por_3) AND ([IVA_Por"& _ 
                "_4] = @Original_IVA_Por_4) AND ([IVA_Por_5] = @Original_IVA_Por_5) AND ([RE_Por_"& _ 
                "1] = @Original_RE_Por_1) AND ([RE_Por_2] = @Original_RE_Por_2) AND ([RE_Por_3] ="& _ 
                " @Original_RE_Por_3) AND ([RE_Por_4] = @Original_RE_Por_4) AND ([RE_Por_5] = @Or"& _ 
                "iginal_RE_Por_5) AND ([Serie_Original] = @Original_Serie_Original))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Serie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_N_FRA", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "N_FRA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_N_Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "N_Linea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cod_Albaran", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Cod_Albaran", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Albaran", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Albaran", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_N_Albaran_Prov", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "N_Albaran_Prov", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Entrega", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Entrega", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_Base", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Base", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_IVA", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_IVA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_RE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_RE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_Albaran", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Albaran", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Base_1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Base_1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Base_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Base_2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Base_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Base_3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Base_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Base_4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Base_5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Base_5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IVA_Por_1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "IVA_Por_1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IVA_Por_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "IVA_Por_2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IVA_Por_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "IVA_Por_3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IVA_Por_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "IVA_Por_4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IVA_Por_5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "IVA_Por_5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RE_Por_1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "RE_Por_1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RE_Por_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "RE_Por_2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RE_Por_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "RE_Por_3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RE_Por_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "RE_Por_4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RE_Por_5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "RE_Por_5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Serie_Original", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie_Original", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[FacturasC_Lineas] ([Serie], [N_FRA], [N_Linea], [Cod_Albaran], "& _ 
                "[Fecha_Albaran], [N_Albaran_Prov], [Fecha_Entrega], [Total_Base], [Total_IVA], ["& _ 
                "Total_RE], [Total_Albaran], [Base_1], [Base_2], [Base_3], [Base_4], [Base_5], [I"& _ 
                "VA_Por_1], [IVA_Por_2], [IVA_Por_3], [IVA_Por_4], [IVA_Por_5], [RE_Por_1], [RE_P"& _ 
                "or_2], [RE_Por_3], [RE_Por_4], [RE_Por_5], [Serie_Original]) VALUES (@Serie, @N_"& _ 
                "FRA, @N_Linea, @Cod_Albaran, @Fecha_Albaran, @N_Albaran_Prov, @Fecha_Entrega, @T"& _ 
                "otal_Base, @Total_IVA, @Total_RE, @Total_Albaran, @Base_1, @Base_2, @Base_3, @Ba"& _ 
                "se_4, @Base_5, @IVA_Por_1, @IVA_Por_2, @IVA_Por_3, @IVA_Por_4, @IVA_Por_5, @RE_P"& _ 
                "or_1, @RE_Por_2, @RE_Por_3, @RE_Por_4, @RE_Por_5, @Serie_Original);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Serie, N_FRA, N_Li"& _ 
                "nea, Cod_Albaran, Fecha_Albaran, N_Albaran_Prov, Fecha_Entrega, Total_Base, Tota"& _ 
                "l_IVA, Total_RE, Total_Albaran, Base_1, Base_2, Base_3, Base_4, Base_5, IVA_Por_"& _ 
                "1, IVA_Por_2, IVA_Por_3, IVA_Por_4, IVA_Por_5, RE_Por_1, RE_Por_2, RE_Por_3, RE_"& _ 
                "Por_4, RE_Por_5, Serie_Original FROM FacturasC_Lineas WHERE (N_FRA = @N_FRA) AND"& _ 
                " (N_Linea = @N_Linea) AND (Serie = @Serie)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Serie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@N_FRA", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "N_FRA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@N_Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "N_Linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cod_Albaran", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Cod_Albaran", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Albaran", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Albaran", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@N_Albaran_Prov", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "N_Albaran_Prov", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Entrega", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Entrega", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_Base", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Base", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_IVA", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_IVA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_RE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_RE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_Albaran", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Albaran", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Base_1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Base_1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Base_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Base_2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Base_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Base_3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Base_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Base_4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Base_5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Base_5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IVA_Por_1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "IVA_Por_1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IVA_Por_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "IVA_Por_2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IVA_Por_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "IVA_Por_3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IVA_Por_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "IVA_Por_4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IVA_Por_5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "IVA_Por_5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RE_Por_1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "RE_Por_1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RE_Por_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "RE_Por_2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RE_Por_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "RE_Por_3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RE_Por_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "RE_Por_4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RE_Por_5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "RE_Por_5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Serie_Original", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie_Original", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[FacturasC_Lineas] SET [Serie] = @Serie, [N_FRA] = @N_FRA, [N_Linea]"& _ 
                " = @N_Linea, [Cod_Albaran] = @Cod_Albaran, [Fecha_Albaran] = @Fecha_Albaran, [N_"& _ 
                "Albaran_Prov] = @N_Albaran_Prov, [Fecha_Entrega] = @Fecha_Entrega, [Total_Base] "& _ 
                "= @Total_Base, [Total_IVA] = @Total_IVA, [Total_RE] = @Total_RE, [Total_Albaran]"& _ 
                " = @Total_Albaran, [Base_1] = @Base_1, [Base_2] = @Base_2, [Base_3] = @Base_3, ["& _ 
                "Base_4] = @Base_4, [Base_5] = @Base_5, [IVA_Por_1] = @IVA_Por_1, [IVA_Por_2] = @"& _ 
                "IVA_Por_2, [IVA_Por_3] = @IVA_Por_3, [IVA_Por_4] = @IVA_Por_4, [IVA_Por_5] = @IV"& _ 
                "A_Por_5, [RE_Por_1] = @RE_Por_1, [RE_Por_2] = @RE_Por_2, [RE_Por_3] = @RE_Por_3,"& _ 
                " [RE_Por_4] = @RE_Por_4, [RE_Por_5] = @RE_Por_5, [Serie_Original] = @Serie_Origi"& _ 
                "nal WHERE (([Serie] = @Original_Serie) AND ([N_FRA] = @Original_N_FRA) AND ([N_Li"& _ 
                "nea] = @Original_N_Linea) AND ([Cod_Albaran] = @Original_Cod_Albaran) AND ([Fech"& _ 
                "a_Albaran] = @Original_Fecha_Albaran) AND ([N_Albaran_Prov] = @Original_N_Albara"& _ 
                "n_Prov) AND ([Fecha_Entrega] = @Original_Fecha_Entrega) AND ([Total_Base] = @Ori"& _ 
                "ginal_Total_Base) AND ([Total_IVA] = @Original_Total_IVA) AND ([Total_RE] = @Ori"& _ 
                "ginal_Total_RE) AND ([Total_Albaran] = @Original_Total_Albaran) AND ([Base_1] = "& _ 
                "@Original_Base_1) AND ([Base_2] = @Original_Base_2) AND ([Base_3] = @Original_Ba"& _ 
                "se_3) AND ([Base_4] = @Original_Base_4) AND ([Base_5] = @Original_Base_5) AND ([I"& _ 
                "VA_Por_1] = @Original_IVA_Por_1) AND ([IVA_Por_2] = @Original_IVA_Por_2) AND ([I"& _ 
                "VA_Por_3] = @Original_IVA_Por_3) AND ([IVA_Por_4] = @Original_IVA_Por_4) AND ([I"& _ 
                "VA_Por_5] = @Original_IVA_Por_5) AND ([RE_Por_1] = @Original_RE_Por_1) AND ([RE_"& _ 
                "Por_2] = @Original_RE_Por_2) AND ([RE_Por_3] = @Original_RE_Por_3) AND ([RE_Por_"& _ 
                "4] = @Original_RE_Por_4) AND ([RE_Por_5] = @Original_RE_Por_5) AND ([Serie_Origin"& _ 
                "al] = @Original_Serie_Original));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Serie, N_FRA, N_Linea, Cod_Albaran, "& _ 
                "Fecha_Albaran, N_Albaran_Prov, Fecha_Entrega, Total_Base, Total_IVA, Total_RE, T"& _ 
                "otal_Albaran, Base_1, Base_2, Base_3, Base_4, Base_5, IVA_Por_1, IVA_Por_2, IVA_"& _ 
                "Por_3, IVA_Por_4, IVA_Por_5, RE_Por_1, RE_Por_2, RE_Por_3, RE_Por_4, RE_Por_5, S"& _ 
                "erie_Original FROM FacturasC_Lineas WHERE (N_FRA = @N_FRA) AND (N_Linea = @N_Line"& _ 
                "a) AND (Serie = @Serie)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Serie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@N_FRA", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "N_FRA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@N_Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "N_Linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cod_Albaran", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Cod_Albaran", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Albaran", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Albaran", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@N_Albaran_Prov", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "N_Albaran_Prov", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Entrega", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Entrega", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_Base", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Base", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_IVA", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_IVA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_RE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_RE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_Albaran", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Albaran", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Base_1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Base_1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Base_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Base_2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Base_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Base_3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Base_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Base_4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Base_5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Base_5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IVA_Por_1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "IVA_Por_1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IVA_Por_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "IVA_Por_2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IVA_Por_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "IVA_Por_3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IVA_Por_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "IVA_Por_4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IVA_Por_5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "IVA_Por_5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RE_Por_1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "RE_Por_1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RE_Por_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "RE_Por_2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RE_Por_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "RE_Por_3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RE_Por_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "RE_Por_4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RE_Por_5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "RE_Por_5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Serie_Original", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie_Original", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Serie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_N_FRA", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "N_FRA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_N_Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "N_Linea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cod_Albaran", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Cod_Albaran", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Albaran", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Albaran", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_N_Albaran_Prov", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "N_Albaran_Prov", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Entrega", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Entrega", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_Base", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Base", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_IVA", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_IVA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_RE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_RE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_Albaran", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Albaran", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Base_1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Base_1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Base_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Base_2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Base_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Base_3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Base_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Base_4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Base_5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Base_5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IVA_Por_1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "IVA_Por_1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IVA_Por_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "IVA_Por_2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IVA_Por_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "IVA_Por_3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IVA_Por_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "IVA_Por_4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IVA_Por_5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "IVA_Por_5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RE_Por_1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "RE_Por_1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RE_Por_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "RE_Por_2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RE_Por_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "RE_Por_3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RE_Por_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "RE_Por_4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RE_Por_5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "RE_Por_5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Serie_Original", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie_Original", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.CapaDatos_Stocks.My.MySettings.Default.TpvNetConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT Serie, N_FRA, N_Linea, Cod_Albaran, Fecha_Albaran, N_Albaran_Prov, Fecha_"& _ 
                "Entrega, Total_Base, Total_IVA, Total_RE, Total_Albaran, Base_1, Base_2, Base_3,"& _ 
                " Base_4, Base_5, IVA_Por_1, IVA_Por_2, IVA_Por_3, IVA_Por_4, IVA_Por_5, RE_Por_1"& _ 
                ", RE_Por_2, RE_Por_3, RE_Por_4, RE_Por_5, Serie_Original FROM dbo.FacturasC_Line"& _ 
                "as"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsFacturasC.FacturasC_LineasDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsFacturasC.FacturasC_LineasDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsFacturasC.FacturasC_LineasDataTable = New DsFacturasC.FacturasC_LineasDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsFacturasC.FacturasC_LineasDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsFacturasC) As Integer
            Return Me.Adapter.Update(dataSet, "FacturasC_Lineas")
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
                    ByVal Original_N_FRA As Decimal,  _
                    ByVal Original_N_Linea As Decimal,  _
                    ByVal Original_Cod_Albaran As Decimal,  _
                    ByVal Original_Fecha_Albaran As Date,  _
                    ByVal Original_N_Albaran_Prov As String,  _
                    ByVal Original_Fecha_Entrega As Date,  _
                    ByVal Original_Total_Base As Decimal,  _
                    ByVal Original_Total_IVA As Decimal,  _
                    ByVal Original_Total_RE As Decimal,  _
                    ByVal Original_Total_Albaran As Decimal,  _
                    ByVal Original_Base_1 As Decimal,  _
                    ByVal Original_Base_2 As Decimal,  _
                    ByVal Original_Base_3 As Decimal,  _
                    ByVal Original_Base_4 As Decimal,  _
                    ByVal Original_Base_5 As Decimal,  _
                    ByVal Original_IVA_Por_1 As Decimal,  _
                    ByVal Original_IVA_Por_2 As Decimal,  _
                    ByVal Original_IVA_Por_3 As Decimal,  _
                    ByVal Original_IVA_Por_4 As Decimal,  _
                    ByVal Original_IVA_Por_5 As Decimal,  _
                    ByVal Original_RE_Por_1 As Decimal,  _
                    ByVal Original_RE_Por_2 As Decimal,  _
                    ByVal Original_RE_Por_3 As Decimal,  _
                    ByVal Original_RE_Por_4 As Decimal,  _
                    ByVal Original_RE_Por_5 As Decimal,  _
                    ByVal Original_Serie_Original As String) As Integer
            If (Original_Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Serie")
            Else
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Serie,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_N_FRA,Decimal)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_N_Linea,Decimal)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Cod_Albaran,Decimal)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Fecha_Albaran,Date)
            If (Original_N_Albaran_Prov Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_N_Albaran_Prov")
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_N_Albaran_Prov,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Fecha_Entrega,Date)
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Total_Base,Decimal)
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Total_IVA,Decimal)
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Total_RE,Decimal)
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Total_Albaran,Decimal)
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_Base_1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Base_2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_Base_3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_Base_4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_Base_5,Decimal)
            Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_IVA_Por_1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_IVA_Por_2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_IVA_Por_3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_IVA_Por_4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_IVA_Por_5,Decimal)
            Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_RE_Por_1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_RE_Por_2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Original_RE_Por_3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_RE_Por_4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(25).Value = CType(Original_RE_Por_5,Decimal)
            If (Original_Serie_Original Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Serie_Original")
            Else
                Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_Serie_Original,String)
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
                    ByVal N_FRA As Decimal,  _
                    ByVal N_Linea As Decimal,  _
                    ByVal Cod_Albaran As Decimal,  _
                    ByVal Fecha_Albaran As Date,  _
                    ByVal N_Albaran_Prov As String,  _
                    ByVal Fecha_Entrega As Date,  _
                    ByVal Total_Base As Decimal,  _
                    ByVal Total_IVA As Decimal,  _
                    ByVal Total_RE As Decimal,  _
                    ByVal Total_Albaran As Decimal,  _
                    ByVal Base_1 As Decimal,  _
                    ByVal Base_2 As Decimal,  _
                    ByVal Base_3 As Decimal,  _
                    ByVal Base_4 As Decimal,  _
                    ByVal Base_5 As Decimal,  _
                    ByVal IVA_Por_1 As Decimal,  _
                    ByVal IVA_Por_2 As Decimal,  _
                    ByVal IVA_Por_3 As Decimal,  _
                    ByVal IVA_Por_4 As Decimal,  _
                    ByVal IVA_Por_5 As Decimal,  _
                    ByVal RE_Por_1 As Decimal,  _
                    ByVal RE_Por_2 As Decimal,  _
                    ByVal RE_Por_3 As Decimal,  _
                    ByVal RE_Por_4 As Decimal,  _
                    ByVal RE_Por_5 As Decimal,  _
                    ByVal Serie_Original As String) As Integer
            If (Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Serie")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(Serie,String)
            End If
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(N_FRA,Decimal)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(N_Linea,Decimal)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(Cod_Albaran,Decimal)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(Fecha_Albaran,Date)
            If (N_Albaran_Prov Is Nothing) Then
                Throw New Global.System.ArgumentNullException("N_Albaran_Prov")
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(N_Albaran_Prov,String)
            End If
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(Fecha_Entrega,Date)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(Total_Base,Decimal)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(Total_IVA,Decimal)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(Total_RE,Decimal)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(Total_Albaran,Decimal)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(Base_1,Decimal)
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(Base_2,Decimal)
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(Base_3,Decimal)
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(Base_4,Decimal)
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(Base_5,Decimal)
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(IVA_Por_1,Decimal)
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(IVA_Por_2,Decimal)
            Me.Adapter.InsertCommand.Parameters(18).Value = CType(IVA_Por_3,Decimal)
            Me.Adapter.InsertCommand.Parameters(19).Value = CType(IVA_Por_4,Decimal)
            Me.Adapter.InsertCommand.Parameters(20).Value = CType(IVA_Por_5,Decimal)
            Me.Adapter.InsertCommand.Parameters(21).Value = CType(RE_Por_1,Decimal)
            Me.Adapter.InsertCommand.Parameters(22).Value = CType(RE_Por_2,Decimal)
            Me.Adapter.InsertCommand.Parameters(23).Value = CType(RE_Por_3,Decimal)
            Me.Adapter.InsertCommand.Parameters(24).Value = CType(RE_Por_4,Decimal)
            Me.Adapter.InsertCommand.Parameters(25).Value = CType(RE_Por_5,Decimal)
            If (Serie_Original Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Serie_Original")
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(Serie_Original,String)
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
                    ByVal N_FRA As Decimal,  _
                    ByVal N_Linea As Decimal,  _
                    ByVal Cod_Albaran As Decimal,  _
                    ByVal Fecha_Albaran As Date,  _
                    ByVal N_Albaran_Prov As String,  _
                    ByVal Fecha_Entrega As Date,  _
                    ByVal Total_Base As Decimal,  _
                    ByVal Total_IVA As Decimal,  _
                    ByVal Total_RE As Decimal,  _
                    ByVal Total_Albaran As Decimal,  _
                    ByVal Base_1 As Decimal,  _
                    ByVal Base_2 As Decimal,  _
                    ByVal Base_3 As Decimal,  _
                    ByVal Base_4 As Decimal,  _
                    ByVal Base_5 As Decimal,  _
                    ByVal IVA_Por_1 As Decimal,  _
                    ByVal IVA_Por_2 As Decimal,  _
                    ByVal IVA_Por_3 As Decimal,  _
                    ByVal IVA_Por_4 As Decimal,  _
                    ByVal IVA_Por_5 As Decimal,  _
                    ByVal RE_Por_1 As Decimal,  _
                    ByVal RE_Por_2 As Decimal,  _
                    ByVal RE_Por_3 As Decimal,  _
                    ByVal RE_Por_4 As Decimal,  _
                    ByVal RE_Por_5 As Decimal,  _
                    ByVal Serie_Original As String,  _
                    ByVal Original_Serie As String,  _
                    ByVal Original_N_FRA As Decimal,  _
                    ByVal Original_N_Linea As Decimal,  _
                    ByVal Original_Cod_Albaran As Decimal,  _
                    ByVal Original_Fecha_Albaran As Date,  _
                    ByVal Original_N_Albaran_Prov As String,  _
                    ByVal Original_Fecha_Entrega As Date,  _
                    ByVal Original_Total_Base As Decimal,  _
                    ByVal Original_Total_IVA As Decimal,  _
                    ByVal Original_Total_RE As Decimal,  _
                    ByVal Original_Total_Albaran As Decimal,  _
                    ByVal Original_Base_1 As Decimal,  _
                    ByVal Original_Base_2 As Decimal,  _
                    ByVal Original_Base_3 As Decimal,  _
                    ByVal Original_Base_4 As Decimal,  _
                    ByVal Original_Base_5 As Decimal,  _
                    ByVal Original_IVA_Por_1 As Decimal,  _
                    ByVal Original_IVA_Por_2 As Decimal,  _
                    ByVal Original_IVA_Por_3 As Decimal,  _
                    ByVal Original_IVA_Por_4 As Decimal,  _
                    ByVal Original_IVA_Por_5 As Decimal,  _
                    ByVal Original_RE_Por_1 As Decimal,  _
                    ByVal Original_RE_Por_2 As Decimal,  _
                    ByVal Original_RE_Por_3 As Decimal,  _
                    ByVal Original_RE_Por_4 As Decimal,  _
                    ByVal Original_RE_Por_5 As Decimal,  _
                    ByVal Original_Serie_Original As String) As Integer
            If (Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Serie")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Serie,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(N_FRA,Decimal)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(N_Linea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Cod_Albaran,Decimal)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Fecha_Albaran,Date)
            If (N_Albaran_Prov Is Nothing) Then
                Throw New Global.System.ArgumentNullException("N_Albaran_Prov")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(N_Albaran_Prov,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Fecha_Entrega,Date)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Total_Base,Decimal)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Total_IVA,Decimal)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Total_RE,Decimal)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Total_Albaran,Decimal)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Base_1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Base_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Base_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Base_4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Base_5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(IVA_Por_1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(IVA_Por_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(IVA_Por_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(IVA_Por_4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(IVA_Por_5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(RE_Por_1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(RE_Por_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(RE_Por_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(RE_Por_4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(RE_Por_5,Decimal)
            If (Serie_Original Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Serie_Original")
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Serie_Original,String)
            End If
            If (Original_Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Serie")
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_Serie,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_N_FRA,Decimal)
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_N_Linea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Original_Cod_Albaran,Decimal)
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Original_Fecha_Albaran,Date)
            If (Original_N_Albaran_Prov Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_N_Albaran_Prov")
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Original_N_Albaran_Prov,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Original_Fecha_Entrega,Date)
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Original_Total_Base,Decimal)
            Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Original_Total_IVA,Decimal)
            Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Original_Total_RE,Decimal)
            Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Original_Total_Albaran,Decimal)
            Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Original_Base_1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Original_Base_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Original_Base_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Original_Base_4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Original_Base_5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Original_IVA_Por_1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Original_IVA_Por_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Original_IVA_Por_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Original_IVA_Por_4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Original_IVA_Por_5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Original_RE_Por_1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Original_RE_Por_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Original_RE_Por_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(51).Value = CType(Original_RE_Por_4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Original_RE_Por_5,Decimal)
            If (Original_Serie_Original Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Serie_Original")
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(Original_Serie_Original,String)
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
                    ByVal Cod_Albaran As Decimal,  _
                    ByVal Fecha_Albaran As Date,  _
                    ByVal N_Albaran_Prov As String,  _
                    ByVal Fecha_Entrega As Date,  _
                    ByVal Total_Base As Decimal,  _
                    ByVal Total_IVA As Decimal,  _
                    ByVal Total_RE As Decimal,  _
                    ByVal Total_Albaran As Decimal,  _
                    ByVal Base_1 As Decimal,  _
                    ByVal Base_2 As Decimal,  _
                    ByVal Base_3 As Decimal,  _
                    ByVal Base_4 As Decimal,  _
                    ByVal Base_5 As Decimal,  _
                    ByVal IVA_Por_1 As Decimal,  _
                    ByVal IVA_Por_2 As Decimal,  _
                    ByVal IVA_Por_3 As Decimal,  _
                    ByVal IVA_Por_4 As Decimal,  _
                    ByVal IVA_Por_5 As Decimal,  _
                    ByVal RE_Por_1 As Decimal,  _
                    ByVal RE_Por_2 As Decimal,  _
                    ByVal RE_Por_3 As Decimal,  _
                    ByVal RE_Por_4 As Decimal,  _
                    ByVal RE_Por_5 As Decimal,  _
                    ByVal Serie_Original As String,  _
                    ByVal Original_Serie As String,  _
                    ByVal Original_N_FRA As Decimal,  _
                    ByVal Original_N_Linea As Decimal,  _
                    ByVal Original_Cod_Albaran As Decimal,  _
                    ByVal Original_Fecha_Albaran As Date,  _
                    ByVal Original_N_Albaran_Prov As String,  _
                    ByVal Original_Fecha_Entrega As Date,  _
                    ByVal Original_Total_Base As Decimal,  _
                    ByVal Original_Total_IVA As Decimal,  _
                    ByVal Original_Total_RE As Decimal,  _
                    ByVal Original_Total_Albaran As Decimal,  _
                    ByVal Original_Base_1 As Decimal,  _
                    ByVal Original_Base_2 As Decimal,  _
                    ByVal Original_Base_3 As Decimal,  _
                    ByVal Original_Base_4 As Decimal,  _
                    ByVal Original_Base_5 As Decimal,  _
                    ByVal Original_IVA_Por_1 As Decimal,  _
                    ByVal Original_IVA_Por_2 As Decimal,  _
                    ByVal Original_IVA_Por_3 As Decimal,  _
                    ByVal Original_IVA_Por_4 As Decimal,  _
                    ByVal Original_IVA_Por_5 As Decimal,  _
                    ByVal Original_RE_Por_1 As Decimal,  _
                    ByVal Original_RE_Por_2 As Decimal,  _
                    ByVal Original_RE_Por_3 As Decimal,  _
                    ByVal Original_RE_Por_4 As Decimal,  _
                    ByVal Original_RE_Por_5 As Decimal,  _
                    ByVal Original_Serie_Original As String) As Integer
            Return Me.Update(Original_Serie, Original_N_FRA, Original_N_Linea, Cod_Albaran, Fecha_Albaran, N_Albaran_Prov, Fecha_Entrega, Total_Base, Total_IVA, Total_RE, Total_Albaran, Base_1, Base_2, Base_3, Base_4, Base_5, IVA_Por_1, IVA_Por_2, IVA_Por_3, IVA_Por_4, IVA_Por_5, RE_Por_1, RE_Por_2, RE_Por_3, RE_Por_4, RE_Por_5, Serie_Original, Original_Serie, Original_N_FRA, Original_N_Linea, Original_Cod_Albaran, Original_Fecha_Albaran, Original_N_Albaran_Prov, Original_Fecha_Entrega, Original_Total_Base, Original_Total_IVA, Original_Total_RE, Original_Total_Albaran, Original_Base_1, Original_Base_2, Original_Base_3, Original_Base_4, Original_Base_5, Original_IVA_Por_1, Original_IVA_Por_2, Original_IVA_Por_3, Original_IVA_Por_4, Original_IVA_Por_5, Original_RE_Por_1, Original_RE_Por_2, Original_RE_Por_3, Original_RE_Por_4, Original_RE_Por_5, Original_Serie_Original)
        End Function
    End Class
    
End Namespace
