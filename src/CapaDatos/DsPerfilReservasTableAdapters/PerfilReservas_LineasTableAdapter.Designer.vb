Namespace DsPerfilReservasTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class PerfilReservas_LineasTableAdapter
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
            tableMapping.DataSetTable = "PerfilReservas_Lineas"
            tableMapping.ColumnMappings.Add("Codigo", "Codigo")
            tableMapping.ColumnMappings.Add("Linea", "Linea")
            tableMapping.ColumnMappings.Add("Salon", "Salon")
            tableMapping.ColumnMappings.Add("HoraInicial_Comida", "HoraInicial_Comida")
            tableMapping.ColumnMappings.Add("HoraFinal_Comida", "HoraFinal_Comida")
            tableMapping.ColumnMappings.Add("Intervalo_Comida", "Intervalo_Comida")
            tableMapping.ColumnMappings.Add("HoraInicial_Cena", "HoraInicial_Cena")
            tableMapping.ColumnMappings.Add("HoraFinal_Cena", "HoraFinal_Cena")
            tableMapping.ColumnMappings.Add("Intervalo_Cena", "Intervalo_Cena")
            tableMapping.ColumnMappings.Add("NumeroMesasDe_2", "NumeroMesasDe_2")
            tableMapping.ColumnMappings.Add("NumeroMesasDe_4", "NumeroMesasDe_4")
            tableMapping.ColumnMappings.Add("NumeroMesasDe_5", "NumeroMesasDe_5")
            tableMapping.ColumnMappings.Add("NumeroMesasDe_6", "NumeroMesasDe_6")
            tableMapping.ColumnMappings.Add("NumeroMesasDe_8", "NumeroMesasDe_8")
            tableMapping.ColumnMappings.Add("NumeroMesasDe_10", "NumeroMesasDe_10")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[PerfilReservas_Lineas] WHERE (([Codigo] = @Original_Codigo) A"& _ 
                "ND ([Linea] = @Original_Linea) AND ([Salon] = @Original_Salon) AND ([HoraInicial"& _ 
                "_Comida] = @Original_HoraInicial_Comida) AND ([HoraFinal_Comida] = @Original_Hor"& _ 
                "aFinal_Comida) AND ([Intervalo_Comida] = @Original_Intervalo_Comida) AND ([HoraI"& _ 
                "nicial_Cena] = @Original_HoraInicial_Cena) AND ([HoraFinal_Cena] = @Original_Hor"& _ 
                "aFinal_Cena) AND ([Intervalo_Cena] = @Original_Intervalo_Cena) AND ([NumeroMesas"& _ 
                "De_2] = @Original_NumeroMesasDe_2) AND ([NumeroMesasDe_4] = @Original_NumeroMesas"& _ 
                "De_4) AND ([NumeroMesasDe_5] = @Original_NumeroMesasDe_5) AND ([NumeroMesasDe_6] "& _ 
                "= @Original_NumeroMesasDe_6) AND ([NumeroMesasDe_8] = @Original_NumeroMesasDe_8)"& _ 
                " AND ([NumeroMesasDe_10] = @Original_NumeroMesasDe_10))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Codigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Salon", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Salon", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_HoraInicial_Comida", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HoraInicial_Comida", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_HoraFinal_Comida", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HoraFinal_Comida", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Intervalo_Comida", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Intervalo_Comida", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_HoraInicial_Cena", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HoraInicial_Cena", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_HoraFinal_Cena", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HoraFinal_Cena", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Intervalo_Cena", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Intervalo_Cena", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NumeroMesasDe_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "NumeroMesasDe_2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NumeroMesasDe_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "NumeroMesasDe_4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NumeroMesasDe_5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "NumeroMesasDe_5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NumeroMesasDe_6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "NumeroMesasDe_6", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NumeroMesasDe_8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "NumeroMesasDe_8", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NumeroMesasDe_10", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "NumeroMesasDe_10", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[PerfilReservas_Lineas] ([Codigo], [Linea], [Salon], [HoraInici"& _ 
                "al_Comida], [HoraFinal_Comida], [Intervalo_Comida], [HoraInicial_Cena], [HoraFin"& _ 
                "al_Cena], [Intervalo_Cena], [NumeroMesasDe_2], [NumeroMesasDe_4], [NumeroMesasDe"& _ 
                "_5], [NumeroMesasDe_6], [NumeroMesasDe_8], [NumeroMesasDe_10]) VALUES (@Codigo, "& _ 
                "@Linea, @Salon, @HoraInicial_Comida, @HoraFinal_Comida, @Intervalo_Comida, @Hor"& _ 
                "aInicial_Cena, @HoraFinal_Cena, @Intervalo_Cena, @NumeroMesasDe_2, @NumeroMesasD"& _ 
                "e_4, @NumeroMesasDe_5, @NumeroMesasDe_6, @NumeroMesasDe_8, @NumeroMesasDe_10);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Codigo, Linea, Salon, Hor"& _ 
                "aInicial_Comida, HoraFinal_Comida, Intervalo_Comida, HoraInicial_Cena, HoraFinal"& _ 
                "_Cena, Intervalo_Cena, NumeroMesasDe_2, NumeroMesasDe_4, NumeroMesasDe_5, NumeroM"& _ 
                "esasDe_6, NumeroMesasDe_8, NumeroMesasDe_10 FROM PerfilReservas_Lineas WHERE (Co"& _ 
                "digo = @Codigo) AND (Linea = @Linea)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Salon", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Salon", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HoraInicial_Comida", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HoraInicial_Comida", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HoraFinal_Comida", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HoraFinal_Comida", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Intervalo_Comida", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Intervalo_Comida", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HoraInicial_Cena", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HoraInicial_Cena", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HoraFinal_Cena", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HoraFinal_Cena", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Intervalo_Cena", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Intervalo_Cena", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NumeroMesasDe_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "NumeroMesasDe_2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NumeroMesasDe_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "NumeroMesasDe_4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NumeroMesasDe_5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "NumeroMesasDe_5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NumeroMesasDe_6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "NumeroMesasDe_6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NumeroMesasDe_8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "NumeroMesasDe_8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NumeroMesasDe_10", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "NumeroMesasDe_10", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[PerfilReservas_Lineas] SET [Codigo] = @Codigo, [Linea] = @Linea, ["& _ 
                "Salon] = @Salon, [HoraInicial_Comida] = @HoraInicial_Comida, [HoraFinal_Comida] "& _ 
                "= @HoraFinal_Comida, [Intervalo_Comida] = @Intervalo_Comida, [HoraInicial_Cena] "& _ 
                "= @HoraInicial_Cena, [HoraFinal_Cena] = @HoraFinal_Cena, [Intervalo_Cena] = @Int"& _ 
                "ervalo_Cena, [NumeroMesasDe_2] = @NumeroMesasDe_2, [NumeroMesasDe_4] = @NumeroMe"& _ 
                "sasDe_4, [NumeroMesasDe_5] = @NumeroMesasDe_5, [NumeroMesasDe_6] = @NumeroMesasD"& _ 
                "e_6, [NumeroMesasDe_8] = @NumeroMesasDe_8, [NumeroMesasDe_10] = @NumeroMesasDe_10"& _ 
                " WHERE (([Codigo] = @Original_Codigo) AND ([Linea] = @Original_Linea) AND ([Salo"& _ 
                "n] = @Original_Salon) AND ([HoraInicial_Comida] = @Original_HoraInicial_Comida) "& _ 
                "AND ([HoraFinal_Comida] = @Original_HoraFinal_Comida) AND ([Intervalo_Comida] = "& _ 
                "@Original_Intervalo_Comida) AND ([HoraInicial_Cena] = @Original_HoraInicial_Cena"& _ 
                ") AND ([HoraFinal_Cena] = @Original_HoraFinal_Cena) AND ([Intervalo_Cena] = @Ori"& _ 
                "ginal_Intervalo_Cena) AND ([NumeroMesasDe_2] = @Original_NumeroMesasDe_2) AND (["& _ 
                "NumeroMesasDe_4] = @Original_NumeroMesasDe_4) AND ([NumeroMesasDe_5] = @Original"& _ 
                "_NumeroMesasDe_5) AND ([NumeroMesasDe_6] = @Original_NumeroMesasDe_6) AND ([Numer"& _ 
                "oMesasDe_8] = @Original_NumeroMesasDe_8) AND ([NumeroMesasDe_10] = @Original_Num"& _ 
                "eroMesasDe_10));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Codigo, Linea, Salon, HoraInicial_Comida, HoraFin"& _ 
                "al_Comida, Intervalo_Comida, HoraInicial_Cena, HoraFinal_Cena, Intervalo_Cena, N"& _ 
                "umeroMesasDe_2, NumeroMesasDe_4, NumeroMesasDe_5, NumeroMesasDe_6, NumeroMesasDe_"& _ 
                "8, NumeroMesasDe_10 FROM PerfilReservas_Lineas WHERE (Codigo = @Codigo) AND (Lin"& _ 
                "ea = @Linea)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Salon", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Salon", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HoraInicial_Comida", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HoraInicial_Comida", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HoraFinal_Comida", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HoraFinal_Comida", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Intervalo_Comida", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Intervalo_Comida", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HoraInicial_Cena", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HoraInicial_Cena", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HoraFinal_Cena", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HoraFinal_Cena", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Intervalo_Cena", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Intervalo_Cena", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NumeroMesasDe_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "NumeroMesasDe_2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NumeroMesasDe_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "NumeroMesasDe_4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NumeroMesasDe_5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "NumeroMesasDe_5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NumeroMesasDe_6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "NumeroMesasDe_6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NumeroMesasDe_8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "NumeroMesasDe_8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NumeroMesasDe_10", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "NumeroMesasDe_10", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Codigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Salon", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Salon", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_HoraInicial_Comida", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HoraInicial_Comida", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_HoraFinal_Comida", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HoraFinal_Comida", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Intervalo_Comida", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Intervalo_Comida", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_HoraInicial_Cena", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HoraInicial_Cena", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_HoraFinal_Cena", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HoraFinal_Cena", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Intervalo_Cena", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Intervalo_Cena", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NumeroMesasDe_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "NumeroMesasDe_2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NumeroMesasDe_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "NumeroMesasDe_4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NumeroMesasDe_5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "NumeroMesasDe_5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NumeroMesasDe_6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "NumeroMesasDe_6", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NumeroMesasDe_8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "NumeroMesasDe_8", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NumeroMesasDe_10", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "NumeroMesasDe_10", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT Codigo, Linea, Salon, HoraInicial_Comida, HoraFinal_Comida, Intervalo_Comi"& _ 
                "da, HoraInicial_Cena, HoraFinal_Cena, Intervalo_Cena, NumeroMesasDe_2, NumeroMes"& _ 
                "asDe_4, NumeroMesasDe_5, NumeroMesasDe_6, NumeroMesasDe_8, NumeroMesasDe_10 FROM "& _ 
                "dbo.PerfilReservas_Lineas"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsPerfilReservas.PerfilReservas_LineasDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsPerfilReservas.PerfilReservas_LineasDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsPerfilReservas.PerfilReservas_LineasDataTable = New DsPerfilReservas.PerfilReservas_LineasDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsPerfilReservas.PerfilReservas_LineasDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsPerfilReservas) As Integer
            Return Me.Adapter.Update(dataSet, "PerfilReservas_Lineas")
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
        Public Overloads Overridable Function Delete(ByVal Original_Codigo As Decimal, ByVal Original_Linea As Decimal, ByVal Original_Salon As Decimal, ByVal Original_HoraInicial_Comida As Date, ByVal Original_HoraFinal_Comida As Date, ByVal Original_Intervalo_Comida As Decimal, ByVal Original_HoraInicial_Cena As Date, ByVal Original_HoraFinal_Cena As Date, ByVal Original_Intervalo_Cena As Decimal, ByVal Original_NumeroMesasDe_2 As Decimal, ByVal Original_NumeroMesasDe_4 As Decimal, ByVal Original_NumeroMesasDe_5 As Decimal, ByVal Original_NumeroMesasDe_6 As Decimal, ByVal Original_NumeroMesasDe_8 As Decimal, ByVal Original_NumeroMesasDe_10 As Decimal) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Codigo,Decimal)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Linea,Decimal)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Salon,Decimal)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_HoraInicial_Comida,Date)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_HoraFinal_Comida,Date)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Intervalo_Comida,Decimal)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_HoraInicial_Cena,Date)
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_HoraFinal_Cena,Date)
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Intervalo_Cena,Decimal)
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_NumeroMesasDe_2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_NumeroMesasDe_4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_NumeroMesasDe_5,Decimal)
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_NumeroMesasDe_6,Decimal)
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_NumeroMesasDe_8,Decimal)
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_NumeroMesasDe_10,Decimal)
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
        Public Overloads Overridable Function Insert(ByVal Codigo As Decimal, ByVal Linea As Decimal, ByVal Salon As Decimal, ByVal HoraInicial_Comida As Date, ByVal HoraFinal_Comida As Date, ByVal Intervalo_Comida As Decimal, ByVal HoraInicial_Cena As Date, ByVal HoraFinal_Cena As Date, ByVal Intervalo_Cena As Decimal, ByVal NumeroMesasDe_2 As Decimal, ByVal NumeroMesasDe_4 As Decimal, ByVal NumeroMesasDe_5 As Decimal, ByVal NumeroMesasDe_6 As Decimal, ByVal NumeroMesasDe_8 As Decimal, ByVal NumeroMesasDe_10 As Decimal) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Codigo,Decimal)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(Linea,Decimal)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(Salon,Decimal)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(HoraInicial_Comida,Date)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(HoraFinal_Comida,Date)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(Intervalo_Comida,Decimal)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(HoraInicial_Cena,Date)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(HoraFinal_Cena,Date)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(Intervalo_Cena,Decimal)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(NumeroMesasDe_2,Decimal)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(NumeroMesasDe_4,Decimal)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(NumeroMesasDe_5,Decimal)
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(NumeroMesasDe_6,Decimal)
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(NumeroMesasDe_8,Decimal)
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(NumeroMesasDe_10,Decimal)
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
        Public Overloads Overridable Function Update(ByVal Codigo As Decimal, ByVal Linea As Decimal, ByVal Salon As Decimal, ByVal HoraInicial_Comida As Date, ByVal HoraFinal_Comida As Date, ByVal Intervalo_Comida As Decimal, ByVal HoraInicial_Cena As Date, ByVal HoraFinal_Cena As Date, ByVal Intervalo_Cena As Decimal, ByVal NumeroMesasDe_2 As Decimal, ByVal NumeroMesasDe_4 As Decimal, ByVal NumeroMesasDe_5 As Decimal, ByVal NumeroMesasDe_6 As Decimal, ByVal NumeroMesasDe_8 As Decimal, ByVal NumeroMesasDe_10 As Decimal, ByVal Original_Codigo As Decimal, ByVal Original_Linea As Decimal, ByVal Original_Salon As Decimal, ByVal Original_HoraInicial_Comida As Date, ByVal Original_HoraFinal_Comida As Date, ByVal Original_Intervalo_Comida As Decimal, ByVal Original_HoraInicial_Cena As Date, ByVal Original_HoraFinal_Cena As Date, ByVal Original_Intervalo_Cena As Decimal, ByVal Original_NumeroMesasDe_2 As Decimal, ByVal Original_NumeroMesasDe_4 As Decimal, ByVal Original_NumeroMesasDe_5 As Decimal, ByVal Original_NumeroMesasDe_6 As Decimal, ByVal Original_NumeroMesasDe_8 As Decimal, ByVal Original_NumeroMesasDe_10 As Decimal) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Codigo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Linea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Salon,Decimal)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(HoraInicial_Comida,Date)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(HoraFinal_Comida,Date)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Intervalo_Comida,Decimal)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(HoraInicial_Cena,Date)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(HoraFinal_Cena,Date)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Intervalo_Cena,Decimal)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(NumeroMesasDe_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(NumeroMesasDe_4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(NumeroMesasDe_5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(NumeroMesasDe_6,Decimal)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(NumeroMesasDe_8,Decimal)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(NumeroMesasDe_10,Decimal)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_Codigo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_Linea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_Salon,Decimal)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_HoraInicial_Comida,Date)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_HoraFinal_Comida,Date)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_Intervalo_Comida,Decimal)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_HoraInicial_Cena,Date)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_HoraFinal_Cena,Date)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_Intervalo_Cena,Decimal)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_NumeroMesasDe_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_NumeroMesasDe_4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_NumeroMesasDe_5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_NumeroMesasDe_6,Decimal)
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_NumeroMesasDe_8,Decimal)
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_NumeroMesasDe_10,Decimal)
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
        Public Overloads Overridable Function Update(ByVal Salon As Decimal, ByVal HoraInicial_Comida As Date, ByVal HoraFinal_Comida As Date, ByVal Intervalo_Comida As Decimal, ByVal HoraInicial_Cena As Date, ByVal HoraFinal_Cena As Date, ByVal Intervalo_Cena As Decimal, ByVal NumeroMesasDe_2 As Decimal, ByVal NumeroMesasDe_4 As Decimal, ByVal NumeroMesasDe_5 As Decimal, ByVal NumeroMesasDe_6 As Decimal, ByVal NumeroMesasDe_8 As Decimal, ByVal NumeroMesasDe_10 As Decimal, ByVal Original_Codigo As Decimal, ByVal Original_Linea As Decimal, ByVal Original_Salon As Decimal, ByVal Original_HoraInicial_Comida As Date, ByVal Original_HoraFinal_Comida As Date, ByVal Original_Intervalo_Comida As Decimal, ByVal Original_HoraInicial_Cena As Date, ByVal Original_HoraFinal_Cena As Date, ByVal Original_Intervalo_Cena As Decimal, ByVal Original_NumeroMesasDe_2 As Decimal, ByVal Original_NumeroMesasDe_4 As Decimal, ByVal Original_NumeroMesasDe_5 As Decimal, ByVal Original_NumeroMesasDe_6 As Decimal, ByVal Original_NumeroMesasDe_8 As Decimal, ByVal Original_NumeroMesasDe_10 As Decimal) As Integer
            Return Me.Update(Original_Codigo, Original_Linea, Salon, HoraInicial_Comida, HoraFinal_Comida, Intervalo_Comida, HoraInicial_Cena, HoraFinal_Cena, Intervalo_Cena, NumeroMesasDe_2, NumeroMesasDe_4, NumeroMesasDe_5, NumeroMesasDe_6, NumeroMesasDe_8, NumeroMesasDe_10, Original_Codigo, Original_Linea, Original_Salon, Original_HoraInicial_Comida, Original_HoraFinal_Comida, Original_Intervalo_Comida, Original_HoraInicial_Cena, Original_HoraFinal_Cena, Original_Intervalo_Cena, Original_NumeroMesasDe_2, Original_NumeroMesasDe_4, Original_NumeroMesasDe_5, Original_NumeroMesasDe_6, Original_NumeroMesasDe_8, Original_NumeroMesasDe_10)
        End Function
    End Class
    
End Namespace
