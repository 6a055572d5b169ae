Option Strict Off
Option Explicit On

Namespace DsCintaDeControlTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class ParamCintaDeControlTableAdapter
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
            tableMapping.DataSetTable = "ParamCintaDeControl"
            tableMapping.ColumnMappings.Add("CodTerminal", "CodTerminal")
            tableMapping.ColumnMappings.Add("CodImpresora", "CodImpresora")
            tableMapping.ColumnMappings.Add("Directorio_Disco", "Directorio_Disco")
            tableMapping.ColumnMappings.Add("TB_Disenyo_Pantalla", "TB_Disenyo_Pantalla")
            tableMapping.ColumnMappings.Add("TB_Disenyo_Impresora", "TB_Disenyo_Impresora")
            tableMapping.ColumnMappings.Add("TB_Disenyo_Disco", "TB_Disenyo_Disco")
            tableMapping.ColumnMappings.Add("TM_Disenyo_Pantalla", "TM_Disenyo_Pantalla")
            tableMapping.ColumnMappings.Add("TM_Disenyo_Impresora", "TM_Disenyo_Impresora")
            tableMapping.ColumnMappings.Add("TM_Disenyo_Disco", "TM_Disenyo_Disco")
            tableMapping.ColumnMappings.Add("FM_Disenyo_Pantalla", "FM_Disenyo_Pantalla")
            tableMapping.ColumnMappings.Add("FM_Disenyo_Impresora", "FM_Disenyo_Impresora")
            tableMapping.ColumnMappings.Add("FM_Disenyo_Disco", "FM_Disenyo_Disco")
            tableMapping.ColumnMappings.Add("FA_Disenyo_Pantalla", "FA_Disenyo_Pantalla")
            tableMapping.ColumnMappings.Add("FA_Disenyo_Impresora", "FA_Disenyo_Impresora")
            tableMapping.ColumnMappings.Add("FA_Disenyo_Disco", "FA_Disenyo_Disco")
            tableMapping.ColumnMappings.Add("FR_Disenyo_Pantalla", "FR_Disenyo_Pantalla")
            tableMapping.ColumnMappings.Add("FR_Disenyo_Impresora", "FR_Disenyo_Impresora")
            tableMapping.ColumnMappings.Add("FR_Disenyo_Disco", "FR_Disenyo_Disco")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [ParamCintaDeControl] WHERE (([CodTerminal] = @Original_CodTerminal)"& _ 
                " AND ([CodImpresora] = @Original_CodImpresora) AND ([Directorio_Disco] = @Origin"& _ 
                "al_Directorio_Disco) AND ([TB_Disenyo_Pantalla] = @Original_TB_Disenyo_Pantalla)"& _ 
                " AND ([TB_Disenyo_Impresora] = @Original_TB_Disenyo_Impresora) AND ([TB_Disenyo_"& _ 
                "Disco] = @Original_TB_Disenyo_Disco) AND ([TM_Disenyo_Pantalla] = @Original_TM_D"& _ 
                "isenyo_Pantalla) AND ([TM_Disenyo_Impresora] = @Original_TM_Disenyo_Impresora) AN"& _ 
                "D ([TM_Disenyo_Disco] = @Original_TM_Disenyo_Disco) AND ([FM_Disenyo_Pantalla] ="& _ 
                " @Original_FM_Disenyo_Pantalla) AND ([FM_Disenyo_Impresora] = @Original_FM_Diseny"& _ 
                "o_Impresora) AND ([FM_Disenyo_Disco] = @Original_FM_Disenyo_Disco) AND ([FA_Disen"& _ 
                "yo_Pantalla] = @Original_FA_Disenyo_Pantalla) AND ([FA_Disenyo_Impresora] = @Orig"& _ 
                "inal_FA_Disenyo_Impresora) AND ([FA_Disenyo_Disco] = @Original_FA_Disenyo_Disco)"& _ 
                " AND ([FR_Disenyo_Pantalla] = @Original_FR_Disenyo_Pantalla) AND ([FR_Disenyo_Imp"& _ 
                "resora] = @Original_FR_Disenyo_Impresora) AND ([FR_Disenyo_Disco] = @Original_FR"& _ 
                "_Disenyo_Disco))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodTerminal", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "CodTerminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodImpresora", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 2, 0, "CodImpresora", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Directorio_Disco", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Directorio_Disco", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TB_Disenyo_Pantalla", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TB_Disenyo_Pantalla", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TB_Disenyo_Impresora", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TB_Disenyo_Impresora", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TB_Disenyo_Disco", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TB_Disenyo_Disco", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TM_Disenyo_Pantalla", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TM_Disenyo_Pantalla", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TM_Disenyo_Impresora", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TM_Disenyo_Impresora", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TM_Disenyo_Disco", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TM_Disenyo_Disco", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FM_Disenyo_Pantalla", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FM_Disenyo_Pantalla", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FM_Disenyo_Impresora", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FM_Disenyo_Impresora", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FM_Disenyo_Disco", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FM_Disenyo_Disco", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FA_Disenyo_Pantalla", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FA_Disenyo_Pantalla", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FA_Disenyo_Impresora", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FA_Disenyo_Impresora", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FA_Disenyo_Disco", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FA_Disenyo_Disco", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FR_Disenyo_Pantalla", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FR_Disenyo_Pantalla", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FR_Disenyo_Impresora", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FR_Disenyo_Impresora", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FR_Disenyo_Disco", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FR_Disenyo_Disco", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [ParamCintaDeControl] ([CodTerminal], [CodImpresora], [Directorio_Dis"& _ 
                "co], [TB_Disenyo_Pantalla], [TB_Disenyo_Impresora], [TB_Disenyo_Disco], [TM_Dise"& _ 
                "nyo_Pantalla], [TM_Disenyo_Impresora], [TM_Disenyo_Disco], [FM_Disenyo_Pantalla]"& _ 
                ", [FM_Disenyo_Impresora], [FM_Disenyo_Disco], [FA_Disenyo_Pantalla], [FA_Disenyo"& _ 
                "_Impresora], [FA_Disenyo_Disco], [FR_Disenyo_Pantalla], [FR_Disenyo_Impresora], "& _ 
                "[FR_Disenyo_Disco]) VALUES (@CodTerminal, @CodImpresora, @Directorio_Disco, @TB_"& _ 
                "Disenyo_Pantalla, @TB_Disenyo_Impresora, @TB_Disenyo_Disco, @TM_Disenyo_Pantalla"& _ 
                ", @TM_Disenyo_Impresora, @TM_Disenyo_Disco, @FM_Disenyo_Pantalla, @FM_Disenyo_Im"& _ 
                "presora, @FM_Disenyo_Disco, @FA_Disenyo_Pantalla, @FA_Disenyo_Impresora, @FA_Dis"& _ 
                "enyo_Disco, @FR_Disenyo_Pantalla, @FR_Disenyo_Impresora, @FR_Disenyo_Disco);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT"& _ 
                " CodTerminal, CodImpresora, Directorio_Disco, TB_Disenyo_Pantalla, TB_Disenyo_Imp"& _ 
                "resora, TB_Disenyo_Disco, TM_Disenyo_Pantalla, TM_Disenyo_Impresora, TM_Disenyo_D"& _ 
                "isco, FM_Disenyo_Pantalla, FM_Disenyo_Impresora, FM_Disenyo_Disco, FA_Disenyo_Pa"& _ 
                "ntalla, FA_Disenyo_Impresora, FA_Disenyo_Disco, FR_Disenyo_Pantalla, FR_Disenyo_"& _ 
                "Impresora, FR_Disenyo_Disco FROM ParamCintaDeControl WHERE (CodTerminal = @CodTe"& _ 
                "rminal)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodTerminal", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "CodTerminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodImpresora", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 2, 0, "CodImpresora", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Directorio_Disco", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Directorio_Disco", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TB_Disenyo_Pantalla", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TB_Disenyo_Pantalla", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TB_Disenyo_Impresora", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TB_Disenyo_Impresora", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TB_Disenyo_Disco", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TB_Disenyo_Disco", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TM_Disenyo_Pantalla", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TM_Disenyo_Pantalla", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TM_Disenyo_Impresora", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TM_Disenyo_Impresora", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TM_Disenyo_Disco", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TM_Disenyo_Disco", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FM_Disenyo_Pantalla", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FM_Disenyo_Pantalla", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FM_Disenyo_Impresora", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FM_Disenyo_Impresora", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FM_Disenyo_Disco", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FM_Disenyo_Disco", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FA_Disenyo_Pantalla", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FA_Disenyo_Pantalla", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FA_Disenyo_Impresora", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FA_Disenyo_Impresora", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FA_Disenyo_Disco", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FA_Disenyo_Disco", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FR_Disenyo_Pantalla", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FR_Disenyo_Pantalla", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FR_Disenyo_Impresora", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FR_Disenyo_Impresora", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FR_Disenyo_Disco", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FR_Disenyo_Disco", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [ParamCintaDeControl] SET [CodTerminal] = @CodTerminal, [CodImpresora] = @"& _ 
                "CodImpresora, [Directorio_Disco] = @Directorio_Disco, [TB_Disenyo_Pantalla] = @T"& _ 
                "B_Disenyo_Pantalla, [TB_Disenyo_Impresora] = @TB_Disenyo_Impresora, [TB_Disenyo_"& _ 
                "Disco] = @TB_Disenyo_Disco, [TM_Disenyo_Pantalla] = @TM_Disenyo_Pantalla, [TM_Di"& _ 
                "senyo_Impresora] = @TM_Disenyo_Impresora, [TM_Disenyo_Disco] = @TM_Disenyo_Disco"& _ 
                ", [FM_Disenyo_Pantalla] = @FM_Disenyo_Pantalla, [FM_Disenyo_Impresora] = @FM_Dise"& _ 
                "nyo_Impresora, [FM_Disenyo_Disco] = @FM_Disenyo_Disco, [FA_Disenyo_Pantalla] = @"& _ 
                "FA_Disenyo_Pantalla, [FA_Disenyo_Impresora] = @FA_Disenyo_Impresora, [FA_Disenyo"& _ 
                "_Disco] = @FA_Disenyo_Disco, [FR_Disenyo_Pantalla] = @FR_Disenyo_Pantalla, [FR_D"& _ 
                "isenyo_Impresora] = @FR_Disenyo_Impresora, [FR_Disenyo_Disco] = @FR_Disenyo_Disc"& _ 
                "o WHERE (([CodTerminal] = @Original_CodTerminal) AND ([CodImpresora] = @Original"& _ 
                "_CodImpresora) AND ([Directorio_Disco] = @Original_Directorio_Disco) AND ([TB_Dis"& _ 
                "enyo_Pantalla] = @Original_TB_Disenyo_Pantalla) AND ([TB_Disenyo_Impresora] = @O"& _ 
                "riginal_TB_Disenyo_Impresora) AND ([TB_Disenyo_Disco] = @Original_TB_Disenyo_Dis"& _ 
                "co) AND ([TM_Disenyo_Pantalla] = @Original_TM_Disenyo_Pantalla) AND ([TM_Disenyo"& _ 
                "_Impresora] = @Original_TM_Disenyo_Impresora) AND ([TM_Disenyo_Disco] = @Origina"& _ 
                "l_TM_Disenyo_Disco) AND ([FM_Disenyo_Pantalla] = @Original_FM_Disenyo_Pantalla) "& _ 
                "AND ([FM_Disenyo_Impresora] = @Original_FM_Disenyo_Impresora) AND ([FM_Disenyo_Di"& _ 
                "sco] = @Original_FM_Disenyo_Disco) AND ([FA_Disenyo_Pantalla] = @Original_FA_Dise"& _ 
                "nyo_Pantalla) AND ([FA_Disenyo_Impresora] = @Original_FA_Disenyo_Impresora) AND "& _ 
                "([FA_Disenyo_Disco] = @Original_FA_Disenyo_Disco) AND ([FR_Disenyo_Pantalla] = @O"& _ 
                "riginal_FR_Disenyo_Pantalla) AND ([FR_Disenyo_Impresora] = @Original_FR_Disenyo_I"& _ 
                "mpresora) AND ([FR_Disenyo_Disco] = @Original_FR_Disenyo_Disco));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT CodTerminal, C"& _ 
                "odImpresora, Directorio_Disco, TB_Disenyo_Pantalla, TB_Disenyo_Impresora, TB_Dis"& _ 
                "enyo_Disco, TM_Disenyo_Pantalla, TM_Disenyo_Impresora, TM_Disenyo_Disco, FM_Dise"& _ 
                "nyo_Pantalla, FM_Disenyo_Impresora, FM_Disenyo_Disco, FA_Disenyo_Pantalla, FA_Di"& _ 
                "senyo_Impresora, FA_Disenyo_Disco, FR_Disenyo_Pantalla, FR_Disenyo_Impresora, FR"& _ 
                "_Disenyo_Disco FROM ParamCintaDeControl WHERE (CodTerminal = @CodTerminal)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodTerminal", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "CodTerminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodImpresora", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 2, 0, "CodImpresora", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Directorio_Disco", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Directorio_Disco", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TB_Disenyo_Pantalla", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TB_Disenyo_Pantalla", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TB_Disenyo_Impresora", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TB_Disenyo_Impresora", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TB_Disenyo_Disco", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TB_Disenyo_Disco", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TM_Disenyo_Pantalla", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TM_Disenyo_Pantalla", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TM_Disenyo_Impresora", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TM_Disenyo_Impresora", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TM_Disenyo_Disco", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TM_Disenyo_Disco", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FM_Disenyo_Pantalla", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FM_Disenyo_Pantalla", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FM_Disenyo_Impresora", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FM_Disenyo_Impresora", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FM_Disenyo_Disco", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FM_Disenyo_Disco", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FA_Disenyo_Pantalla", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FA_Disenyo_Pantalla", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FA_Disenyo_Impresora", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FA_Disenyo_Impresora", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FA_Disenyo_Disco", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FA_Disenyo_Disco", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FR_Disenyo_Pantalla", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FR_Disenyo_Pantalla", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FR_Disenyo_Impresora", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FR_Disenyo_Impresora", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FR_Disenyo_Disco", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FR_Disenyo_Disco", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodTerminal", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "CodTerminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodImpresora", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 2, 0, "CodImpresora", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Directorio_Disco", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Directorio_Disco", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TB_Disenyo_Pantalla", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TB_Disenyo_Pantalla", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TB_Disenyo_Impresora", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TB_Disenyo_Impresora", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TB_Disenyo_Disco", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TB_Disenyo_Disco", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TM_Disenyo_Pantalla", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TM_Disenyo_Pantalla", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TM_Disenyo_Impresora", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TM_Disenyo_Impresora", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TM_Disenyo_Disco", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TM_Disenyo_Disco", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FM_Disenyo_Pantalla", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FM_Disenyo_Pantalla", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FM_Disenyo_Impresora", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FM_Disenyo_Impresora", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FM_Disenyo_Disco", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FM_Disenyo_Disco", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FA_Disenyo_Pantalla", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FA_Disenyo_Pantalla", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FA_Disenyo_Impresora", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FA_Disenyo_Impresora", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FA_Disenyo_Disco", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FA_Disenyo_Disco", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FR_Disenyo_Pantalla", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FR_Disenyo_Pantalla", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FR_Disenyo_Impresora", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FR_Disenyo_Impresora", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FR_Disenyo_Disco", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FR_Disenyo_Disco", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT        CodTerminal, CodImpresora, Directorio_Disco, TB_Disenyo_Pantalla"& _ 
                ", TB_Disenyo_Impresora, TB_Disenyo_Disco, TM_Disenyo_Pantalla, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        "& _ 
                " TM_Disenyo_Impresora, TM_Disenyo_Disco, FM_Disenyo_Pantalla, FM_Disenyo_Impresora"& _ 
                ", FM_Disenyo_Disco, FA_Disenyo_Pantalla, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        "& _ 
                " FA_Disenyo_Impresora, FA_Disenyo_Disco, FR_Disenyo_Pantalla, FR_Disenyo_Impresor"& _ 
                "a, FR_Disenyo_Disco"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            ParamCintaDeControl"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsCintaDeControl.ParamCintaDeControlDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsCintaDeControl.ParamCintaDeControlDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsCintaDeControl.ParamCintaDeControlDataTable = New DsCintaDeControl.ParamCintaDeControlDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsCintaDeControl.ParamCintaDeControlDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsCintaDeControl) As Integer
            Return Me.Adapter.Update(dataSet, "ParamCintaDeControl")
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
        Public Overloads Overridable Function Delete(ByVal Original_CodTerminal As Decimal, ByVal Original_CodImpresora As Decimal, ByVal Original_Directorio_Disco As String, ByVal Original_TB_Disenyo_Pantalla As String, ByVal Original_TB_Disenyo_Impresora As String, ByVal Original_TB_Disenyo_Disco As String, ByVal Original_TM_Disenyo_Pantalla As String, ByVal Original_TM_Disenyo_Impresora As String, ByVal Original_TM_Disenyo_Disco As String, ByVal Original_FM_Disenyo_Pantalla As String, ByVal Original_FM_Disenyo_Impresora As String, ByVal Original_FM_Disenyo_Disco As String, ByVal Original_FA_Disenyo_Pantalla As String, ByVal Original_FA_Disenyo_Impresora As String, ByVal Original_FA_Disenyo_Disco As String, ByVal Original_FR_Disenyo_Pantalla As String, ByVal Original_FR_Disenyo_Impresora As String, ByVal Original_FR_Disenyo_Disco As String) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_CodTerminal,Decimal)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_CodImpresora,Decimal)
            If (Original_Directorio_Disco Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Directorio_Disco")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Directorio_Disco,String)
            End If
            If (Original_TB_Disenyo_Pantalla Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_TB_Disenyo_Pantalla")
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_TB_Disenyo_Pantalla,String)
            End If
            If (Original_TB_Disenyo_Impresora Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_TB_Disenyo_Impresora")
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_TB_Disenyo_Impresora,String)
            End If
            If (Original_TB_Disenyo_Disco Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_TB_Disenyo_Disco")
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_TB_Disenyo_Disco,String)
            End If
            If (Original_TM_Disenyo_Pantalla Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_TM_Disenyo_Pantalla")
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_TM_Disenyo_Pantalla,String)
            End If
            If (Original_TM_Disenyo_Impresora Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_TM_Disenyo_Impresora")
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_TM_Disenyo_Impresora,String)
            End If
            If (Original_TM_Disenyo_Disco Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_TM_Disenyo_Disco")
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_TM_Disenyo_Disco,String)
            End If
            If (Original_FM_Disenyo_Pantalla Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_FM_Disenyo_Pantalla")
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_FM_Disenyo_Pantalla,String)
            End If
            If (Original_FM_Disenyo_Impresora Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_FM_Disenyo_Impresora")
            Else
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_FM_Disenyo_Impresora,String)
            End If
            If (Original_FM_Disenyo_Disco Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_FM_Disenyo_Disco")
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_FM_Disenyo_Disco,String)
            End If
            If (Original_FA_Disenyo_Pantalla Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_FA_Disenyo_Pantalla")
            Else
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_FA_Disenyo_Pantalla,String)
            End If
            If (Original_FA_Disenyo_Impresora Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_FA_Disenyo_Impresora")
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_FA_Disenyo_Impresora,String)
            End If
            If (Original_FA_Disenyo_Disco Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_FA_Disenyo_Disco")
            Else
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_FA_Disenyo_Disco,String)
            End If
            If (Original_FR_Disenyo_Pantalla Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_FR_Disenyo_Pantalla")
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_FR_Disenyo_Pantalla,String)
            End If
            If (Original_FR_Disenyo_Impresora Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_FR_Disenyo_Impresora")
            Else
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_FR_Disenyo_Impresora,String)
            End If
            If (Original_FR_Disenyo_Disco Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_FR_Disenyo_Disco")
            Else
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_FR_Disenyo_Disco,String)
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
        Public Overloads Overridable Function Insert(ByVal CodTerminal As Decimal, ByVal CodImpresora As Decimal, ByVal Directorio_Disco As String, ByVal TB_Disenyo_Pantalla As String, ByVal TB_Disenyo_Impresora As String, ByVal TB_Disenyo_Disco As String, ByVal TM_Disenyo_Pantalla As String, ByVal TM_Disenyo_Impresora As String, ByVal TM_Disenyo_Disco As String, ByVal FM_Disenyo_Pantalla As String, ByVal FM_Disenyo_Impresora As String, ByVal FM_Disenyo_Disco As String, ByVal FA_Disenyo_Pantalla As String, ByVal FA_Disenyo_Impresora As String, ByVal FA_Disenyo_Disco As String, ByVal FR_Disenyo_Pantalla As String, ByVal FR_Disenyo_Impresora As String, ByVal FR_Disenyo_Disco As String) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(CodTerminal,Decimal)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(CodImpresora,Decimal)
            If (Directorio_Disco Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Directorio_Disco")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Directorio_Disco,String)
            End If
            If (TB_Disenyo_Pantalla Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TB_Disenyo_Pantalla")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(TB_Disenyo_Pantalla,String)
            End If
            If (TB_Disenyo_Impresora Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TB_Disenyo_Impresora")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(TB_Disenyo_Impresora,String)
            End If
            If (TB_Disenyo_Disco Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TB_Disenyo_Disco")
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(TB_Disenyo_Disco,String)
            End If
            If (TM_Disenyo_Pantalla Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TM_Disenyo_Pantalla")
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(TM_Disenyo_Pantalla,String)
            End If
            If (TM_Disenyo_Impresora Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TM_Disenyo_Impresora")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(TM_Disenyo_Impresora,String)
            End If
            If (TM_Disenyo_Disco Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TM_Disenyo_Disco")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(TM_Disenyo_Disco,String)
            End If
            If (FM_Disenyo_Pantalla Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FM_Disenyo_Pantalla")
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(FM_Disenyo_Pantalla,String)
            End If
            If (FM_Disenyo_Impresora Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FM_Disenyo_Impresora")
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(FM_Disenyo_Impresora,String)
            End If
            If (FM_Disenyo_Disco Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FM_Disenyo_Disco")
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(FM_Disenyo_Disco,String)
            End If
            If (FA_Disenyo_Pantalla Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FA_Disenyo_Pantalla")
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(FA_Disenyo_Pantalla,String)
            End If
            If (FA_Disenyo_Impresora Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FA_Disenyo_Impresora")
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(FA_Disenyo_Impresora,String)
            End If
            If (FA_Disenyo_Disco Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FA_Disenyo_Disco")
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(FA_Disenyo_Disco,String)
            End If
            If (FR_Disenyo_Pantalla Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FR_Disenyo_Pantalla")
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(FR_Disenyo_Pantalla,String)
            End If
            If (FR_Disenyo_Impresora Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FR_Disenyo_Impresora")
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(FR_Disenyo_Impresora,String)
            End If
            If (FR_Disenyo_Disco Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FR_Disenyo_Disco")
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(FR_Disenyo_Disco,String)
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
                    ByVal CodTerminal As Decimal,  _
                    ByVal CodImpresora As Decimal,  _
                    ByVal Directorio_Disco As String,  _
                    ByVal TB_Disenyo_Pantalla As String,  _
                    ByVal TB_Disenyo_Impresora As String,  _
                    ByVal TB_Disenyo_Disco As String,  _
                    ByVal TM_Disenyo_Pantalla As String,  _
                    ByVal TM_Disenyo_Impresora As String,  _
                    ByVal TM_Disenyo_Disco As String,  _
                    ByVal FM_Disenyo_Pantalla As String,  _
                    ByVal FM_Disenyo_Impresora As String,  _
                    ByVal FM_Disenyo_Disco As String,  _
                    ByVal FA_Disenyo_Pantalla As String,  _
                    ByVal FA_Disenyo_Impresora As String,  _
                    ByVal FA_Disenyo_Disco As String,  _
                    ByVal FR_Disenyo_Pantalla As String,  _
                    ByVal FR_Disenyo_Impresora As String,  _
                    ByVal FR_Disenyo_Disco As String,  _
                    ByVal Original_CodTerminal As Decimal,  _
                    ByVal Original_CodImpresora As Decimal,  _
                    ByVal Original_Directorio_Disco As String,  _
                    ByVal Original_TB_Disenyo_Pantalla As String,  _
                    ByVal Original_TB_Disenyo_Impresora As String,  _
                    ByVal Original_TB_Disenyo_Disco As String,  _
                    ByVal Original_TM_Disenyo_Pantalla As String,  _
                    ByVal Original_TM_Disenyo_Impresora As String,  _
                    ByVal Original_TM_Disenyo_Disco As String,  _
                    ByVal Original_FM_Disenyo_Pantalla As String,  _
                    ByVal Original_FM_Disenyo_Impresora As String,  _
                    ByVal Original_FM_Disenyo_Disco As String,  _
                    ByVal Original_FA_Disenyo_Pantalla As String,  _
                    ByVal Original_FA_Disenyo_Impresora As String,  _
                    ByVal Original_FA_Disenyo_Disco As String,  _
                    ByVal Original_FR_Disenyo_Pantalla As String,  _
                    ByVal Original_FR_Disenyo_Impresora As String,  _
                    ByVal Original_FR_Disenyo_Disco As String) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(CodTerminal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(CodImpresora,Decimal)
            If (Directorio_Disco Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Directorio_Disco")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Directorio_Disco,String)
            End If
            If (TB_Disenyo_Pantalla Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TB_Disenyo_Pantalla")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(TB_Disenyo_Pantalla,String)
            End If
            If (TB_Disenyo_Impresora Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TB_Disenyo_Impresora")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(TB_Disenyo_Impresora,String)
            End If
            If (TB_Disenyo_Disco Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TB_Disenyo_Disco")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(TB_Disenyo_Disco,String)
            End If
            If (TM_Disenyo_Pantalla Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TM_Disenyo_Pantalla")
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(TM_Disenyo_Pantalla,String)
            End If
            If (TM_Disenyo_Impresora Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TM_Disenyo_Impresora")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(TM_Disenyo_Impresora,String)
            End If
            If (TM_Disenyo_Disco Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TM_Disenyo_Disco")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(TM_Disenyo_Disco,String)
            End If
            If (FM_Disenyo_Pantalla Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FM_Disenyo_Pantalla")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(FM_Disenyo_Pantalla,String)
            End If
            If (FM_Disenyo_Impresora Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FM_Disenyo_Impresora")
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(FM_Disenyo_Impresora,String)
            End If
            If (FM_Disenyo_Disco Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FM_Disenyo_Disco")
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(FM_Disenyo_Disco,String)
            End If
            If (FA_Disenyo_Pantalla Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FA_Disenyo_Pantalla")
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(FA_Disenyo_Pantalla,String)
            End If
            If (FA_Disenyo_Impresora Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FA_Disenyo_Impresora")
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(FA_Disenyo_Impresora,String)
            End If
            If (FA_Disenyo_Disco Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FA_Disenyo_Disco")
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(FA_Disenyo_Disco,String)
            End If
            If (FR_Disenyo_Pantalla Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FR_Disenyo_Pantalla")
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(FR_Disenyo_Pantalla,String)
            End If
            If (FR_Disenyo_Impresora Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FR_Disenyo_Impresora")
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(FR_Disenyo_Impresora,String)
            End If
            If (FR_Disenyo_Disco Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FR_Disenyo_Disco")
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(FR_Disenyo_Disco,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_CodTerminal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_CodImpresora,Decimal)
            If (Original_Directorio_Disco Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Directorio_Disco")
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_Directorio_Disco,String)
            End If
            If (Original_TB_Disenyo_Pantalla Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_TB_Disenyo_Pantalla")
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_TB_Disenyo_Pantalla,String)
            End If
            If (Original_TB_Disenyo_Impresora Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_TB_Disenyo_Impresora")
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_TB_Disenyo_Impresora,String)
            End If
            If (Original_TB_Disenyo_Disco Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_TB_Disenyo_Disco")
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_TB_Disenyo_Disco,String)
            End If
            If (Original_TM_Disenyo_Pantalla Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_TM_Disenyo_Pantalla")
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_TM_Disenyo_Pantalla,String)
            End If
            If (Original_TM_Disenyo_Impresora Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_TM_Disenyo_Impresora")
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_TM_Disenyo_Impresora,String)
            End If
            If (Original_TM_Disenyo_Disco Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_TM_Disenyo_Disco")
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_TM_Disenyo_Disco,String)
            End If
            If (Original_FM_Disenyo_Pantalla Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_FM_Disenyo_Pantalla")
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_FM_Disenyo_Pantalla,String)
            End If
            If (Original_FM_Disenyo_Impresora Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_FM_Disenyo_Impresora")
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_FM_Disenyo_Impresora,String)
            End If
            If (Original_FM_Disenyo_Disco Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_FM_Disenyo_Disco")
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_FM_Disenyo_Disco,String)
            End If
            If (Original_FA_Disenyo_Pantalla Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_FA_Disenyo_Pantalla")
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Original_FA_Disenyo_Pantalla,String)
            End If
            If (Original_FA_Disenyo_Impresora Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_FA_Disenyo_Impresora")
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Original_FA_Disenyo_Impresora,String)
            End If
            If (Original_FA_Disenyo_Disco Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_FA_Disenyo_Disco")
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Original_FA_Disenyo_Disco,String)
            End If
            If (Original_FR_Disenyo_Pantalla Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_FR_Disenyo_Pantalla")
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Original_FR_Disenyo_Pantalla,String)
            End If
            If (Original_FR_Disenyo_Impresora Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_FR_Disenyo_Impresora")
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Original_FR_Disenyo_Impresora,String)
            End If
            If (Original_FR_Disenyo_Disco Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_FR_Disenyo_Disco")
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Original_FR_Disenyo_Disco,String)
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
                    ByVal CodImpresora As Decimal,  _
                    ByVal Directorio_Disco As String,  _
                    ByVal TB_Disenyo_Pantalla As String,  _
                    ByVal TB_Disenyo_Impresora As String,  _
                    ByVal TB_Disenyo_Disco As String,  _
                    ByVal TM_Disenyo_Pantalla As String,  _
                    ByVal TM_Disenyo_Impresora As String,  _
                    ByVal TM_Disenyo_Disco As String,  _
                    ByVal FM_Disenyo_Pantalla As String,  _
                    ByVal FM_Disenyo_Impresora As String,  _
                    ByVal FM_Disenyo_Disco As String,  _
                    ByVal FA_Disenyo_Pantalla As String,  _
                    ByVal FA_Disenyo_Impresora As String,  _
                    ByVal FA_Disenyo_Disco As String,  _
                    ByVal FR_Disenyo_Pantalla As String,  _
                    ByVal FR_Disenyo_Impresora As String,  _
                    ByVal FR_Disenyo_Disco As String,  _
                    ByVal Original_CodTerminal As Decimal,  _
                    ByVal Original_CodImpresora As Decimal,  _
                    ByVal Original_Directorio_Disco As String,  _
                    ByVal Original_TB_Disenyo_Pantalla As String,  _
                    ByVal Original_TB_Disenyo_Impresora As String,  _
                    ByVal Original_TB_Disenyo_Disco As String,  _
                    ByVal Original_TM_Disenyo_Pantalla As String,  _
                    ByVal Original_TM_Disenyo_Impresora As String,  _
                    ByVal Original_TM_Disenyo_Disco As String,  _
                    ByVal Original_FM_Disenyo_Pantalla As String,  _
                    ByVal Original_FM_Disenyo_Impresora As String,  _
                    ByVal Original_FM_Disenyo_Disco As String,  _
                    ByVal Original_FA_Disenyo_Pantalla As String,  _
                    ByVal Original_FA_Disenyo_Impresora As String,  _
                    ByVal Original_FA_Disenyo_Disco As String,  _
                    ByVal Original_FR_Disenyo_Pantalla As String,  _
                    ByVal Original_FR_Disenyo_Impresora As String,  _
                    ByVal Original_FR_Disenyo_Disco As String) As Integer
            Return Me.Update(Original_CodTerminal, CodImpresora, Directorio_Disco, TB_Disenyo_Pantalla, TB_Disenyo_Impresora, TB_Disenyo_Disco, TM_Disenyo_Pantalla, TM_Disenyo_Impresora, TM_Disenyo_Disco, FM_Disenyo_Pantalla, FM_Disenyo_Impresora, FM_Disenyo_Disco, FA_Disenyo_Pantalla, FA_Disenyo_Impresora, FA_Disenyo_Disco, FR_Disenyo_Pantalla, FR_Disenyo_Impresora, FR_Disenyo_Disco, Original_CodTerminal, Original_CodImpresora, Original_Directorio_Disco, Original_TB_Disenyo_Pantalla, Original_TB_Disenyo_Impresora, Original_TB_Disenyo_Disco, Original_TM_Disenyo_Pantalla, Original_TM_Disenyo_Impresora, Original_TM_Disenyo_Disco, Original_FM_Disenyo_Pantalla, Original_FM_Disenyo_Impresora, Original_FM_Disenyo_Disco, Original_FA_Disenyo_Pantalla, Original_FA_Disenyo_Impresora, Original_FA_Disenyo_Disco, Original_FR_Disenyo_Pantalla, Original_FR_Disenyo_Impresora, Original_FR_Disenyo_Disco)
        End Function
    End Class
    
End Namespace
