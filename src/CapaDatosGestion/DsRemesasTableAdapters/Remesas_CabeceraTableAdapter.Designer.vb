Namespace DsRemesasTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Remesas_CabeceraTableAdapter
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
            tableMapping.DataSetTable = "Remesas_Cabecera"
            tableMapping.ColumnMappings.Add("Num_Remesa", "Num_Remesa")
            tableMapping.ColumnMappings.Add("Recibo_Papel_Fichero", "Recibo_Papel_Fichero")
            tableMapping.ColumnMappings.Add("Medio_Cobro", "Medio_Cobro")
            tableMapping.ColumnMappings.Add("Desc_Medio_Cobro", "Desc_Medio_Cobro")
            tableMapping.ColumnMappings.Add("Fecha_Confeccion", "Fecha_Confeccion")
            tableMapping.ColumnMappings.Add("Fecha_Cargo", "Fecha_Cargo")
            tableMapping.ColumnMappings.Add("Nombre_Fichero", "Nombre_Fichero")
            tableMapping.ColumnMappings.Add("Remesa_Emitida", "Remesa_Emitida")
            tableMapping.ColumnMappings.Add("Fecha_Emision", "Fecha_Emision")
            tableMapping.ColumnMappings.Add("Total_Remesa", "Total_Remesa")
            tableMapping.ColumnMappings.Add("Remesa_Generada", "Remesa_Generada")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [Remesas_Cabecera] WHERE (([Num_Remesa] = @Original_Num_Remesa) AND "& _ 
                "([Recibo_Papel_Fichero] = @Original_Recibo_Papel_Fichero) AND ([Medio_Cobro] = @"& _ 
                "Original_Medio_Cobro) AND ([Desc_Medio_Cobro] = @Original_Desc_Medio_Cobro) AND "& _ 
                "([Fecha_Confeccion] = @Original_Fecha_Confeccion) AND ([Fecha_Cargo] = @Original"& _ 
                "_Fecha_Cargo) AND ([Nombre_Fichero] = @Original_Nombre_Fichero) AND ([Remesa_Emi"& _ 
                "tida] = @Original_Remesa_Emitida) AND ([Fecha_Emision] = @Original_Fecha_Emision"& _ 
                ") AND ([Total_Remesa] = @Original_Total_Remesa) AND ([Remesa_Generada] = @Origin"& _ 
                "al_Remesa_Generada))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Remesa", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Num_Remesa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Recibo_Papel_Fichero", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Recibo_Papel_Fichero", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Medio_Cobro", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Medio_Cobro", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Desc_Medio_Cobro", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desc_Medio_Cobro", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Confeccion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Confeccion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Cargo", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Cargo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Fichero", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Fichero", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Remesa_Emitida", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Remesa_Emitida", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Emision", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Emision", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_Remesa", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Remesa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Remesa_Generada", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Remesa_Generada", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [Remesas_Cabecera] ([Num_Remesa], [Recibo_Papel_Fichero], [Medio_Cobr"& _ 
                "o], [Desc_Medio_Cobro], [Fecha_Confeccion], [Fecha_Cargo], [Nombre_Fichero], [R"& _ 
                "emesa_Emitida], [Fecha_Emision], [Total_Remesa], [Remesa_Generada]) VALUES (@Num"& _ 
                "_Remesa, @Recibo_Papel_Fichero, @Medio_Cobro, @Desc_Medio_Cobro, @Fecha_Confecci"& _ 
                "on, @Fecha_Cargo, @Nombre_Fichero, @Remesa_Emitida, @Fecha_Emision, @Total_Remes"& _ 
                "a, @Remesa_Generada);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Num_Remesa, Recibo_Papel_Fichero, Medio_Cobro, Des"& _ 
                "c_Medio_Cobro, Fecha_Confeccion, Fecha_Cargo, Nombre_Fichero, Remesa_Emitida, Fe"& _ 
                "cha_Emision, Total_Remesa, Remesa_Generada FROM Remesas_Cabecera WHERE (Num_Remes"& _ 
                "a = @Num_Remesa)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Remesa", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Num_Remesa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Recibo_Papel_Fichero", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Recibo_Papel_Fichero", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Medio_Cobro", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Medio_Cobro", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Desc_Medio_Cobro", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desc_Medio_Cobro", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Confeccion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Confeccion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Cargo", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Cargo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Fichero", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Fichero", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Remesa_Emitida", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Remesa_Emitida", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Emision", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Emision", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_Remesa", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Remesa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Remesa_Generada", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Remesa_Generada", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [Remesas_Cabecera] SET [Num_Remesa] = @Num_Remesa, [Recibo_Papel_Fichero] "& _ 
                "= @Recibo_Papel_Fichero, [Medio_Cobro] = @Medio_Cobro, [Desc_Medio_Cobro] = @Des"& _ 
                "c_Medio_Cobro, [Fecha_Confeccion] = @Fecha_Confeccion, [Fecha_Cargo] = @Fecha_Ca"& _ 
                "rgo, [Nombre_Fichero] = @Nombre_Fichero, [Remesa_Emitida] = @Remesa_Emitida, [Fe"& _ 
                "cha_Emision] = @Fecha_Emision, [Total_Remesa] = @Total_Remesa, [Remesa_Generada]"& _ 
                " = @Remesa_Generada WHERE (([Num_Remesa] = @Original_Num_Remesa) AND ([Recibo_Pa"& _ 
                "pel_Fichero] = @Original_Recibo_Papel_Fichero) AND ([Medio_Cobro] = @Original_Me"& _ 
                "dio_Cobro) AND ([Desc_Medio_Cobro] = @Original_Desc_Medio_Cobro) AND ([Fecha_Con"& _ 
                "feccion] = @Original_Fecha_Confeccion) AND ([Fecha_Cargo] = @Original_Fecha_Carg"& _ 
                "o) AND ([Nombre_Fichero] = @Original_Nombre_Fichero) AND ([Remesa_Emitida] = @Or"& _ 
                "iginal_Remesa_Emitida) AND ([Fecha_Emision] = @Original_Fecha_Emision) AND ([Tot"& _ 
                "al_Remesa] = @Original_Total_Remesa) AND ([Remesa_Generada] = @Original_Remesa_Ge"& _ 
                "nerada));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Num_Remesa, Recibo_Papel_Fichero, Medio_Cobro, Desc_Medio_Cobro, Fe"& _ 
                "cha_Confeccion, Fecha_Cargo, Nombre_Fichero, Remesa_Emitida, Fecha_Emision, Tota"& _ 
                "l_Remesa, Remesa_Generada FROM Remesas_Cabecera WHERE (Num_Remesa = @Num_Remesa)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Remesa", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Num_Remesa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Recibo_Papel_Fichero", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Recibo_Papel_Fichero", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Medio_Cobro", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Medio_Cobro", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Desc_Medio_Cobro", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desc_Medio_Cobro", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Confeccion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Confeccion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Cargo", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Cargo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Fichero", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Fichero", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Remesa_Emitida", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Remesa_Emitida", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Emision", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Emision", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_Remesa", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Remesa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Remesa_Generada", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Remesa_Generada", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Remesa", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Num_Remesa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Recibo_Papel_Fichero", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Recibo_Papel_Fichero", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Medio_Cobro", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Medio_Cobro", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Desc_Medio_Cobro", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desc_Medio_Cobro", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Confeccion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Confeccion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Cargo", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Cargo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Fichero", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Fichero", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Remesa_Emitida", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Remesa_Emitida", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Emision", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Emision", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_Remesa", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Remesa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Remesa_Generada", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Remesa_Generada", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT Num_Remesa, Recibo_Papel_Fichero, Medio_Cobro, Desc_Medio_Cobro, Fecha_Con"& _ 
                "feccion, Fecha_Cargo, Nombre_Fichero, Remesa_Emitida, Fecha_Emision, Total_Reme"& _ 
                "sa, Remesa_Generada FROM Remesas_Cabecera"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsRemesas.Remesas_CabeceraDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsRemesas.Remesas_CabeceraDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsRemesas.Remesas_CabeceraDataTable = New DsRemesas.Remesas_CabeceraDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsRemesas.Remesas_CabeceraDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsRemesas) As Integer
            Return Me.Adapter.Update(dataSet, "Remesas_Cabecera")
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
        Public Overloads Overridable Function Delete(ByVal Original_Num_Remesa As Decimal, ByVal Original_Recibo_Papel_Fichero As Decimal, ByVal Original_Medio_Cobro As Decimal, ByVal Original_Desc_Medio_Cobro As String, ByVal Original_Fecha_Confeccion As Date, ByVal Original_Fecha_Cargo As Date, ByVal Original_Nombre_Fichero As String, ByVal Original_Remesa_Emitida As Boolean, ByVal Original_Fecha_Emision As Date, ByVal Original_Total_Remesa As Decimal, ByVal Original_Remesa_Generada As Boolean) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Num_Remesa,Decimal)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Recibo_Papel_Fichero,Decimal)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Medio_Cobro,Decimal)
            If (Original_Desc_Medio_Cobro Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Desc_Medio_Cobro")
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Desc_Medio_Cobro,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Fecha_Confeccion,Date)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Fecha_Cargo,Date)
            If (Original_Nombre_Fichero Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Fichero")
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Nombre_Fichero,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Remesa_Emitida,Boolean)
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Fecha_Emision,Date)
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Total_Remesa,Decimal)
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Remesa_Generada,Boolean)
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
        Public Overloads Overridable Function Insert(ByVal Num_Remesa As Decimal, ByVal Recibo_Papel_Fichero As Decimal, ByVal Medio_Cobro As Decimal, ByVal Desc_Medio_Cobro As String, ByVal Fecha_Confeccion As Date, ByVal Fecha_Cargo As Date, ByVal Nombre_Fichero As String, ByVal Remesa_Emitida As Boolean, ByVal Fecha_Emision As Date, ByVal Total_Remesa As Decimal, ByVal Remesa_Generada As Boolean) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Num_Remesa,Decimal)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(Recibo_Papel_Fichero,Decimal)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(Medio_Cobro,Decimal)
            If (Desc_Medio_Cobro Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Desc_Medio_Cobro")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Desc_Medio_Cobro,String)
            End If
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(Fecha_Confeccion,Date)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(Fecha_Cargo,Date)
            If (Nombre_Fichero Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Fichero")
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(Nombre_Fichero,String)
            End If
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(Remesa_Emitida,Boolean)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(Fecha_Emision,Date)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(Total_Remesa,Decimal)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(Remesa_Generada,Boolean)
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
        Public Overloads Overridable Function Update(ByVal Num_Remesa As Decimal, ByVal Recibo_Papel_Fichero As Decimal, ByVal Medio_Cobro As Decimal, ByVal Desc_Medio_Cobro As String, ByVal Fecha_Confeccion As Date, ByVal Fecha_Cargo As Date, ByVal Nombre_Fichero As String, ByVal Remesa_Emitida As Boolean, ByVal Fecha_Emision As Date, ByVal Total_Remesa As Decimal, ByVal Remesa_Generada As Boolean, ByVal Original_Num_Remesa As Decimal, ByVal Original_Recibo_Papel_Fichero As Decimal, ByVal Original_Medio_Cobro As Decimal, ByVal Original_Desc_Medio_Cobro As String, ByVal Original_Fecha_Confeccion As Date, ByVal Original_Fecha_Cargo As Date, ByVal Original_Nombre_Fichero As String, ByVal Original_Remesa_Emitida As Boolean, ByVal Original_Fecha_Emision As Date, ByVal Original_Total_Remesa As Decimal, ByVal Original_Remesa_Generada As Boolean) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Num_Remesa,Decimal)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Recibo_Papel_Fichero,Decimal)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Medio_Cobro,Decimal)
            If (Desc_Medio_Cobro Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Desc_Medio_Cobro")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Desc_Medio_Cobro,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Fecha_Confeccion,Date)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Fecha_Cargo,Date)
            If (Nombre_Fichero Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Fichero")
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Nombre_Fichero,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Remesa_Emitida,Boolean)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Fecha_Emision,Date)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Total_Remesa,Decimal)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Remesa_Generada,Boolean)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Original_Num_Remesa,Decimal)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Original_Recibo_Papel_Fichero,Decimal)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Original_Medio_Cobro,Decimal)
            If (Original_Desc_Medio_Cobro Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Desc_Medio_Cobro")
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_Desc_Medio_Cobro,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_Fecha_Confeccion,Date)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_Fecha_Cargo,Date)
            If (Original_Nombre_Fichero Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Fichero")
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_Nombre_Fichero,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_Remesa_Emitida,Boolean)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_Fecha_Emision,Date)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_Total_Remesa,Decimal)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_Remesa_Generada,Boolean)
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
        Public Overloads Overridable Function Update(ByVal Recibo_Papel_Fichero As Decimal, ByVal Medio_Cobro As Decimal, ByVal Desc_Medio_Cobro As String, ByVal Fecha_Confeccion As Date, ByVal Fecha_Cargo As Date, ByVal Nombre_Fichero As String, ByVal Remesa_Emitida As Boolean, ByVal Fecha_Emision As Date, ByVal Total_Remesa As Decimal, ByVal Remesa_Generada As Boolean, ByVal Original_Num_Remesa As Decimal, ByVal Original_Recibo_Papel_Fichero As Decimal, ByVal Original_Medio_Cobro As Decimal, ByVal Original_Desc_Medio_Cobro As String, ByVal Original_Fecha_Confeccion As Date, ByVal Original_Fecha_Cargo As Date, ByVal Original_Nombre_Fichero As String, ByVal Original_Remesa_Emitida As Boolean, ByVal Original_Fecha_Emision As Date, ByVal Original_Total_Remesa As Decimal, ByVal Original_Remesa_Generada As Boolean) As Integer
            Return Me.Update(Original_Num_Remesa, Recibo_Papel_Fichero, Medio_Cobro, Desc_Medio_Cobro, Fecha_Confeccion, Fecha_Cargo, Nombre_Fichero, Remesa_Emitida, Fecha_Emision, Total_Remesa, Remesa_Generada, Original_Num_Remesa, Original_Recibo_Papel_Fichero, Original_Medio_Cobro, Original_Desc_Medio_Cobro, Original_Fecha_Confeccion, Original_Fecha_Cargo, Original_Nombre_Fichero, Original_Remesa_Emitida, Original_Fecha_Emision, Original_Total_Remesa, Original_Remesa_Generada)
        End Function
    End Class
    
End Namespace
