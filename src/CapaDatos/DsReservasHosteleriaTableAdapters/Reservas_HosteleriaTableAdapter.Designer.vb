Namespace DsReservasHosteleriaTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Reservas_HosteleriaTableAdapter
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
            tableMapping.DataSetTable = "Reservas_Hosteleria"
            tableMapping.ColumnMappings.Add("Codigo", "Codigo")
            tableMapping.ColumnMappings.Add("FechaQueHacemosLaReserva", "FechaQueHacemosLaReserva")
            tableMapping.ColumnMappings.Add("Comida", "Comida")
            tableMapping.ColumnMappings.Add("Cena", "Cena")
            tableMapping.ColumnMappings.Add("Codigo_Cliente", "Codigo_Cliente")
            tableMapping.ColumnMappings.Add("Nombre_Cliente", "Nombre_Cliente")
            tableMapping.ColumnMappings.Add("Telefono_Cliente", "Telefono_Cliente")
            tableMapping.ColumnMappings.Add("Comensales", "Comensales")
            tableMapping.ColumnMappings.Add("CantidadMesasDe_2", "CantidadMesasDe_2")
            tableMapping.ColumnMappings.Add("CantidadMesasDe_4", "CantidadMesasDe_4")
            tableMapping.ColumnMappings.Add("CantidadMesasDe_5", "CantidadMesasDe_5")
            tableMapping.ColumnMappings.Add("CantidadMesasDe_6", "CantidadMesasDe_6")
            tableMapping.ColumnMappings.Add("CantidadMesasDe_8", "CantidadMesasDe_8")
            tableMapping.ColumnMappings.Add("CantidadMesasDe_10", "CantidadMesasDe_10")
            tableMapping.ColumnMappings.Add("Notas", "Notas")
            tableMapping.ColumnMappings.Add("FechaHora_Reserva", "FechaHora_Reserva")
            tableMapping.ColumnMappings.Add("Salon", "Salon")
            tableMapping.ColumnMappings.Add("FechaSinHora_Reserva", "FechaSinHora_Reserva")
            tableMapping.ColumnMappings.Add("Descuento", "Descuento")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [Reservas_Hosteleria] WHERE (([Codigo] = @Original_Codigo) AND ([Fec"& _ 
                "haQueHacemosLaReserva] = @Original_FechaQueHacemosLaReserva) AND ([Comida] = @Ori"& _ 
                "ginal_Comida) AND ([Cena] = @Original_Cena) AND ([Codigo_Cliente] = @Original_Co"& _ 
                "digo_Cliente) AND ([Nombre_Cliente] = @Original_Nombre_Cliente) AND ([Telefono_C"& _ 
                "liente] = @Original_Telefono_Cliente) AND ([Comensales] = @Original_Comensales) "& _ 
                "AND ([CantidadMesasDe_2] = @Original_CantidadMesasDe_2) AND ([CantidadMesasDe_4] "& _ 
                "= @Original_CantidadMesasDe_4) AND ([CantidadMesasDe_5] = @Original_CantidadMesa"& _ 
                "sDe_5) AND ([CantidadMesasDe_6] = @Original_CantidadMesasDe_6) AND ([CantidadMesa"& _ 
                "sDe_8] = @Original_CantidadMesasDe_8) AND ([CantidadMesasDe_10] = @Original_Canti"& _ 
                "dadMesasDe_10) AND ([Notas] = @Original_Notas) AND ([FechaHora_Reserva] = @Origin"& _ 
                "al_FechaHora_Reserva) AND ([Salon] = @Original_Salon) AND ([FechaSinHora_Reserva]"& _ 
                " = @Original_FechaSinHora_Reserva) AND ([Descuento] = @Original_Descuento))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Codigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FechaQueHacemosLaReserva", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FechaQueHacemosLaReserva", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Comida", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comida", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cena", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cena", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Cliente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo_Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Telefono_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Telefono_Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Comensales", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Comensales", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CantidadMesasDe_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "CantidadMesasDe_2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CantidadMesasDe_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "CantidadMesasDe_4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CantidadMesasDe_5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "CantidadMesasDe_5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CantidadMesasDe_6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "CantidadMesasDe_6", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CantidadMesasDe_8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "CantidadMesasDe_8", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CantidadMesasDe_10", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "CantidadMesasDe_10", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Notas", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Notas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FechaHora_Reserva", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FechaHora_Reserva", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Salon", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Salon", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FechaSinHora_Reserva", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FechaSinHora_Reserva", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descuento", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Descuento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [Reservas_Hosteleria] ([Codigo], [FechaQueHacemosLaReserva], [Comida]"& _ 
                ", [Cena], [Codigo_Cliente], [Nombre_Cliente], [Telefono_Cliente], [Comensales], "& _ 
                "[CantidadMesasDe_2], [CantidadMesasDe_4], [CantidadMesasDe_5], [CantidadMesasDe_6"& _ 
                "], [CantidadMesasDe_8], [CantidadMesasDe_10], [Notas], [FechaHora_Reserva], [Salo"& _ 
                "n], [FechaSinHora_Reserva], [Descuento]) VALUES (@Codigo, @FechaQueHacemosLaReser"& _ 
                "va, @Comida, @Cena, @Codigo_Cliente, @Nombre_Cliente, @Telefono_Cliente, @Comensa"& _ 
                "les, @CantidadMesasDe_2, @CantidadMesasDe_4, @CantidadMesasDe_5, @CantidadMesasDe"& _ 
                "_6, @CantidadMesasDe_8, @CantidadMesasDe_10, @Notas, @FechaHora_Reserva, @Salon, "& _ 
                "@FechaSinHora_Reserva, @Descuento);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Codigo, FechaQueHacemosLaReserva, Comida, Cena, C"& _ 
                "odigo_Cliente, Nombre_Cliente, Telefono_Cliente, Comensales, CantidadMesasDe_2, "& _ 
                "CantidadMesasDe_4, CantidadMesasDe_5, CantidadMesasDe_6, CantidadMesasDe_8, Canti"& _ 
                "dadMesasDe_10, Notas, FechaHora_Reserva, Salon, FechaSinHora_Reserva, Descuento F"& _ 
                "ROM Reservas_Hosteleria WHERE (Codigo = @Codigo)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FechaQueHacemosLaReserva", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FechaQueHacemosLaReserva", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comida", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comida", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cena", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cena", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Cliente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Telefono_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Telefono_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comensales", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Comensales", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CantidadMesasDe_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "CantidadMesasDe_2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CantidadMesasDe_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "CantidadMesasDe_4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CantidadMesasDe_5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "CantidadMesasDe_5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CantidadMesasDe_6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "CantidadMesasDe_6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CantidadMesasDe_8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "CantidadMesasDe_8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CantidadMesasDe_10", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "CantidadMesasDe_10", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Notas", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Notas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FechaHora_Reserva", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FechaHora_Reserva", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Salon", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Salon", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FechaSinHora_Reserva", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FechaSinHora_Reserva", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descuento", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Descuento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [Reservas_Hosteleria] SET [Codigo] = @Codigo, [FechaQueHacemosLaReserva] ="& _ 
                " @FechaQueHacemosLaReserva, [Comida] = @Comida, [Cena] = @Cena, [Codigo_Cliente]"& _ 
                " = @Codigo_Cliente, [Nombre_Cliente] = @Nombre_Cliente, [Telefono_Cliente] = @Te"& _ 
                "lefono_Cliente, [Comensales] = @Comensales, [CantidadMesasDe_2] = @CantidadMesasD"& _ 
                "e_2, [CantidadMesasDe_4] = @CantidadMesasDe_4, [CantidadMesasDe_5] = @CantidadMes"& _ 
                "asDe_5, [CantidadMesasDe_6] = @CantidadMesasDe_6, [CantidadMesasDe_8] = @Cantidad"& _ 
                "MesasDe_8, [CantidadMesasDe_10] = @CantidadMesasDe_10, [Notas] = @Notas, [FechaHo"& _ 
                "ra_Reserva] = @FechaHora_Reserva, [Salon] = @Salon, [FechaSinHora_Reserva] = @Fec"& _ 
                "haSinHora_Reserva, [Descuento] = @Descuento WHERE (([Codigo] = @Original_Codigo)"& _ 
                " AND ([FechaQueHacemosLaReserva] = @Original_FechaQueHacemosLaReserva) AND ([Comi"& _ 
                "da] = @Original_Comida) AND ([Cena] = @Original_Cena) AND ([Codigo_Cliente] = @Or"& _ 
                "iginal_Codigo_Cliente) AND ([Nombre_Cliente] = @Original_Nombre_Cliente) AND ([Te"& _ 
                "lefono_Cliente] = @Original_Telefono_Cliente) AND ([Comensales] = @Original_Comen"& _ 
                "sales) AND ([CantidadMesasDe_2] = @Original_CantidadMesasDe_2) AND ([CantidadMesa"& _ 
                "sDe_4] = @Original_CantidadMesasDe_4) AND ([CantidadMesasDe_5] = @Original_Cantid"& _ 
                "adMesasDe_5) AND ([CantidadMesasDe_6] = @Original_CantidadMesasDe_6) AND ([Cantid"& _ 
                "adMesasDe_8] = @Original_CantidadMesasDe_8) AND ([CantidadMesasDe_10] = @Original"& _ 
                "_CantidadMesasDe_10) AND ([Notas] = @Original_Notas) AND ([FechaHora_Reserva] = @"& _ 
                "Original_FechaHora_Reserva) AND ([Salon] = @Original_Salon) AND ([FechaSinHora_Re"& _ 
                "serva] = @Original_FechaSinHora_Reserva) AND ([Descuento] = @Original_Descuento))"& _ 
                ";"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Codigo, FechaQueHacemosLaReserva, Comida, Cena, Codigo_Client"& _ 
                "e, Nombre_Cliente, Telefono_Cliente, Comensales, CantidadMesasDe_2, CantidadMesas"& _ 
                "De_4, CantidadMesasDe_5, CantidadMesasDe_6, CantidadMesasDe_8, CantidadMesasDe_10"& _ 
                ", Notas, FechaHora_Reserva, Salon, FechaSinHora_Reserva, Descuento FROM Reservas"& _ 
                "_Hosteleria WHERE (Codigo = @Codigo)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FechaQueHacemosLaReserva", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FechaQueHacemosLaReserva", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comida", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comida", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cena", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cena", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Cliente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Telefono_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Telefono_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comensales", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Comensales", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CantidadMesasDe_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "CantidadMesasDe_2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CantidadMesasDe_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "CantidadMesasDe_4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CantidadMesasDe_5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "CantidadMesasDe_5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CantidadMesasDe_6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "CantidadMesasDe_6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CantidadMesasDe_8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "CantidadMesasDe_8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CantidadMesasDe_10", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "CantidadMesasDe_10", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Notas", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Notas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FechaHora_Reserva", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FechaHora_Reserva", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Salon", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Salon", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FechaSinHora_Reserva", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FechaSinHora_Reserva", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descuento", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Descuento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Codigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FechaQueHacemosLaReserva", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FechaQueHacemosLaReserva", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Comida", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comida", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cena", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cena", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Cliente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo_Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Telefono_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Telefono_Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Comensales", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Comensales", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CantidadMesasDe_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "CantidadMesasDe_2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CantidadMesasDe_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "CantidadMesasDe_4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CantidadMesasDe_5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "CantidadMesasDe_5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CantidadMesasDe_6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "CantidadMesasDe_6", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CantidadMesasDe_8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "CantidadMesasDe_8", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CantidadMesasDe_10", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "CantidadMesasDe_10", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Notas", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Notas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FechaHora_Reserva", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FechaHora_Reserva", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Salon", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Salon", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FechaSinHora_Reserva", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FechaSinHora_Reserva", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descuento", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Descuento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT        Codigo, FechaQueHacemosLaReserva, Comida, Cena, Codigo_Cliente,"& _ 
                " Nombre_Cliente, Telefono_Cliente, Comensales, CantidadMesasDe_2, CantidadMesasD"& _ 
                "e_4, CantidadMesasDe_5, CantidadMesasDe_6, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Ca"& _ 
                "ntidadMesasDe_8, CantidadMesasDe_10, Notas, FechaHora_Reserva, Salon, FechaSinHor"& _ 
                "a_Reserva, Descuento"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            Reservas_Hosteleria"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsReservasHosteleria.Reservas_HosteleriaDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsReservasHosteleria.Reservas_HosteleriaDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsReservasHosteleria.Reservas_HosteleriaDataTable = New DsReservasHosteleria.Reservas_HosteleriaDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsReservasHosteleria.Reservas_HosteleriaDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsReservasHosteleria) As Integer
            Return Me.Adapter.Update(dataSet, "Reservas_Hosteleria")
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
        Public Overloads Overridable Function Delete(ByVal Original_Codigo As Decimal, ByVal Original_FechaQueHacemosLaReserva As Date, ByVal Original_Comida As Boolean, ByVal Original_Cena As Boolean, ByVal Original_Codigo_Cliente As Decimal, ByVal Original_Nombre_Cliente As String, ByVal Original_Telefono_Cliente As String, ByVal Original_Comensales As Decimal, ByVal Original_CantidadMesasDe_2 As Decimal, ByVal Original_CantidadMesasDe_4 As Decimal, ByVal Original_CantidadMesasDe_5 As Decimal, ByVal Original_CantidadMesasDe_6 As Decimal, ByVal Original_CantidadMesasDe_8 As Decimal, ByVal Original_CantidadMesasDe_10 As Decimal, ByVal Original_Notas As String, ByVal Original_FechaHora_Reserva As Date, ByVal Original_Salon As Decimal, ByVal Original_FechaSinHora_Reserva As Date, ByVal Original_Descuento As Decimal) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Codigo,Decimal)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_FechaQueHacemosLaReserva,Date)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Comida,Boolean)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Cena,Boolean)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Codigo_Cliente,Decimal)
            If (Original_Nombre_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Cliente")
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Nombre_Cliente,String)
            End If
            If (Original_Telefono_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Telefono_Cliente")
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Telefono_Cliente,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Comensales,Decimal)
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_CantidadMesasDe_2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_CantidadMesasDe_4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_CantidadMesasDe_5,Decimal)
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_CantidadMesasDe_6,Decimal)
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_CantidadMesasDe_8,Decimal)
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_CantidadMesasDe_10,Decimal)
            If (Original_Notas Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Notas")
            Else
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_Notas,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_FechaHora_Reserva,Date)
            Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_Salon,Decimal)
            Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_FechaSinHora_Reserva,Date)
            Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_Descuento,Decimal)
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
        Public Overloads Overridable Function Insert(ByVal Codigo As Decimal, ByVal FechaQueHacemosLaReserva As Date, ByVal Comida As Boolean, ByVal Cena As Boolean, ByVal Codigo_Cliente As Decimal, ByVal Nombre_Cliente As String, ByVal Telefono_Cliente As String, ByVal Comensales As Decimal, ByVal CantidadMesasDe_2 As Decimal, ByVal CantidadMesasDe_4 As Decimal, ByVal CantidadMesasDe_5 As Decimal, ByVal CantidadMesasDe_6 As Decimal, ByVal CantidadMesasDe_8 As Decimal, ByVal CantidadMesasDe_10 As Decimal, ByVal Notas As String, ByVal FechaHora_Reserva As Date, ByVal Salon As Decimal, ByVal FechaSinHora_Reserva As Date, ByVal Descuento As Decimal) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Codigo,Decimal)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(FechaQueHacemosLaReserva,Date)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(Comida,Boolean)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(Cena,Boolean)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(Codigo_Cliente,Decimal)
            If (Nombre_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Cliente")
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Nombre_Cliente,String)
            End If
            If (Telefono_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Telefono_Cliente")
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(Telefono_Cliente,String)
            End If
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(Comensales,Decimal)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(CantidadMesasDe_2,Decimal)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(CantidadMesasDe_4,Decimal)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(CantidadMesasDe_5,Decimal)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(CantidadMesasDe_6,Decimal)
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(CantidadMesasDe_8,Decimal)
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(CantidadMesasDe_10,Decimal)
            If (Notas Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Notas")
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(Notas,String)
            End If
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(FechaHora_Reserva,Date)
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(Salon,Decimal)
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(FechaSinHora_Reserva,Date)
            Me.Adapter.InsertCommand.Parameters(18).Value = CType(Descuento,Decimal)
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
        Public Overloads Overridable Function Update(ByVal Codigo As Decimal, ByVal FechaQueHacemosLaReserva As Date, ByVal Comida As Boolean, ByVal Cena As Boolean, ByVal Codigo_Cliente As Decimal, ByVal Nombre_Cliente As String, ByVal Telefono_Cliente As String, ByVal Comensales As Decimal, ByVal CantidadMesasDe_2 As Decimal, ByVal CantidadMesasDe_4 As Decimal, ByVal CantidadMesasDe_5 As Decimal, ByVal CantidadMesasDe_6 As Decimal, ByVal CantidadMesasDe_8 As Decimal, ByVal CantidadMesasDe_10 As Decimal, ByVal Notas As String, ByVal FechaHora_Reserva As Date, ByVal Salon As Decimal, ByVal FechaSinHora_Reserva As Date, ByVal Descuento As Decimal, ByVal Original_Codigo As Decimal, ByVal Original_FechaQueHacemosLaReserva As Date, ByVal Original_Comida As Boolean, ByVal Original_Cena As Boolean, ByVal Original_Codigo_Cliente As Decimal, ByVal Original_Nombre_Cliente As String, ByVal Original_Telefono_Cliente As String, ByVal Original_Comensales As Decimal, ByVal Original_CantidadMesasDe_2 As Decimal, ByVal Original_CantidadMesasDe_4 As Decimal, ByVal Original_CantidadMesasDe_5 As Decimal, ByVal Original_CantidadMesasDe_6 As Decimal, ByVal Original_CantidadMesasDe_8 As Decimal, ByVal Original_CantidadMesasDe_10 As Decimal, ByVal Original_Notas As String, ByVal Original_FechaHora_Reserva As Date, ByVal Original_Salon As Decimal, ByVal Original_FechaSinHora_Reserva As Date, ByVal Original_Descuento As Decimal) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Codigo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(FechaQueHacemosLaReserva,Date)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Comida,Boolean)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Cena,Boolean)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Codigo_Cliente,Decimal)
            If (Nombre_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Nombre_Cliente,String)
            End If
            If (Telefono_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Telefono_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Telefono_Cliente,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Comensales,Decimal)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(CantidadMesasDe_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(CantidadMesasDe_4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(CantidadMesasDe_5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(CantidadMesasDe_6,Decimal)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(CantidadMesasDe_8,Decimal)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(CantidadMesasDe_10,Decimal)
            If (Notas Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Notas")
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Notas,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(FechaHora_Reserva,Date)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Salon,Decimal)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(FechaSinHora_Reserva,Date)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Descuento,Decimal)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_Codigo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_FechaQueHacemosLaReserva,Date)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_Comida,Boolean)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_Cena,Boolean)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_Codigo_Cliente,Decimal)
            If (Original_Nombre_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_Nombre_Cliente,String)
            End If
            If (Original_Telefono_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Telefono_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_Telefono_Cliente,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_Comensales,Decimal)
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_CantidadMesasDe_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_CantidadMesasDe_4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_CantidadMesasDe_5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Original_CantidadMesasDe_6,Decimal)
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Original_CantidadMesasDe_8,Decimal)
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Original_CantidadMesasDe_10,Decimal)
            If (Original_Notas Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Notas")
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Original_Notas,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Original_FechaHora_Reserva,Date)
            Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Original_Salon,Decimal)
            Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Original_FechaSinHora_Reserva,Date)
            Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Original_Descuento,Decimal)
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
        Public Overloads Overridable Function Update(ByVal FechaQueHacemosLaReserva As Date, ByVal Comida As Boolean, ByVal Cena As Boolean, ByVal Codigo_Cliente As Decimal, ByVal Nombre_Cliente As String, ByVal Telefono_Cliente As String, ByVal Comensales As Decimal, ByVal CantidadMesasDe_2 As Decimal, ByVal CantidadMesasDe_4 As Decimal, ByVal CantidadMesasDe_5 As Decimal, ByVal CantidadMesasDe_6 As Decimal, ByVal CantidadMesasDe_8 As Decimal, ByVal CantidadMesasDe_10 As Decimal, ByVal Notas As String, ByVal FechaHora_Reserva As Date, ByVal Salon As Decimal, ByVal FechaSinHora_Reserva As Date, ByVal Descuento As Decimal, ByVal Original_Codigo As Decimal, ByVal Original_FechaQueHacemosLaReserva As Date, ByVal Original_Comida As Boolean, ByVal Original_Cena As Boolean, ByVal Original_Codigo_Cliente As Decimal, ByVal Original_Nombre_Cliente As String, ByVal Original_Telefono_Cliente As String, ByVal Original_Comensales As Decimal, ByVal Original_CantidadMesasDe_2 As Decimal, ByVal Original_CantidadMesasDe_4 As Decimal, ByVal Original_CantidadMesasDe_5 As Decimal, ByVal Original_CantidadMesasDe_6 As Decimal, ByVal Original_CantidadMesasDe_8 As Decimal, ByVal Original_CantidadMesasDe_10 As Decimal, ByVal Original_Notas As String, ByVal Original_FechaHora_Reserva As Date, ByVal Original_Salon As Decimal, ByVal Original_FechaSinHora_Reserva As Date, ByVal Original_Descuento As Decimal) As Integer
            Return Me.Update(Original_Codigo, FechaQueHacemosLaReserva, Comida, Cena, Codigo_Cliente, Nombre_Cliente, Telefono_Cliente, Comensales, CantidadMesasDe_2, CantidadMesasDe_4, CantidadMesasDe_5, CantidadMesasDe_6, CantidadMesasDe_8, CantidadMesasDe_10, Notas, FechaHora_Reserva, Salon, FechaSinHora_Reserva, Descuento, Original_Codigo, Original_FechaQueHacemosLaReserva, Original_Comida, Original_Cena, Original_Codigo_Cliente, Original_Nombre_Cliente, Original_Telefono_Cliente, Original_Comensales, Original_CantidadMesasDe_2, Original_CantidadMesasDe_4, Original_CantidadMesasDe_5, Original_CantidadMesasDe_6, Original_CantidadMesasDe_8, Original_CantidadMesasDe_10, Original_Notas, Original_FechaHora_Reserva, Original_Salon, Original_FechaSinHora_Reserva, Original_Descuento)
        End Function
    End Class
    
End Namespace
