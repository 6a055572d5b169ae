Option Strict Off
Option Explicit On

Namespace DsConfigCajonEspecialTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Config_CajonEspecialTableAdapter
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
            tableMapping.DataSetTable = "Config_CajonEspecial"
            tableMapping.ColumnMappings.Add("Terminal", "Terminal")
            tableMapping.ColumnMappings.Add("Activo", "Activo")
            tableMapping.ColumnMappings.Add("Tipo", "Tipo")
            tableMapping.ColumnMappings.Add("Db2CashIP", "Db2CashIP")
            tableMapping.ColumnMappings.Add("SmartTill__EPOS_xml_files", "SmartTill__EPOS_xml_files")
            tableMapping.ColumnMappings.Add("SmartTill_TILL_Folder", "SmartTill_TILL_Folder")
            tableMapping.ColumnMappings.Add("SmartTill_DISreport_Folder", "SmartTill_DISreport_Folder")
            tableMapping.ColumnMappings.Add("SmartTill_STA_Folder", "SmartTill_STA_Folder")
            tableMapping.ColumnMappings.Add("SmartTill_XML_Output_Folder", "SmartTill_XML_Output_Folder")
            tableMapping.ColumnMappings.Add("SmartTill_ModoDemo", "SmartTill_ModoDemo")
            tableMapping.ColumnMappings.Add("SmartTill_DataFolder", "SmartTill_DataFolder")
            tableMapping.ColumnMappings.Add("SmartTill_ProgarmFolder", "SmartTill_ProgarmFolder")
            tableMapping.ColumnMappings.Add("SmartTill_VerDiscrepancias", "SmartTill_VerDiscrepancias")
            tableMapping.ColumnMappings.Add("SmartTill_DiscrepanciaMinima", "SmartTill_DiscrepanciaMinima")
            tableMapping.ColumnMappings.Add("SmartTill_GestionarDeposito", "SmartTill_GestionarDeposito")
            tableMapping.ColumnMappings.Add("SmartTill_SerialPort", "SmartTill_SerialPort")
            tableMapping.ColumnMappings.Add("SmartTill_IPaddress", "SmartTill_IPaddress")
            tableMapping.ColumnMappings.Add("SmartTill_IPport", "SmartTill_IPport")
            tableMapping.ColumnMappings.Add("SmartTill_ForzarDepositoCaja", "SmartTill_ForzarDepositoCaja")
            tableMapping.ColumnMappings.Add("SmartTill_TestConexion", "SmartTill_TestConexion")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[Config_CajonEspecial] WHERE (([Terminal] = @Original_Terminal)"& _ 
                " AND ([Activo] = @Original_Activo) AND ([Tipo] = @Original_Tipo) AND ([Db2CashIP"& _ 
                "] = @Original_Db2CashIP) AND ([SmartTill__EPOS_xml_files] = @Original_SmartTill_"& _ 
                "_EPOS_xml_files) AND ([SmartTill_TILL_Folder] = @Original_SmartTill_TILL_Folder)"& _ 
                " AND ([SmartTill_DISreport_Folder] = @Original_SmartTill_DISreport_Folder) AND (["& _ 
                "SmartTill_STA_Folder] = @Original_SmartTill_STA_Folder) AND ([SmartTill_XML_Outp"& _ 
                "ut_Folder] = @Original_SmartTill_XML_Output_Folder) AND ([SmartTill_ModoDemo] = @"& _ 
                "Original_SmartTill_ModoDemo) AND ([SmartTill_DataFolder] = @Original_SmartTill_Da"& _ 
                "taFolder) AND ([SmartTill_ProgarmFolder] = @Original_SmartTill_ProgarmFolder) AND"& _ 
                " ([SmartTill_VerDiscrepancias] = @Original_SmartTill_VerDiscrepancias) AND ([Sma"& _ 
                "rtTill_DiscrepanciaMinima] = @Original_SmartTill_DiscrepanciaMinima) AND ([Smart"& _ 
                "Till_GestionarDeposito] = @Original_SmartTill_GestionarDeposito) AND ([SmartTill"& _ 
                "_SerialPort] = @Original_SmartTill_SerialPort) AND ([SmartTill_IPaddress] = @Ori"& _ 
                "ginal_SmartTill_IPaddress) AND ([SmartTill_IPport] = @Original_SmartTill_IPport)"& _ 
                " AND ([SmartTill_ForzarDepositoCaja] = @Original_SmartTill_ForzarDepositoCaja) A"& _ 
                "ND ([SmartTill_TestConexion] = @Original_SmartTill_TestConexion))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Activo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Db2CashIP", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Db2CashIP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SmartTill__EPOS_xml_files", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SmartTill__EPOS_xml_files", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SmartTill_TILL_Folder", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SmartTill_TILL_Folder", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SmartTill_DISreport_Folder", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SmartTill_DISreport_Folder", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SmartTill_STA_Folder", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SmartTill_STA_Folder", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SmartTill_XML_Output_Folder", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SmartTill_XML_Output_Folder", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SmartTill_ModoDemo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SmartTill_ModoDemo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SmartTill_DataFolder", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SmartTill_DataFolder", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SmartTill_ProgarmFolder", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SmartTill_ProgarmFolder", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SmartTill_VerDiscrepancias", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SmartTill_VerDiscrepancias", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SmartTill_DiscrepanciaMinima", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "SmartTill_DiscrepanciaMinima", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SmartTill_GestionarDeposito", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SmartTill_GestionarDeposito", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SmartTill_SerialPort", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "SmartTill_SerialPort", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SmartTill_IPaddress", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SmartTill_IPaddress", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SmartTill_IPport", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "SmartTill_IPport", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SmartTill_ForzarDepositoCaja", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SmartTill_ForzarDepositoCaja", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SmartTill_TestConexion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SmartTill_TestConexion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[Config_CajonEspecial] ([Terminal], [Activo], [Tipo], [Db2CashI"& _ 
                "P], [SmartTill__EPOS_xml_files], [SmartTill_TILL_Folder], [SmartTill_DISreport_Fo"& _ 
                "lder], [SmartTill_STA_Folder], [SmartTill_XML_Output_Folder], [SmartTill_ModoDemo"& _ 
                "], [SmartTill_DataFolder], [SmartTill_ProgarmFolder], [SmartTill_VerDiscrepancias"& _ 
                "], [SmartTill_DiscrepanciaMinima], [SmartTill_GestionarDeposito], [SmartTill_Seri"& _ 
                "alPort], [SmartTill_IPaddress], [SmartTill_IPport], [SmartTill_ForzarDepositoCaja"& _ 
                "], [SmartTill_TestConexion]) VALUES (@Terminal, @Activo, @Tipo, @Db2CashIP, @Sma"& _ 
                "rtTill__EPOS_xml_files, @SmartTill_TILL_Folder, @SmartTill_DISreport_Folder, @Sm"& _ 
                "artTill_STA_Folder, @SmartTill_XML_Output_Folder, @SmartTill_ModoDemo, @SmartTill"& _ 
                "_DataFolder, @SmartTill_ProgarmFolder, @SmartTill_VerDiscrepancias, @SmartTill_D"& _ 
                "iscrepanciaMinima, @SmartTill_GestionarDeposito, @SmartTill_SerialPort, @SmartTil"& _ 
                "l_IPaddress, @SmartTill_IPport, @SmartTill_ForzarDepositoCaja, @SmartTill_TestCon"& _ 
                "exion);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Te"& _ 
                "rminal, Activo, Tipo, Db2CashIP, SmartTill__EPOS_xml_files, SmartTill_TILL_Folder"& _ 
                ", SmartTill_DISreport_Folder, SmartTill_STA_Folder, SmartTill_XML_Output_Folder, "& _ 
                "SmartTill_ModoDemo, SmartTill_DataFolder, SmartTill_ProgarmFolder, SmartTill_Ver"& _ 
                "Discrepancias, SmartTill_DiscrepanciaMinima, SmartTill_GestionarDeposito, SmartTi"& _ 
                "ll_SerialPort, SmartTill_IPaddress, SmartTill_IPport, SmartTill_ForzarDepositoCaj"& _ 
                "a, SmartTill_TestConexion FROM Config_CajonEspecial WHERE (Terminal = @Terminal)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Activo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Db2CashIP", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Db2CashIP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SmartTill__EPOS_xml_files", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SmartTill__EPOS_xml_files", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SmartTill_TILL_Folder", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SmartTill_TILL_Folder", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SmartTill_DISreport_Folder", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SmartTill_DISreport_Folder", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SmartTill_STA_Folder", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SmartTill_STA_Folder", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SmartTill_XML_Output_Folder", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SmartTill_XML_Output_Folder", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SmartTill_ModoDemo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SmartTill_ModoDemo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SmartTill_DataFolder", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SmartTill_DataFolder", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SmartTill_ProgarmFolder", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SmartTill_ProgarmFolder", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SmartTill_VerDiscrepancias", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SmartTill_VerDiscrepancias", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SmartTill_DiscrepanciaMinima", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "SmartTill_DiscrepanciaMinima", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SmartTill_GestionarDeposito", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SmartTill_GestionarDeposito", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SmartTill_SerialPort", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "SmartTill_SerialPort", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SmartTill_IPaddress", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SmartTill_IPaddress", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SmartTill_IPport", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "SmartTill_IPport", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SmartTill_ForzarDepositoCaja", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SmartTill_ForzarDepositoCaja", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SmartTill_TestConexion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SmartTill_TestConexion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[Config_CajonEspecial] SET [Terminal] = @Terminal, [Activo] = @Activ"& _ 
                "o, [Tipo] = @Tipo, [Db2CashIP] = @Db2CashIP, [SmartTill__EPOS_xml_files] = @Smar"& _ 
                "tTill__EPOS_xml_files, [SmartTill_TILL_Folder] = @SmartTill_TILL_Folder, [SmartTi"& _ 
                "ll_DISreport_Folder] = @SmartTill_DISreport_Folder, [SmartTill_STA_Folder] = @Sm"& _ 
                "artTill_STA_Folder, [SmartTill_XML_Output_Folder] = @SmartTill_XML_Output_Folder,"& _ 
                " [SmartTill_ModoDemo] = @SmartTill_ModoDemo, [SmartTill_DataFolder] = @SmartTill_"& _ 
                "DataFolder, [SmartTill_ProgarmFolder] = @SmartTill_ProgarmFolder, [SmartTill_VerD"& _ 
                "iscrepancias] = @SmartTill_VerDiscrepancias, [SmartTill_DiscrepanciaMinima] = @Sm"& _ 
                "artTill_DiscrepanciaMinima, [SmartTill_GestionarDeposito] = @SmartTill_GestionarDe"& _ 
                "posito, [SmartTill_SerialPort] = @SmartTill_SerialPort, [SmartTill_IPaddress] = @S"& _ 
                "martTill_IPaddress, [SmartTill_IPport] = @SmartTill_IPport, [SmartTill_ForzarDepo"& _ 
                "sitoCaja] = @SmartTill_ForzarDepositoCaja, [SmartTill_TestConexion] = @SmartTill_"& _ 
                "TestConexion WHERE (([Terminal] = @Original_Terminal) AND ([Activo] = @Original_A"& _ 
                "ctivo) AND ([Tipo] = @Original_Tipo) AND ([Db2CashIP] = @Original_Db2CashIP) AND "& _ 
                "([SmartTill__EPOS_xml_files] = @Original_SmartTill__EPOS_xml_files) AND ([SmartTi"& _ 
                "ll_TILL_Folder] = @Original_SmartTill_TILL_Folder) AND ([SmartTill_DISreport_Fold"& _ 
                "er] = @Original_SmartTill_DISreport_Folder) AND ([SmartTill_STA_Folder] = @Origin"& _ 
                "al_SmartTill_STA_Folder) AND ([SmartTill_XML_Output_Folder] = @Original_SmartTill"& _ 
                "_XML_Output_Folder) AND ([SmartTill_ModoDemo] = @Original_SmartTill_ModoDemo) AND"& _ 
                " ([SmartTill_DataFolder] = @Original_SmartTill_DataFolder) AND ([SmartTill_Progar"& _ 
                "mFolder] = @Original_SmartTill_ProgarmFolder) AND ([SmartTill_VerDiscrepancias] = "& _ 
                "@Original_SmartTill_VerDiscrepancias) AND ([SmartTill_DiscrepanciaMinima] = @Orig"& _ 
                "inal_SmartTill_DiscrepanciaMinima) AND ([SmartTill_GestionarDeposito] = @Original"& _ 
                "_SmartTill_GestionarDeposito) AND ([SmartTill_SerialPort] = @Original_SmartTill_S"& _ 
                "erialPort) AND ([SmartTill_IPaddress] = @Original_SmartTill_IPaddress) AND ([Smar"& _ 
                "tTill_IPport] = @Original_SmartTill_IPport) AND ([SmartTill_ForzarDepositoCaja] ="& _ 
                " @Original_SmartTill_ForzarDepositoCaja) AND ([SmartTill_TestConexion] = @Origina"& _ 
                "l_SmartTill_TestConexion));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Terminal, Act"& _ 
                "ivo, Tipo, Db2CashIP, SmartTill__EPOS_xml_files, SmartTill_TILL_Folder, SmartTill"& _ 
                "_DISreport_Folder, SmartTill_STA_Folder, SmartTill_XML_Output_Folder, SmartTill_M"& _ 
                "odoDemo, SmartTill_DataFolder, SmartTill_ProgarmFolder, SmartTill_VerDiscrepancia"& _ 
                "s, SmartTill_DiscrepanciaMinima, SmartTill_GestionarDeposito, SmartTill_SerialPor"& _ 
                "t, SmartTill_IPaddress, SmartTill_IPport, SmartTill_ForzarDepositoCaja, SmartTill"& _ 
                "_TestConexion FROM Config_CajonEspecial WHERE (Terminal = @Terminal)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Activo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Db2CashIP", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Db2CashIP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SmartTill__EPOS_xml_files", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SmartTill__EPOS_xml_files", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SmartTill_TILL_Folder", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SmartTill_TILL_Folder", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SmartTill_DISreport_Folder", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SmartTill_DISreport_Folder", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SmartTill_STA_Folder", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SmartTill_STA_Folder", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SmartTill_XML_Output_Folder", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SmartTill_XML_Output_Folder", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SmartTill_ModoDemo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SmartTill_ModoDemo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SmartTill_DataFolder", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SmartTill_DataFolder", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SmartTill_ProgarmFolder", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SmartTill_ProgarmFolder", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SmartTill_VerDiscrepancias", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SmartTill_VerDiscrepancias", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SmartTill_DiscrepanciaMinima", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "SmartTill_DiscrepanciaMinima", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SmartTill_GestionarDeposito", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SmartTill_GestionarDeposito", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SmartTill_SerialPort", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "SmartTill_SerialPort", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SmartTill_IPaddress", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SmartTill_IPaddress", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SmartTill_IPport", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "SmartTill_IPport", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SmartTill_ForzarDepositoCaja", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SmartTill_ForzarDepositoCaja", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SmartTill_TestConexion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SmartTill_TestConexion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Activo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Db2CashIP", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Db2CashIP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SmartTill__EPOS_xml_files", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SmartTill__EPOS_xml_files", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SmartTill_TILL_Folder", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SmartTill_TILL_Folder", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SmartTill_DISreport_Folder", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SmartTill_DISreport_Folder", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SmartTill_STA_Folder", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SmartTill_STA_Folder", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SmartTill_XML_Output_Folder", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SmartTill_XML_Output_Folder", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SmartTill_ModoDemo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SmartTill_ModoDemo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SmartTill_DataFolder", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SmartTill_DataFolder", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SmartTill_ProgarmFolder", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SmartTill_ProgarmFolder", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SmartTill_VerDiscrepancias", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SmartTill_VerDiscrepancias", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SmartTill_DiscrepanciaMinima", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "SmartTill_DiscrepanciaMinima", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SmartTill_GestionarDeposito", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SmartTill_GestionarDeposito", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SmartTill_SerialPort", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "SmartTill_SerialPort", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SmartTill_IPaddress", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SmartTill_IPaddress", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SmartTill_IPport", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "SmartTill_IPport", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SmartTill_ForzarDepositoCaja", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SmartTill_ForzarDepositoCaja", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SmartTill_TestConexion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SmartTill_TestConexion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.CapaDatos.My.MySettings.Default.CapaDatosConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT Terminal, Activo, Tipo, Db2CashIP, SmartTill__EPOS_xml_files, SmartTill_TI"& _ 
                "LL_Folder, SmartTill_DISreport_Folder, SmartTill_STA_Folder, SmartTill_XML_Outpu"& _ 
                "t_Folder, SmartTill_ModoDemo, SmartTill_DataFolder, SmartTill_ProgarmFolder, Smar"& _ 
                "tTill_VerDiscrepancias, SmartTill_DiscrepanciaMinima, SmartTill_GestionarDeposito"& _ 
                ", SmartTill_SerialPort, SmartTill_IPaddress, SmartTill_IPport, SmartTill_ForzarDe"& _ 
                "positoCaja, SmartTill_TestConexion FROM dbo.Config_CajonEspecial"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsConfigCajonEspecial.Config_CajonEspecialDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsConfigCajonEspecial.Config_CajonEspecialDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsConfigCajonEspecial.Config_CajonEspecialDataTable = New DsConfigCajonEspecial.Config_CajonEspecialDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsConfigCajonEspecial.Config_CajonEspecialDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsConfigCajonEspecial) As Integer
            Return Me.Adapter.Update(dataSet, "Config_CajonEspecial")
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
        Public Overloads Overridable Function Delete(ByVal Original_Terminal As Decimal, ByVal Original_Activo As Boolean, ByVal Original_Tipo As Decimal, ByVal Original_Db2CashIP As String, ByVal Original_SmartTill__EPOS_xml_files As String, ByVal Original_SmartTill_TILL_Folder As String, ByVal Original_SmartTill_DISreport_Folder As String, ByVal Original_SmartTill_STA_Folder As String, ByVal Original_SmartTill_XML_Output_Folder As String, ByVal Original_SmartTill_ModoDemo As Boolean, ByVal Original_SmartTill_DataFolder As String, ByVal Original_SmartTill_ProgarmFolder As String, ByVal Original_SmartTill_VerDiscrepancias As Boolean, ByVal Original_SmartTill_DiscrepanciaMinima As Decimal, ByVal Original_SmartTill_GestionarDeposito As Boolean, ByVal Original_SmartTill_SerialPort As Decimal, ByVal Original_SmartTill_IPaddress As String, ByVal Original_SmartTill_IPport As Decimal, ByVal Original_SmartTill_ForzarDepositoCaja As Boolean, ByVal Original_SmartTill_TestConexion As Boolean) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Terminal,Decimal)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Activo,Boolean)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Tipo,Decimal)
            If (Original_Db2CashIP Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Db2CashIP")
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Db2CashIP,String)
            End If
            If (Original_SmartTill__EPOS_xml_files Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SmartTill__EPOS_xml_files")
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_SmartTill__EPOS_xml_files,String)
            End If
            If (Original_SmartTill_TILL_Folder Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SmartTill_TILL_Folder")
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_SmartTill_TILL_Folder,String)
            End If
            If (Original_SmartTill_DISreport_Folder Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SmartTill_DISreport_Folder")
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_SmartTill_DISreport_Folder,String)
            End If
            If (Original_SmartTill_STA_Folder Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SmartTill_STA_Folder")
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_SmartTill_STA_Folder,String)
            End If
            If (Original_SmartTill_XML_Output_Folder Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SmartTill_XML_Output_Folder")
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_SmartTill_XML_Output_Folder,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_SmartTill_ModoDemo,Boolean)
            If (Original_SmartTill_DataFolder Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SmartTill_DataFolder")
            Else
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_SmartTill_DataFolder,String)
            End If
            If (Original_SmartTill_ProgarmFolder Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SmartTill_ProgarmFolder")
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_SmartTill_ProgarmFolder,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_SmartTill_VerDiscrepancias,Boolean)
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_SmartTill_DiscrepanciaMinima,Decimal)
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_SmartTill_GestionarDeposito,Boolean)
            Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_SmartTill_SerialPort,Decimal)
            If (Original_SmartTill_IPaddress Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SmartTill_IPaddress")
            Else
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_SmartTill_IPaddress,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_SmartTill_IPport,Decimal)
            Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_SmartTill_ForzarDepositoCaja,Boolean)
            Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_SmartTill_TestConexion,Boolean)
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
        Public Overloads Overridable Function Insert(ByVal Terminal As Decimal, ByVal Activo As Boolean, ByVal Tipo As Decimal, ByVal Db2CashIP As String, ByVal SmartTill__EPOS_xml_files As String, ByVal SmartTill_TILL_Folder As String, ByVal SmartTill_DISreport_Folder As String, ByVal SmartTill_STA_Folder As String, ByVal SmartTill_XML_Output_Folder As String, ByVal SmartTill_ModoDemo As Boolean, ByVal SmartTill_DataFolder As String, ByVal SmartTill_ProgarmFolder As String, ByVal SmartTill_VerDiscrepancias As Boolean, ByVal SmartTill_DiscrepanciaMinima As Decimal, ByVal SmartTill_GestionarDeposito As Boolean, ByVal SmartTill_SerialPort As Decimal, ByVal SmartTill_IPaddress As String, ByVal SmartTill_IPport As Decimal, ByVal SmartTill_ForzarDepositoCaja As Boolean, ByVal SmartTill_TestConexion As Boolean) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Terminal,Decimal)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(Activo,Boolean)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(Tipo,Decimal)
            If (Db2CashIP Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Db2CashIP")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Db2CashIP,String)
            End If
            If (SmartTill__EPOS_xml_files Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SmartTill__EPOS_xml_files")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(SmartTill__EPOS_xml_files,String)
            End If
            If (SmartTill_TILL_Folder Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SmartTill_TILL_Folder")
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(SmartTill_TILL_Folder,String)
            End If
            If (SmartTill_DISreport_Folder Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SmartTill_DISreport_Folder")
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(SmartTill_DISreport_Folder,String)
            End If
            If (SmartTill_STA_Folder Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SmartTill_STA_Folder")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(SmartTill_STA_Folder,String)
            End If
            If (SmartTill_XML_Output_Folder Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SmartTill_XML_Output_Folder")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(SmartTill_XML_Output_Folder,String)
            End If
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(SmartTill_ModoDemo,Boolean)
            If (SmartTill_DataFolder Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SmartTill_DataFolder")
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(SmartTill_DataFolder,String)
            End If
            If (SmartTill_ProgarmFolder Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SmartTill_ProgarmFolder")
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(SmartTill_ProgarmFolder,String)
            End If
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(SmartTill_VerDiscrepancias,Boolean)
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(SmartTill_DiscrepanciaMinima,Decimal)
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(SmartTill_GestionarDeposito,Boolean)
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(SmartTill_SerialPort,Decimal)
            If (SmartTill_IPaddress Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SmartTill_IPaddress")
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(SmartTill_IPaddress,String)
            End If
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(SmartTill_IPport,Decimal)
            Me.Adapter.InsertCommand.Parameters(18).Value = CType(SmartTill_ForzarDepositoCaja,Boolean)
            Me.Adapter.InsertCommand.Parameters(19).Value = CType(SmartTill_TestConexion,Boolean)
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
                    ByVal Terminal As Decimal,  _
                    ByVal Activo As Boolean,  _
                    ByVal Tipo As Decimal,  _
                    ByVal Db2CashIP As String,  _
                    ByVal SmartTill__EPOS_xml_files As String,  _
                    ByVal SmartTill_TILL_Folder As String,  _
                    ByVal SmartTill_DISreport_Folder As String,  _
                    ByVal SmartTill_STA_Folder As String,  _
                    ByVal SmartTill_XML_Output_Folder As String,  _
                    ByVal SmartTill_ModoDemo As Boolean,  _
                    ByVal SmartTill_DataFolder As String,  _
                    ByVal SmartTill_ProgarmFolder As String,  _
                    ByVal SmartTill_VerDiscrepancias As Boolean,  _
                    ByVal SmartTill_DiscrepanciaMinima As Decimal,  _
                    ByVal SmartTill_GestionarDeposito As Boolean,  _
                    ByVal SmartTill_SerialPort As Decimal,  _
                    ByVal SmartTill_IPaddress As String,  _
                    ByVal SmartTill_IPport As Decimal,  _
                    ByVal SmartTill_ForzarDepositoCaja As Boolean,  _
                    ByVal SmartTill_TestConexion As Boolean,  _
                    ByVal Original_Terminal As Decimal,  _
                    ByVal Original_Activo As Boolean,  _
                    ByVal Original_Tipo As Decimal,  _
                    ByVal Original_Db2CashIP As String,  _
                    ByVal Original_SmartTill__EPOS_xml_files As String,  _
                    ByVal Original_SmartTill_TILL_Folder As String,  _
                    ByVal Original_SmartTill_DISreport_Folder As String,  _
                    ByVal Original_SmartTill_STA_Folder As String,  _
                    ByVal Original_SmartTill_XML_Output_Folder As String,  _
                    ByVal Original_SmartTill_ModoDemo As Boolean,  _
                    ByVal Original_SmartTill_DataFolder As String,  _
                    ByVal Original_SmartTill_ProgarmFolder As String,  _
                    ByVal Original_SmartTill_VerDiscrepancias As Boolean,  _
                    ByVal Original_SmartTill_DiscrepanciaMinima As Decimal,  _
                    ByVal Original_SmartTill_GestionarDeposito As Boolean,  _
                    ByVal Original_SmartTill_SerialPort As Decimal,  _
                    ByVal Original_SmartTill_IPaddress As String,  _
                    ByVal Original_SmartTill_IPport As Decimal,  _
                    ByVal Original_SmartTill_ForzarDepositoCaja As Boolean,  _
                    ByVal Original_SmartTill_TestConexion As Boolean) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Terminal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Activo,Boolean)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Tipo,Decimal)
            If (Db2CashIP Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Db2CashIP")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Db2CashIP,String)
            End If
            If (SmartTill__EPOS_xml_files Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SmartTill__EPOS_xml_files")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(SmartTill__EPOS_xml_files,String)
            End If
            If (SmartTill_TILL_Folder Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SmartTill_TILL_Folder")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(SmartTill_TILL_Folder,String)
            End If
            If (SmartTill_DISreport_Folder Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SmartTill_DISreport_Folder")
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(SmartTill_DISreport_Folder,String)
            End If
            If (SmartTill_STA_Folder Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SmartTill_STA_Folder")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(SmartTill_STA_Folder,String)
            End If
            If (SmartTill_XML_Output_Folder Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SmartTill_XML_Output_Folder")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(SmartTill_XML_Output_Folder,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(SmartTill_ModoDemo,Boolean)
            If (SmartTill_DataFolder Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SmartTill_DataFolder")
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(SmartTill_DataFolder,String)
            End If
            If (SmartTill_ProgarmFolder Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SmartTill_ProgarmFolder")
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(SmartTill_ProgarmFolder,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(SmartTill_VerDiscrepancias,Boolean)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(SmartTill_DiscrepanciaMinima,Decimal)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(SmartTill_GestionarDeposito,Boolean)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(SmartTill_SerialPort,Decimal)
            If (SmartTill_IPaddress Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SmartTill_IPaddress")
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(SmartTill_IPaddress,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(SmartTill_IPport,Decimal)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(SmartTill_ForzarDepositoCaja,Boolean)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(SmartTill_TestConexion,Boolean)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_Terminal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_Activo,Boolean)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_Tipo,Decimal)
            If (Original_Db2CashIP Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Db2CashIP")
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_Db2CashIP,String)
            End If
            If (Original_SmartTill__EPOS_xml_files Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SmartTill__EPOS_xml_files")
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_SmartTill__EPOS_xml_files,String)
            End If
            If (Original_SmartTill_TILL_Folder Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SmartTill_TILL_Folder")
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_SmartTill_TILL_Folder,String)
            End If
            If (Original_SmartTill_DISreport_Folder Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SmartTill_DISreport_Folder")
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_SmartTill_DISreport_Folder,String)
            End If
            If (Original_SmartTill_STA_Folder Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SmartTill_STA_Folder")
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_SmartTill_STA_Folder,String)
            End If
            If (Original_SmartTill_XML_Output_Folder Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SmartTill_XML_Output_Folder")
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_SmartTill_XML_Output_Folder,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_SmartTill_ModoDemo,Boolean)
            If (Original_SmartTill_DataFolder Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SmartTill_DataFolder")
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Original_SmartTill_DataFolder,String)
            End If
            If (Original_SmartTill_ProgarmFolder Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SmartTill_ProgarmFolder")
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Original_SmartTill_ProgarmFolder,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Original_SmartTill_VerDiscrepancias,Boolean)
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Original_SmartTill_DiscrepanciaMinima,Decimal)
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Original_SmartTill_GestionarDeposito,Boolean)
            Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Original_SmartTill_SerialPort,Decimal)
            If (Original_SmartTill_IPaddress Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SmartTill_IPaddress")
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Original_SmartTill_IPaddress,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Original_SmartTill_IPport,Decimal)
            Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Original_SmartTill_ForzarDepositoCaja,Boolean)
            Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Original_SmartTill_TestConexion,Boolean)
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
                    ByVal Activo As Boolean,  _
                    ByVal Tipo As Decimal,  _
                    ByVal Db2CashIP As String,  _
                    ByVal SmartTill__EPOS_xml_files As String,  _
                    ByVal SmartTill_TILL_Folder As String,  _
                    ByVal SmartTill_DISreport_Folder As String,  _
                    ByVal SmartTill_STA_Folder As String,  _
                    ByVal SmartTill_XML_Output_Folder As String,  _
                    ByVal SmartTill_ModoDemo As Boolean,  _
                    ByVal SmartTill_DataFolder As String,  _
                    ByVal SmartTill_ProgarmFolder As String,  _
                    ByVal SmartTill_VerDiscrepancias As Boolean,  _
                    ByVal SmartTill_DiscrepanciaMinima As Decimal,  _
                    ByVal SmartTill_GestionarDeposito As Boolean,  _
                    ByVal SmartTill_SerialPort As Decimal,  _
                    ByVal SmartTill_IPaddress As String,  _
                    ByVal SmartTill_IPport As Decimal,  _
                    ByVal SmartTill_ForzarDepositoCaja As Boolean,  _
                    ByVal SmartTill_TestConexion As Boolean,  _
                    ByVal Original_Terminal As Decimal,  _
                    ByVal Original_Activo As Boolean,  _
                    ByVal Original_Tipo As Decimal,  _
                    ByVal Original_Db2CashIP As String,  _
                    ByVal Original_SmartTill__EPOS_xml_files As String,  _
                    ByVal Original_SmartTill_TILL_Folder As String,  _
                    ByVal Original_SmartTill_DISreport_Folder As String,  _
                    ByVal Original_SmartTill_STA_Folder As String,  _
                    ByVal Original_SmartTill_XML_Output_Folder As String,  _
                    ByVal Original_SmartTill_ModoDemo As Boolean,  _
                    ByVal Original_SmartTill_DataFolder As String,  _
                    ByVal Original_SmartTill_ProgarmFolder As String,  _
                    ByVal Original_SmartTill_VerDiscrepancias As Boolean,  _
                    ByVal Original_SmartTill_DiscrepanciaMinima As Decimal,  _
                    ByVal Original_SmartTill_GestionarDeposito As Boolean,  _
                    ByVal Original_SmartTill_SerialPort As Decimal,  _
                    ByVal Original_SmartTill_IPaddress As String,  _
                    ByVal Original_SmartTill_IPport As Decimal,  _
                    ByVal Original_SmartTill_ForzarDepositoCaja As Boolean,  _
                    ByVal Original_SmartTill_TestConexion As Boolean) As Integer
            Return Me.Update(Original_Terminal, Activo, Tipo, Db2CashIP, SmartTill__EPOS_xml_files, SmartTill_TILL_Folder, SmartTill_DISreport_Folder, SmartTill_STA_Folder, SmartTill_XML_Output_Folder, SmartTill_ModoDemo, SmartTill_DataFolder, SmartTill_ProgarmFolder, SmartTill_VerDiscrepancias, SmartTill_DiscrepanciaMinima, SmartTill_GestionarDeposito, SmartTill_SerialPort, SmartTill_IPaddress, SmartTill_IPport, SmartTill_ForzarDepositoCaja, SmartTill_TestConexion, Original_Terminal, Original_Activo, Original_Tipo, Original_Db2CashIP, Original_SmartTill__EPOS_xml_files, Original_SmartTill_TILL_Folder, Original_SmartTill_DISreport_Folder, Original_SmartTill_STA_Folder, Original_SmartTill_XML_Output_Folder, Original_SmartTill_ModoDemo, Original_SmartTill_DataFolder, Original_SmartTill_ProgarmFolder, Original_SmartTill_VerDiscrepancias, Original_SmartTill_DiscrepanciaMinima, Original_SmartTill_GestionarDeposito, Original_SmartTill_SerialPort, Original_SmartTill_IPaddress, Original_SmartTill_IPport, Original_SmartTill_ForzarDepositoCaja, Original_SmartTill_TestConexion)
        End Function
    End Class
    
End Namespace
