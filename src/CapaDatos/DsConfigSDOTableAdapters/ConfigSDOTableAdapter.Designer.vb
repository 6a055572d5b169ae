Namespace DsConfigSDOTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class ConfigSDOTableAdapter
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
            tableMapping.DataSetTable = "ConfigSDO"
            tableMapping.ColumnMappings.Add("Codigo", "Codigo")
            tableMapping.ColumnMappings.Add("Comandas_Nombre", "Comandas_Nombre")
            tableMapping.ColumnMappings.Add("Comandas_Direccion", "Comandas_Direccion")
            tableMapping.ColumnMappings.Add("Comandas_Zona", "Comandas_Zona")
            tableMapping.ColumnMappings.Add("Comandas_TelFijo", "Comandas_TelFijo")
            tableMapping.ColumnMappings.Add("Comandas_TelMovil", "Comandas_TelMovil")
            tableMapping.ColumnMappings.Add("Comandas_HoraInicio", "Comandas_HoraInicio")
            tableMapping.ColumnMappings.Add("Clientes_Nombre", "Clientes_Nombre")
            tableMapping.ColumnMappings.Add("Clientes_Direccion", "Clientes_Direccion")
            tableMapping.ColumnMappings.Add("Clientes_Numero", "Clientes_Numero")
            tableMapping.ColumnMappings.Add("Clientes_CP", "Clientes_CP")
            tableMapping.ColumnMappings.Add("Clientes_Poblacion", "Clientes_Poblacion")
            tableMapping.ColumnMappings.Add("Clientes_TelFijo", "Clientes_TelFijo")
            tableMapping.ColumnMappings.Add("Clientes_TelMovil", "Clientes_TelMovil")
            tableMapping.ColumnMappings.Add("Clientes_DireccionEnvio", "Clientes_DireccionEnvio")
            tableMapping.ColumnMappings.Add("Clientes_NumeroEnvio", "Clientes_NumeroEnvio")
            tableMapping.ColumnMappings.Add("Clientes_CPEnvio", "Clientes_CPEnvio")
            tableMapping.ColumnMappings.Add("Clientes_PoblacionEnvio", "Clientes_PoblacionEnvio")
            tableMapping.ColumnMappings.Add("Clientes_TelFijoEnvio", "Clientes_TelFijoEnvio")
            tableMapping.ColumnMappings.Add("Clientes_TelMovilEnvio", "Clientes_TelMovilEnvio")
            tableMapping.ColumnMappings.Add("Colum_Busqueda_Clientes_SDO", "Colum_Busqueda_Clientes_SDO")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [ConfigSDO] WHERE (([Codigo] = @Original_Codigo) AND ([Comandas_Nombr"& _ 
                "e] = @Original_Comandas_Nombre) AND ([Comandas_Direccion] = @Original_Comandas_D"& _ 
                "ireccion) AND ([Comandas_Zona] = @Original_Comandas_Zona) AND ([Comandas_TelFijo"& _ 
                "] = @Original_Comandas_TelFijo) AND ([Comandas_TelMovil] = @Original_Comandas_Te"& _ 
                "lMovil) AND ([Comandas_HoraInicio] = @Original_Comandas_HoraInicio) AND ([Client"& _ 
                "es_Nombre] = @Original_Clientes_Nombre) AND ([Clientes_Direccion] = @Original_Cl"& _ 
                "ientes_Direccion) AND ([Clientes_Numero] = @Original_Clientes_Numero) AND ([Clien"& _ 
                "tes_CP] = @Original_Clientes_CP) AND ([Clientes_Poblacion] = @Original_Clientes_P"& _ 
                "oblacion) AND ([Clientes_TelFijo] = @Original_Clientes_TelFijo) AND ([Clientes_Te"& _ 
                "lMovil] = @Original_Clientes_TelMovil) AND ([Clientes_DireccionEnvio] = @Original"& _ 
                "_Clientes_DireccionEnvio) AND ([Clientes_NumeroEnvio] = @Original_Clientes_Numero"& _ 
                "Envio) AND ([Clientes_CPEnvio] = @Original_Clientes_CPEnvio) AND ([Clientes_Pobla"& _ 
                "cionEnvio] = @Original_Clientes_PoblacionEnvio) AND ([Clientes_TelFijoEnvio] = @Or"& _ 
                "iginal_Clientes_TelFijoEnvio) AND ([Clientes_TelMovilEnvio] = @Original_Clientes_"& _ 
                "TelMovilEnvio) AND ([Colum_Busqueda_Clientes_SDO] = @Original_Colum_Busqueda_Clie"& _ 
                "ntes_SDO))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Codigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Comandas_Nombre", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comandas_Nombre", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Comandas_Direccion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comandas_Direccion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Comandas_Zona", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comandas_Zona", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Comandas_TelFijo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comandas_TelFijo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Comandas_TelMovil", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comandas_TelMovil", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Comandas_HoraInicio", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comandas_HoraInicio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Clientes_Nombre", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Clientes_Nombre", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Clientes_Direccion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Clientes_Direccion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Clientes_Numero", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Clientes_Numero", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Clientes_CP", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Clientes_CP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Clientes_Poblacion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Clientes_Poblacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Clientes_TelFijo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Clientes_TelFijo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Clientes_TelMovil", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Clientes_TelMovil", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Clientes_DireccionEnvio", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Clientes_DireccionEnvio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Clientes_NumeroEnvio", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Clientes_NumeroEnvio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Clientes_CPEnvio", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Clientes_CPEnvio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Clientes_PoblacionEnvio", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Clientes_PoblacionEnvio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Clientes_TelFijoEnvio", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Clientes_TelFijoEnvio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Clientes_TelMovilEnvio", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Clientes_TelMovilEnvio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Colum_Busqueda_Clientes_SDO", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Colum_Busqueda_Clientes_SDO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [ConfigSDO] ([Codigo], [Comandas_Nombre], [Comandas_Direccion], [Coma"& _ 
                "ndas_Zona], [Comandas_TelFijo], [Comandas_TelMovil], [Comandas_HoraInicio], [Clie"& _ 
                "ntes_Nombre], [Clientes_Direccion], [Clientes_Numero], [Clientes_CP], [Clientes_"& _ 
                "Poblacion], [Clientes_TelFijo], [Clientes_TelMovil], [Clientes_DireccionEnvio], ["& _ 
                "Clientes_NumeroEnvio], [Clientes_CPEnvio], [Clientes_PoblacionEnvio], [Clientes_T"& _ 
                "elFijoEnvio], [Clientes_TelMovilEnvio], [Colum_Busqueda_Clientes_SDO]) VALUES (@C"& _ 
                "odigo, @Comandas_Nombre, @Comandas_Direccion, @Comandas_Zona, @Comandas_TelFijo,"& _ 
                " @Comandas_TelMovil, @Comandas_HoraInicio, @Clientes_Nombre, @Clientes_Direccion,"& _ 
                " @Clientes_Numero, @Clientes_CP, @Clientes_Poblacion, @Clientes_TelFijo, @Cliente"& _ 
                "s_TelMovil, @Clientes_DireccionEnvio, @Clientes_NumeroEnvio, @Clientes_CPEnvio, @"& _ 
                "Clientes_PoblacionEnvio, @Clientes_TelFijoEnvio, @Clientes_TelMovilEnvio, @Colum_"& _ 
                "Busqueda_Clientes_SDO);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Codigo, Comandas_Nombre, Comandas_Di"& _ 
                "reccion, Comandas_Zona, Comandas_TelFijo, Comandas_TelMovil, Comandas_HoraInicio,"& _ 
                " Clientes_Nombre, Clientes_Direccion, Clientes_Numero, Clientes_CP, Clientes_Pobl"& _ 
                "acion, Clientes_TelFijo, Clientes_TelMovil, Clientes_DireccionEnvio, Clientes_Num"& _ 
                "eroEnvio, Clientes_CPEnvio, Clientes_PoblacionEnvio, Clientes_TelFijoEnvio, Client"& _ 
                "es_TelMovilEnvio, Colum_Busqueda_Clientes_SDO FROM ConfigSDO WHERE (Codigo = @Cod"& _ 
                "igo)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comandas_Nombre", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comandas_Nombre", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comandas_Direccion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comandas_Direccion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comandas_Zona", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comandas_Zona", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comandas_TelFijo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comandas_TelFijo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comandas_TelMovil", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comandas_TelMovil", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comandas_HoraInicio", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comandas_HoraInicio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Clientes_Nombre", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Clientes_Nombre", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Clientes_Direccion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Clientes_Direccion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Clientes_Numero", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Clientes_Numero", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Clientes_CP", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Clientes_CP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Clientes_Poblacion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Clientes_Poblacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Clientes_TelFijo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Clientes_TelFijo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Clientes_TelMovil", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Clientes_TelMovil", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Clientes_DireccionEnvio", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Clientes_DireccionEnvio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Clientes_NumeroEnvio", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Clientes_NumeroEnvio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Clientes_CPEnvio", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Clientes_CPEnvio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Clientes_PoblacionEnvio", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Clientes_PoblacionEnvio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Clientes_TelFijoEnvio", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Clientes_TelFijoEnvio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Clientes_TelMovilEnvio", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Clientes_TelMovilEnvio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Colum_Busqueda_Clientes_SDO", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Colum_Busqueda_Clientes_SDO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [ConfigSDO] SET [Codigo] = @Codigo, [Comandas_Nombre] = @Comandas_Nombre, "& _ 
                "[Comandas_Direccion] = @Comandas_Direccion, [Comandas_Zona] = @Comandas_Zona, [Co"& _ 
                "mandas_TelFijo] = @Comandas_TelFijo, [Comandas_TelMovil] = @Comandas_TelMovil, [C"& _ 
                "omandas_HoraInicio] = @Comandas_HoraInicio, [Clientes_Nombre] = @Clientes_Nombre,"& _ 
                " [Clientes_Direccion] = @Clientes_Direccion, [Clientes_Numero] = @Clientes_Numero"& _ 
                ", [Clientes_CP] = @Clientes_CP, [Clientes_Poblacion] = @Clientes_Poblacion, [Clie"& _ 
                "ntes_TelFijo] = @Clientes_TelFijo, [Clientes_TelMovil] = @Clientes_TelMovil, [Cli"& _ 
                "entes_DireccionEnvio] = @Clientes_DireccionEnvio, [Clientes_NumeroEnvio] = @Clien"& _ 
                "tes_NumeroEnvio, [Clientes_CPEnvio] = @Clientes_CPEnvio, [Clientes_PoblacionEnvio"& _ 
                "] = @Clientes_PoblacionEnvio, [Clientes_TelFijoEnvio] = @Clientes_TelFijoEnvio, ["& _ 
                "Clientes_TelMovilEnvio] = @Clientes_TelMovilEnvio, [Colum_Busqueda_Clientes_SDO] "& _ 
                "= @Colum_Busqueda_Clientes_SDO WHERE (([Codigo] = @Original_Codigo) AND ([Comanda"& _ 
                "s_Nombre] = @Original_Comandas_Nombre) AND ([Comandas_Direccion] = @Original_Coma"& _ 
                "ndas_Direccion) AND ([Comandas_Zona] = @Original_Comandas_Zona) AND ([Comandas_Te"& _ 
                "lFijo] = @Original_Comandas_TelFijo) AND ([Comandas_TelMovil] = @Original_Comanda"& _ 
                "s_TelMovil) AND ([Comandas_HoraInicio] = @Original_Comandas_HoraInicio) AND ([Cli"& _ 
                "entes_Nombre] = @Original_Clientes_Nombre) AND ([Clientes_Direccion] = @Original_"& _ 
                "Clientes_Direccion) AND ([Clientes_Numero] = @Original_Clientes_Numero) AND ([Cli"& _ 
                "entes_CP] = @Original_Clientes_CP) AND ([Clientes_Poblacion] = @Original_Clientes"& _ 
                "_Poblacion) AND ([Clientes_TelFijo] = @Original_Clientes_TelFijo) AND ([Clientes_"& _ 
                "TelMovil] = @Original_Clientes_TelMovil) AND ([Clientes_DireccionEnvio] = @Origin"& _ 
                "al_Clientes_DireccionEnvio) AND ([Clientes_NumeroEnvio] = @Original_Clientes_Nume"& _ 
                "roEnvio) AND ([Clientes_CPEnvio] = @Original_Clientes_CPEnvio) AND ([Clientes_Pob"& _ 
                "lacionEnvio] = @Original_Clientes_PoblacionEnvio) AND ([Clientes_TelFijoEnvio] = "& _ 
                "@Original_Clientes_TelFijoEnvio) AND ([Clientes_TelMovilEnvio] = @Original_Client"& _ 
                "es_TelMovilEnvio) AND ([Colum_Busqueda_Clientes_SDO] = @Original_Colum_Busqueda_C"& _ 
                "lientes_SDO));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Codigo, Comandas_Nombre, Comandas_Direccion,"& _ 
                " Comandas_Zona, Comandas_TelFijo, Comandas_TelMovil, Comandas_HoraInicio, Cliente"& _ 
                "s_Nombre, Clientes_Direccion, Clientes_Numero, Clientes_CP, Clientes_Poblacion, C"& _ 
                "lientes_TelFijo, Clientes_TelMovil, Clientes_DireccionEnvio, Clientes_NumeroEnvio"& _ 
                ", Clientes_CPEnvio, Clientes_PoblacionEnvio, Clientes_TelFijoEnvio, Clientes_TelM"& _ 
                "ovilEnvio, Colum_Busqueda_Clientes_SDO FROM ConfigSDO WHERE (Codigo = @Codigo)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comandas_Nombre", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comandas_Nombre", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comandas_Direccion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comandas_Direccion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comandas_Zona", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comandas_Zona", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comandas_TelFijo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comandas_TelFijo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comandas_TelMovil", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comandas_TelMovil", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comandas_HoraInicio", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comandas_HoraInicio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Clientes_Nombre", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Clientes_Nombre", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Clientes_Direccion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Clientes_Direccion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Clientes_Numero", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Clientes_Numero", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Clientes_CP", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Clientes_CP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Clientes_Poblacion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Clientes_Poblacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Clientes_TelFijo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Clientes_TelFijo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Clientes_TelMovil", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Clientes_TelMovil", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Clientes_DireccionEnvio", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Clientes_DireccionEnvio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Clientes_NumeroEnvio", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Clientes_NumeroEnvio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Clientes_CPEnvio", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Clientes_CPEnvio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Clientes_PoblacionEnvio", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Clientes_PoblacionEnvio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Clientes_TelFijoEnvio", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Clientes_TelFijoEnvio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Clientes_TelMovilEnvio", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Clientes_TelMovilEnvio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Colum_Busqueda_Clientes_SDO", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Colum_Busqueda_Clientes_SDO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Codigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Comandas_Nombre", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comandas_Nombre", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Comandas_Direccion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comandas_Direccion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Comandas_Zona", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comandas_Zona", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Comandas_TelFijo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comandas_TelFijo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Comandas_TelMovil", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comandas_TelMovil", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Comandas_HoraInicio", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comandas_HoraInicio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Clientes_Nombre", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Clientes_Nombre", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Clientes_Direccion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Clientes_Direccion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Clientes_Numero", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Clientes_Numero", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Clientes_CP", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Clientes_CP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Clientes_Poblacion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Clientes_Poblacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Clientes_TelFijo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Clientes_TelFijo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Clientes_TelMovil", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Clientes_TelMovil", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Clientes_DireccionEnvio", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Clientes_DireccionEnvio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Clientes_NumeroEnvio", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Clientes_NumeroEnvio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Clientes_CPEnvio", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Clientes_CPEnvio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Clientes_PoblacionEnvio", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Clientes_PoblacionEnvio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Clientes_TelFijoEnvio", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Clientes_TelFijoEnvio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Clientes_TelMovilEnvio", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Clientes_TelMovilEnvio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Colum_Busqueda_Clientes_SDO", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Colum_Busqueda_Clientes_SDO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT Codigo, Comandas_Nombre, Comandas_Direccion, Comandas_Zona, Comandas_TelFi"& _ 
                "jo, Comandas_TelMovil, Comandas_HoraInicio, Clientes_Nombre, Clientes_Direccion,"& _ 
                " Clientes_Numero, Clientes_CP, Clientes_Poblacion, Clientes_TelFijo, Clientes_Tel"& _ 
                "Movil, Clientes_DireccionEnvio, Clientes_NumeroEnvio, Clientes_CPEnvio, Clientes_"& _ 
                "PoblacionEnvio, Clientes_TelFijoEnvio, Clientes_TelMovilEnvio, Colum_Busqueda_Cli"& _ 
                "entes_SDO FROM ConfigSDO"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsConfigSDO.ConfigSDODataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsConfigSDO.ConfigSDODataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsConfigSDO.ConfigSDODataTable = New DsConfigSDO.ConfigSDODataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsConfigSDO.ConfigSDODataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsConfigSDO) As Integer
            Return Me.Adapter.Update(dataSet, "ConfigSDO")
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
                    ByVal Original_Codigo As Decimal,  _
                    ByVal Original_Comandas_Nombre As Boolean,  _
                    ByVal Original_Comandas_Direccion As Boolean,  _
                    ByVal Original_Comandas_Zona As Boolean,  _
                    ByVal Original_Comandas_TelFijo As Boolean,  _
                    ByVal Original_Comandas_TelMovil As Boolean,  _
                    ByVal Original_Comandas_HoraInicio As Boolean,  _
                    ByVal Original_Clientes_Nombre As Boolean,  _
                    ByVal Original_Clientes_Direccion As Boolean,  _
                    ByVal Original_Clientes_Numero As Boolean,  _
                    ByVal Original_Clientes_CP As Boolean,  _
                    ByVal Original_Clientes_Poblacion As Boolean,  _
                    ByVal Original_Clientes_TelFijo As Boolean,  _
                    ByVal Original_Clientes_TelMovil As Boolean,  _
                    ByVal Original_Clientes_DireccionEnvio As Boolean,  _
                    ByVal Original_Clientes_NumeroEnvio As Boolean,  _
                    ByVal Original_Clientes_CPEnvio As Boolean,  _
                    ByVal Original_Clientes_PoblacionEnvio As Boolean,  _
                    ByVal Original_Clientes_TelFijoEnvio As Boolean,  _
                    ByVal Original_Clientes_TelMovilEnvio As Boolean,  _
                    ByVal Original_Colum_Busqueda_Clientes_SDO As Decimal) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Codigo,Decimal)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Comandas_Nombre,Boolean)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Comandas_Direccion,Boolean)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Comandas_Zona,Boolean)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Comandas_TelFijo,Boolean)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Comandas_TelMovil,Boolean)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Comandas_HoraInicio,Boolean)
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Clientes_Nombre,Boolean)
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Clientes_Direccion,Boolean)
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Clientes_Numero,Boolean)
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Clientes_CP,Boolean)
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_Clientes_Poblacion,Boolean)
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Clientes_TelFijo,Boolean)
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_Clientes_TelMovil,Boolean)
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_Clientes_DireccionEnvio,Boolean)
            Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_Clientes_NumeroEnvio,Boolean)
            Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_Clientes_CPEnvio,Boolean)
            Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_Clientes_PoblacionEnvio,Boolean)
            Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_Clientes_TelFijoEnvio,Boolean)
            Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_Clientes_TelMovilEnvio,Boolean)
            Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_Colum_Busqueda_Clientes_SDO,Decimal)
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
                    ByVal Codigo As Decimal,  _
                    ByVal Comandas_Nombre As Boolean,  _
                    ByVal Comandas_Direccion As Boolean,  _
                    ByVal Comandas_Zona As Boolean,  _
                    ByVal Comandas_TelFijo As Boolean,  _
                    ByVal Comandas_TelMovil As Boolean,  _
                    ByVal Comandas_HoraInicio As Boolean,  _
                    ByVal Clientes_Nombre As Boolean,  _
                    ByVal Clientes_Direccion As Boolean,  _
                    ByVal Clientes_Numero As Boolean,  _
                    ByVal Clientes_CP As Boolean,  _
                    ByVal Clientes_Poblacion As Boolean,  _
                    ByVal Clientes_TelFijo As Boolean,  _
                    ByVal Clientes_TelMovil As Boolean,  _
                    ByVal Clientes_DireccionEnvio As Boolean,  _
                    ByVal Clientes_NumeroEnvio As Boolean,  _
                    ByVal Clientes_CPEnvio As Boolean,  _
                    ByVal Clientes_PoblacionEnvio As Boolean,  _
                    ByVal Clientes_TelFijoEnvio As Boolean,  _
                    ByVal Clientes_TelMovilEnvio As Boolean,  _
                    ByVal Colum_Busqueda_Clientes_SDO As Decimal) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Codigo,Decimal)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(Comandas_Nombre,Boolean)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(Comandas_Direccion,Boolean)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(Comandas_Zona,Boolean)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(Comandas_TelFijo,Boolean)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(Comandas_TelMovil,Boolean)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(Comandas_HoraInicio,Boolean)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(Clientes_Nombre,Boolean)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(Clientes_Direccion,Boolean)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(Clientes_Numero,Boolean)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(Clientes_CP,Boolean)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(Clientes_Poblacion,Boolean)
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(Clientes_TelFijo,Boolean)
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(Clientes_TelMovil,Boolean)
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(Clientes_DireccionEnvio,Boolean)
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(Clientes_NumeroEnvio,Boolean)
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(Clientes_CPEnvio,Boolean)
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(Clientes_PoblacionEnvio,Boolean)
            Me.Adapter.InsertCommand.Parameters(18).Value = CType(Clientes_TelFijoEnvio,Boolean)
            Me.Adapter.InsertCommand.Parameters(19).Value = CType(Clientes_TelMovilEnvio,Boolean)
            Me.Adapter.InsertCommand.Parameters(20).Value = CType(Colum_Busqueda_Clientes_SDO,Decimal)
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
                    ByVal Codigo As Decimal,  _
                    ByVal Comandas_Nombre As Boolean,  _
                    ByVal Comandas_Direccion As Boolean,  _
                    ByVal Comandas_Zona As Boolean,  _
                    ByVal Comandas_TelFijo As Boolean,  _
                    ByVal Comandas_TelMovil As Boolean,  _
                    ByVal Comandas_HoraInicio As Boolean,  _
                    ByVal Clientes_Nombre As Boolean,  _
                    ByVal Clientes_Direccion As Boolean,  _
                    ByVal Clientes_Numero As Boolean,  _
                    ByVal Clientes_CP As Boolean,  _
                    ByVal Clientes_Poblacion As Boolean,  _
                    ByVal Clientes_TelFijo As Boolean,  _
                    ByVal Clientes_TelMovil As Boolean,  _
                    ByVal Clientes_DireccionEnvio As Boolean,  _
                    ByVal Clientes_NumeroEnvio As Boolean,  _
                    ByVal Clientes_CPEnvio As Boolean,  _
                    ByVal Clientes_PoblacionEnvio As Boolean,  _
                    ByVal Clientes_TelFijoEnvio As Boolean,  _
                    ByVal Clientes_TelMovilEnvio As Boolean,  _
                    ByVal Colum_Busqueda_Clientes_SDO As Decimal,  _
                    ByVal Original_Codigo As Decimal,  _
                    ByVal Original_Comandas_Nombre As Boolean,  _
                    ByVal Original_Comandas_Direccion As Boolean,  _
                    ByVal Original_Comandas_Zona As Boolean,  _
                    ByVal Original_Comandas_TelFijo As Boolean,  _
                    ByVal Original_Comandas_TelMovil As Boolean,  _
                    ByVal Original_Comandas_HoraInicio As Boolean,  _
                    ByVal Original_Clientes_Nombre As Boolean,  _
                    ByVal Original_Clientes_Direccion As Boolean,  _
                    ByVal Original_Clientes_Numero As Boolean,  _
                    ByVal Original_Clientes_CP As Boolean,  _
                    ByVal Original_Clientes_Poblacion As Boolean,  _
                    ByVal Original_Clientes_TelFijo As Boolean,  _
                    ByVal Original_Clientes_TelMovil As Boolean,  _
                    ByVal Original_Clientes_DireccionEnvio As Boolean,  _
                    ByVal Original_Clientes_NumeroEnvio As Boolean,  _
                    ByVal Original_Clientes_CPEnvio As Boolean,  _
                    ByVal Original_Clientes_PoblacionEnvio As Boolean,  _
                    ByVal Original_Clientes_TelFijoEnvio As Boolean,  _
                    ByVal Original_Clientes_TelMovilEnvio As Boolean,  _
                    ByVal Original_Colum_Busqueda_Clientes_SDO As Decimal) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Codigo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Comandas_Nombre,Boolean)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Comandas_Direccion,Boolean)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Comandas_Zona,Boolean)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Comandas_TelFijo,Boolean)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Comandas_TelMovil,Boolean)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Comandas_HoraInicio,Boolean)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Clientes_Nombre,Boolean)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Clientes_Direccion,Boolean)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Clientes_Numero,Boolean)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Clientes_CP,Boolean)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Clientes_Poblacion,Boolean)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Clientes_TelFijo,Boolean)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Clientes_TelMovil,Boolean)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Clientes_DireccionEnvio,Boolean)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Clientes_NumeroEnvio,Boolean)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Clientes_CPEnvio,Boolean)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Clientes_PoblacionEnvio,Boolean)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Clientes_TelFijoEnvio,Boolean)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Clientes_TelMovilEnvio,Boolean)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Colum_Busqueda_Clientes_SDO,Decimal)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_Codigo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_Comandas_Nombre,Boolean)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_Comandas_Direccion,Boolean)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_Comandas_Zona,Boolean)
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_Comandas_TelFijo,Boolean)
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_Comandas_TelMovil,Boolean)
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_Comandas_HoraInicio,Boolean)
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_Clientes_Nombre,Boolean)
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_Clientes_Direccion,Boolean)
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Original_Clientes_Numero,Boolean)
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Original_Clientes_CP,Boolean)
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Original_Clientes_Poblacion,Boolean)
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Original_Clientes_TelFijo,Boolean)
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Original_Clientes_TelMovil,Boolean)
            Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Original_Clientes_DireccionEnvio,Boolean)
            Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Original_Clientes_NumeroEnvio,Boolean)
            Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Original_Clientes_CPEnvio,Boolean)
            Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Original_Clientes_PoblacionEnvio,Boolean)
            Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Original_Clientes_TelFijoEnvio,Boolean)
            Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Original_Clientes_TelMovilEnvio,Boolean)
            Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Original_Colum_Busqueda_Clientes_SDO,Decimal)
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
                    ByVal Comandas_Nombre As Boolean,  _
                    ByVal Comandas_Direccion As Boolean,  _
                    ByVal Comandas_Zona As Boolean,  _
                    ByVal Comandas_TelFijo As Boolean,  _
                    ByVal Comandas_TelMovil As Boolean,  _
                    ByVal Comandas_HoraInicio As Boolean,  _
                    ByVal Clientes_Nombre As Boolean,  _
                    ByVal Clientes_Direccion As Boolean,  _
                    ByVal Clientes_Numero As Boolean,  _
                    ByVal Clientes_CP As Boolean,  _
                    ByVal Clientes_Poblacion As Boolean,  _
                    ByVal Clientes_TelFijo As Boolean,  _
                    ByVal Clientes_TelMovil As Boolean,  _
                    ByVal Clientes_DireccionEnvio As Boolean,  _
                    ByVal Clientes_NumeroEnvio As Boolean,  _
                    ByVal Clientes_CPEnvio As Boolean,  _
                    ByVal Clientes_PoblacionEnvio As Boolean,  _
                    ByVal Clientes_TelFijoEnvio As Boolean,  _
                    ByVal Clientes_TelMovilEnvio As Boolean,  _
                    ByVal Colum_Busqueda_Clientes_SDO As Decimal,  _
                    ByVal Original_Codigo As Decimal,  _
                    ByVal Original_Comandas_Nombre As Boolean,  _
                    ByVal Original_Comandas_Direccion As Boolean,  _
                    ByVal Original_Comandas_Zona As Boolean,  _
                    ByVal Original_Comandas_TelFijo As Boolean,  _
                    ByVal Original_Comandas_TelMovil As Boolean,  _
                    ByVal Original_Comandas_HoraInicio As Boolean,  _
                    ByVal Original_Clientes_Nombre As Boolean,  _
                    ByVal Original_Clientes_Direccion As Boolean,  _
                    ByVal Original_Clientes_Numero As Boolean,  _
                    ByVal Original_Clientes_CP As Boolean,  _
                    ByVal Original_Clientes_Poblacion As Boolean,  _
                    ByVal Original_Clientes_TelFijo As Boolean,  _
                    ByVal Original_Clientes_TelMovil As Boolean,  _
                    ByVal Original_Clientes_DireccionEnvio As Boolean,  _
                    ByVal Original_Clientes_NumeroEnvio As Boolean,  _
                    ByVal Original_Clientes_CPEnvio As Boolean,  _
                    ByVal Original_Clientes_PoblacionEnvio As Boolean,  _
                    ByVal Original_Clientes_TelFijoEnvio As Boolean,  _
                    ByVal Original_Clientes_TelMovilEnvio As Boolean,  _
                    ByVal Original_Colum_Busqueda_Clientes_SDO As Decimal) As Integer
            Return Me.Update(Original_Codigo, Comandas_Nombre, Comandas_Direccion, Comandas_Zona, Comandas_TelFijo, Comandas_TelMovil, Comandas_HoraInicio, Clientes_Nombre, Clientes_Direccion, Clientes_Numero, Clientes_CP, Clientes_Poblacion, Clientes_TelFijo, Clientes_TelMovil, Clientes_DireccionEnvio, Clientes_NumeroEnvio, Clientes_CPEnvio, Clientes_PoblacionEnvio, Clientes_TelFijoEnvio, Clientes_TelMovilEnvio, Colum_Busqueda_Clientes_SDO, Original_Codigo, Original_Comandas_Nombre, Original_Comandas_Direccion, Original_Comandas_Zona, Original_Comandas_TelFijo, Original_Comandas_TelMovil, Original_Comandas_HoraInicio, Original_Clientes_Nombre, Original_Clientes_Direccion, Original_Clientes_Numero, Original_Clientes_CP, Original_Clientes_Poblacion, Original_Clientes_TelFijo, Original_Clientes_TelMovil, Original_Clientes_DireccionEnvio, Original_Clientes_NumeroEnvio, Original_Clientes_CPEnvio, Original_Clientes_PoblacionEnvio, Original_Clientes_TelFijoEnvio, Original_Clientes_TelMovilEnvio, Original_Colum_Busqueda_Clientes_SDO)
        End Function
    End Class
    
End Namespace
