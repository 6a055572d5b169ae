Option Strict Off
Option Explicit On

Namespace DsExportacionInstantaneaTicketsTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class ExportacionInstantaneaTicketsTableAdapter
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
            tableMapping.DataSetTable = "ExportacionInstantaneaTickets"
            tableMapping.ColumnMappings.Add("Terminal", "Terminal")
            tableMapping.ColumnMappings.Add("Tipo_Exportacion", "Tipo_Exportacion")
            tableMapping.ColumnMappings.Add("Num_Puerto", "Num_Puerto")
            tableMapping.ColumnMappings.Add("Velocidad_Transmision", "Velocidad_Transmision")
            tableMapping.ColumnMappings.Add("Paridad", "Paridad")
            tableMapping.ColumnMappings.Add("Num_Bits", "Num_Bits")
            tableMapping.ColumnMappings.Add("Num_Bits_Paro", "Num_Bits_Paro")
            tableMapping.ColumnMappings.Add("CadenaInicioTransmision", "CadenaInicioTransmision")
            tableMapping.ColumnMappings.Add("CadenaFinTransmision", "CadenaFinTransmision")
            tableMapping.ColumnMappings.Add("Txt_Directorio", "Txt_Directorio")
            tableMapping.ColumnMappings.Add("Txt_TipoNombreFichero", "Txt_TipoNombreFichero")
            tableMapping.ColumnMappings.Add("Txt_NombreFichero", "Txt_NombreFichero")
            tableMapping.ColumnMappings.Add("Plantilla_Exportacion", "Plantilla_Exportacion")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [ExportacionInstantaneaTickets] WHERE (([Terminal] = @Original_Termi"& _ 
                "nal) AND ([Tipo_Exportacion] = @Original_Tipo_Exportacion) AND ([Num_Puerto] = @"& _ 
                "Original_Num_Puerto) AND ([Velocidad_Transmision] = @Original_Velocidad_Transmis"& _ 
                "ion) AND ([Paridad] = @Original_Paridad) AND ([Num_Bits] = @Original_Num_Bits) A"& _ 
                "ND ([Num_Bits_Paro] = @Original_Num_Bits_Paro) AND ([CadenaInicioTransmision] = "& _ 
                "@Original_CadenaInicioTransmision) AND ([CadenaFinTransmision] = @Original_Cadena"& _ 
                "FinTransmision) AND ([Txt_Directorio] = @Original_Txt_Directorio) AND ([Txt_Tipo"& _ 
                "NombreFichero] = @Original_Txt_TipoNombreFichero) AND ([Txt_NombreFichero] = @Or"& _ 
                "iginal_Txt_NombreFichero) AND ([Plantilla_Exportacion] = @Original_Plantilla_Exp"& _ 
                "ortacion))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Exportacion", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Exportacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Puerto", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Num_Puerto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Velocidad_Transmision", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Velocidad_Transmision", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Paridad", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Paridad", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Bits", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Bits", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Bits_Paro", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Bits_Paro", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CadenaInicioTransmision", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CadenaInicioTransmision", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CadenaFinTransmision", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CadenaFinTransmision", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Txt_Directorio", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Txt_Directorio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Txt_TipoNombreFichero", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Txt_TipoNombreFichero", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Txt_NombreFichero", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Txt_NombreFichero", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Plantilla_Exportacion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Plantilla_Exportacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [ExportacionInstantaneaTickets] ([Terminal], [Tipo_Exportacion], [Nu"& _ 
                "m_Puerto], [Velocidad_Transmision], [Paridad], [Num_Bits], [Num_Bits_Paro], [Cad"& _ 
                "enaInicioTransmision], [CadenaFinTransmision], [Txt_Directorio], [Txt_TipoNombre"& _ 
                "Fichero], [Txt_NombreFichero], [Plantilla_Exportacion]) VALUES (@Terminal, @Tipo"& _ 
                "_Exportacion, @Num_Puerto, @Velocidad_Transmision, @Paridad, @Num_Bits, @Num_Bit"& _ 
                "s_Paro, @CadenaInicioTransmision, @CadenaFinTransmision, @Txt_Directorio, @Txt_T"& _ 
                "ipoNombreFichero, @Txt_NombreFichero, @Plantilla_Exportacion);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Te"& _ 
                "rminal, Tipo_Exportacion, Num_Puerto, Velocidad_Transmision, Paridad, Num_Bits, "& _ 
                "Num_Bits_Paro, CadenaInicioTransmision, CadenaFinTransmision, Txt_Directorio, Tx"& _ 
                "t_TipoNombreFichero, Txt_NombreFichero, Plantilla_Exportacion FROM ExportacionIn"& _ 
                "stantaneaTickets WHERE (Terminal = @Terminal)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Exportacion", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Exportacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Puerto", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Num_Puerto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Velocidad_Transmision", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Velocidad_Transmision", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Paridad", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Paridad", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Bits", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Bits", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Bits_Paro", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Bits_Paro", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CadenaInicioTransmision", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CadenaInicioTransmision", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CadenaFinTransmision", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CadenaFinTransmision", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Txt_Directorio", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Txt_Directorio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Txt_TipoNombreFichero", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Txt_TipoNombreFichero", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Txt_NombreFichero", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Txt_NombreFichero", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Plantilla_Exportacion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Plantilla_Exportacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [ExportacionInstantaneaTickets] SET [Terminal] = @Terminal, [Tipo_Exportac"& _ 
                "ion] = @Tipo_Exportacion, [Num_Puerto] = @Num_Puerto, [Velocidad_Transmision] = "& _ 
                "@Velocidad_Transmision, [Paridad] = @Paridad, [Num_Bits] = @Num_Bits, [Num_Bits_"& _ 
                "Paro] = @Num_Bits_Paro, [CadenaInicioTransmision] = @CadenaInicioTransmision, [C"& _ 
                "adenaFinTransmision] = @CadenaFinTransmision, [Txt_Directorio] = @Txt_Directorio"& _ 
                ", [Txt_TipoNombreFichero] = @Txt_TipoNombreFichero, [Txt_NombreFichero] = @Txt_N"& _ 
                "ombreFichero, [Plantilla_Exportacion] = @Plantilla_Exportacion WHERE (([Termina"& _ 
                "l] = @Original_Terminal) AND ([Tipo_Exportacion] = @Original_Tipo_Exportacion) A"& _ 
                "ND ([Num_Puerto] = @Original_Num_Puerto) AND ([Velocidad_Transmision] = @Origina"& _ 
                "l_Velocidad_Transmision) AND ([Paridad] = @Original_Paridad) AND ([Num_Bits] = @"& _ 
                "Original_Num_Bits) AND ([Num_Bits_Paro] = @Original_Num_Bits_Paro) AND ([CadenaI"& _ 
                "nicioTransmision] = @Original_CadenaInicioTransmision) AND ([CadenaFinTransmisio"& _ 
                "n] = @Original_CadenaFinTransmision) AND ([Txt_Directorio] = @Original_Txt_Direc"& _ 
                "torio) AND ([Txt_TipoNombreFichero] = @Original_Txt_TipoNombreFichero) AND ([Txt"& _ 
                "_NombreFichero] = @Original_Txt_NombreFichero) AND ([Plantilla_Exportacion] = @O"& _ 
                "riginal_Plantilla_Exportacion));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Terminal, Tipo_Exportacion, Num"& _ 
                "_Puerto, Velocidad_Transmision, Paridad, Num_Bits, Num_Bits_Paro, CadenaInicioTr"& _ 
                "ansmision, CadenaFinTransmision, Txt_Directorio, Txt_TipoNombreFichero, Txt_Nombr"& _ 
                "eFichero, Plantilla_Exportacion FROM ExportacionInstantaneaTickets WHERE (Termin"& _ 
                "al = @Terminal)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Exportacion", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Exportacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Puerto", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Num_Puerto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Velocidad_Transmision", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Velocidad_Transmision", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Paridad", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Paridad", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Bits", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Bits", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Bits_Paro", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Bits_Paro", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CadenaInicioTransmision", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CadenaInicioTransmision", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CadenaFinTransmision", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CadenaFinTransmision", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Txt_Directorio", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Txt_Directorio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Txt_TipoNombreFichero", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Txt_TipoNombreFichero", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Txt_NombreFichero", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Txt_NombreFichero", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Plantilla_Exportacion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Plantilla_Exportacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Exportacion", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Exportacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Puerto", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Num_Puerto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Velocidad_Transmision", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Velocidad_Transmision", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Paridad", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Paridad", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Bits", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Bits", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Bits_Paro", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Bits_Paro", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CadenaInicioTransmision", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CadenaInicioTransmision", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CadenaFinTransmision", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CadenaFinTransmision", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Txt_Directorio", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Txt_Directorio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Txt_TipoNombreFichero", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Txt_TipoNombreFichero", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Txt_NombreFichero", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Txt_NombreFichero", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Plantilla_Exportacion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Plantilla_Exportacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT        Terminal, Tipo_Exportacion, Num_Puerto, Velocidad_Transmision, Par"& _ 
                "idad, Num_Bits, Num_Bits_Paro, CadenaInicioTransmision, CadenaFinTransmision, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         "& _ 
                "Txt_Directorio, Txt_TipoNombreFichero, Txt_NombreFichero, Plantilla_Expo"& _ 
                "rtacion"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            ExportacionInstantaneaTickets"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsExportacionInstantaneaTickets.ExportacionInstantaneaTicketsDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsExportacionInstantaneaTickets.ExportacionInstantaneaTicketsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsExportacionInstantaneaTickets.ExportacionInstantaneaTicketsDataTable = New DsExportacionInstantaneaTickets.ExportacionInstantaneaTicketsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsExportacionInstantaneaTickets.ExportacionInstantaneaTicketsDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsExportacionInstantaneaTickets) As Integer
            Return Me.Adapter.Update(dataSet, "ExportacionInstantaneaTickets")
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
        Public Overloads Overridable Function Delete(ByVal Original_Terminal As Decimal, ByVal Original_Tipo_Exportacion As Integer, ByVal Original_Num_Puerto As Decimal, ByVal Original_Velocidad_Transmision As Integer, ByVal Original_Paridad As Integer, ByVal Original_Num_Bits As Integer, ByVal Original_Num_Bits_Paro As Integer, ByVal Original_CadenaInicioTransmision As String, ByVal Original_CadenaFinTransmision As String, ByVal Original_Txt_Directorio As String, ByVal Original_Txt_TipoNombreFichero As Integer, ByVal Original_Txt_NombreFichero As String, ByVal Original_Plantilla_Exportacion As Decimal) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Terminal,Decimal)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Tipo_Exportacion,Integer)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Num_Puerto,Decimal)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Velocidad_Transmision,Integer)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Paridad,Integer)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Num_Bits,Integer)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Num_Bits_Paro,Integer)
            If (Original_CadenaInicioTransmision Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CadenaInicioTransmision")
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_CadenaInicioTransmision,String)
            End If
            If (Original_CadenaFinTransmision Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CadenaFinTransmision")
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_CadenaFinTransmision,String)
            End If
            If (Original_Txt_Directorio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Txt_Directorio")
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Txt_Directorio,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Txt_TipoNombreFichero,Integer)
            If (Original_Txt_NombreFichero Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Txt_NombreFichero")
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_Txt_NombreFichero,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Plantilla_Exportacion,Decimal)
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
        Public Overloads Overridable Function Insert(ByVal Terminal As Decimal, ByVal Tipo_Exportacion As Integer, ByVal Num_Puerto As Decimal, ByVal Velocidad_Transmision As Integer, ByVal Paridad As Integer, ByVal Num_Bits As Integer, ByVal Num_Bits_Paro As Integer, ByVal CadenaInicioTransmision As String, ByVal CadenaFinTransmision As String, ByVal Txt_Directorio As String, ByVal Txt_TipoNombreFichero As Integer, ByVal Txt_NombreFichero As String, ByVal Plantilla_Exportacion As Decimal) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Terminal,Decimal)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(Tipo_Exportacion,Integer)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(Num_Puerto,Decimal)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(Velocidad_Transmision,Integer)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(Paridad,Integer)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(Num_Bits,Integer)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(Num_Bits_Paro,Integer)
            If (CadenaInicioTransmision Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CadenaInicioTransmision")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(CadenaInicioTransmision,String)
            End If
            If (CadenaFinTransmision Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CadenaFinTransmision")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(CadenaFinTransmision,String)
            End If
            If (Txt_Directorio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Txt_Directorio")
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(Txt_Directorio,String)
            End If
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(Txt_TipoNombreFichero,Integer)
            If (Txt_NombreFichero Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Txt_NombreFichero")
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(Txt_NombreFichero,String)
            End If
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(Plantilla_Exportacion,Decimal)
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
        Public Overloads Overridable Function Update(ByVal Terminal As Decimal, ByVal Tipo_Exportacion As Integer, ByVal Num_Puerto As Decimal, ByVal Velocidad_Transmision As Integer, ByVal Paridad As Integer, ByVal Num_Bits As Integer, ByVal Num_Bits_Paro As Integer, ByVal CadenaInicioTransmision As String, ByVal CadenaFinTransmision As String, ByVal Txt_Directorio As String, ByVal Txt_TipoNombreFichero As Integer, ByVal Txt_NombreFichero As String, ByVal Plantilla_Exportacion As Decimal, ByVal Original_Terminal As Decimal, ByVal Original_Tipo_Exportacion As Integer, ByVal Original_Num_Puerto As Decimal, ByVal Original_Velocidad_Transmision As Integer, ByVal Original_Paridad As Integer, ByVal Original_Num_Bits As Integer, ByVal Original_Num_Bits_Paro As Integer, ByVal Original_CadenaInicioTransmision As String, ByVal Original_CadenaFinTransmision As String, ByVal Original_Txt_Directorio As String, ByVal Original_Txt_TipoNombreFichero As Integer, ByVal Original_Txt_NombreFichero As String, ByVal Original_Plantilla_Exportacion As Decimal) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Terminal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Tipo_Exportacion,Integer)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Num_Puerto,Decimal)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Velocidad_Transmision,Integer)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Paridad,Integer)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Num_Bits,Integer)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Num_Bits_Paro,Integer)
            If (CadenaInicioTransmision Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CadenaInicioTransmision")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(CadenaInicioTransmision,String)
            End If
            If (CadenaFinTransmision Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CadenaFinTransmision")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(CadenaFinTransmision,String)
            End If
            If (Txt_Directorio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Txt_Directorio")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Txt_Directorio,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Txt_TipoNombreFichero,Integer)
            If (Txt_NombreFichero Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Txt_NombreFichero")
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Txt_NombreFichero,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Plantilla_Exportacion,Decimal)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Original_Terminal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_Tipo_Exportacion,Integer)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_Num_Puerto,Decimal)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_Velocidad_Transmision,Integer)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_Paridad,Integer)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_Num_Bits,Integer)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_Num_Bits_Paro,Integer)
            If (Original_CadenaInicioTransmision Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CadenaInicioTransmision")
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_CadenaInicioTransmision,String)
            End If
            If (Original_CadenaFinTransmision Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CadenaFinTransmision")
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_CadenaFinTransmision,String)
            End If
            If (Original_Txt_Directorio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Txt_Directorio")
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_Txt_Directorio,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_Txt_TipoNombreFichero,Integer)
            If (Original_Txt_NombreFichero Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Txt_NombreFichero")
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_Txt_NombreFichero,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_Plantilla_Exportacion,Decimal)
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
        Public Overloads Overridable Function Update(ByVal Tipo_Exportacion As Integer, ByVal Num_Puerto As Decimal, ByVal Velocidad_Transmision As Integer, ByVal Paridad As Integer, ByVal Num_Bits As Integer, ByVal Num_Bits_Paro As Integer, ByVal CadenaInicioTransmision As String, ByVal CadenaFinTransmision As String, ByVal Txt_Directorio As String, ByVal Txt_TipoNombreFichero As Integer, ByVal Txt_NombreFichero As String, ByVal Plantilla_Exportacion As Decimal, ByVal Original_Terminal As Decimal, ByVal Original_Tipo_Exportacion As Integer, ByVal Original_Num_Puerto As Decimal, ByVal Original_Velocidad_Transmision As Integer, ByVal Original_Paridad As Integer, ByVal Original_Num_Bits As Integer, ByVal Original_Num_Bits_Paro As Integer, ByVal Original_CadenaInicioTransmision As String, ByVal Original_CadenaFinTransmision As String, ByVal Original_Txt_Directorio As String, ByVal Original_Txt_TipoNombreFichero As Integer, ByVal Original_Txt_NombreFichero As String, ByVal Original_Plantilla_Exportacion As Decimal) As Integer
            Return Me.Update(Original_Terminal, Tipo_Exportacion, Num_Puerto, Velocidad_Transmision, Paridad, Num_Bits, Num_Bits_Paro, CadenaInicioTransmision, CadenaFinTransmision, Txt_Directorio, Txt_TipoNombreFichero, Txt_NombreFichero, Plantilla_Exportacion, Original_Terminal, Original_Tipo_Exportacion, Original_Num_Puerto, Original_Velocidad_Transmision, Original_Paridad, Original_Num_Bits, Original_Num_Bits_Paro, Original_CadenaInicioTransmision, Original_CadenaFinTransmision, Original_Txt_Directorio, Original_Txt_TipoNombreFichero, Original_Txt_NombreFichero, Original_Plantilla_Exportacion)
        End Function
    End Class
    
End Namespace
