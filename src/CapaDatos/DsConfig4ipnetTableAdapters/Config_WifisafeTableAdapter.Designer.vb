Option Strict Off
Option Explicit On

Namespace DsConfig4ipnetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Config_WifisafeTableAdapter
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
            tableMapping.DataSetTable = "Config_Wifisafe"
            tableMapping.ColumnMappings.Add("Codigo", "Codigo")
            tableMapping.ColumnMappings.Add("ActivarWifisafe", "ActivarWifisafe")
            tableMapping.ColumnMappings.Add("Adm", "Adm")
            tableMapping.ColumnMappings.Add("Pwd", "Pwd")
            tableMapping.ColumnMappings.Add("Por_Cada_x_Euros", "Por_Cada_x_Euros")
            tableMapping.ColumnMappings.Add("Dar_x_Unidades", "Dar_x_Unidades")
            tableMapping.ColumnMappings.Add("Del_Plan_x", "Del_Plan_x")
            tableMapping.ColumnMappings.Add("ConsumoMinimo", "ConsumoMinimo")
            tableMapping.ColumnMappings.Add("Gateway", "Gateway")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [Config_Wifisafe] WHERE (([Codigo] = @Original_Codigo) AND ([Activar"& _ 
                "Wifisafe] = @Original_ActivarWifisafe) AND ([Adm] = @Original_Adm) AND ([Pwd] = "& _ 
                "@Original_Pwd) AND ([Por_Cada_x_Euros] = @Original_Por_Cada_x_Euros) AND ([Dar_x"& _ 
                "_Unidades] = @Original_Dar_x_Unidades) AND ([Del_Plan_x] = @Original_Del_Plan_x)"& _ 
                " AND ([ConsumoMinimo] = @Original_ConsumoMinimo) AND ([Gateway] = @Original_Gate"& _ 
                "way))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(2,Byte), CType(0,Byte), "Codigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ActivarWifisafe", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ActivarWifisafe", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Adm", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Adm", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pwd", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Pwd", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Por_Cada_x_Euros", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(7,Byte), CType(2,Byte), "Por_Cada_x_Euros", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dar_x_Unidades", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(2,Byte), CType(0,Byte), "Dar_x_Unidades", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Del_Plan_x", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(2,Byte), CType(0,Byte), "Del_Plan_x", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ConsumoMinimo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(7,Byte), CType(2,Byte), "ConsumoMinimo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Gateway", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Gateway", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [Config_Wifisafe] ([Codigo], [ActivarWifisafe], [Adm], [Pwd], [Por_C"& _ 
                "ada_x_Euros], [Dar_x_Unidades], [Del_Plan_x], [ConsumoMinimo], [Gateway]) VALUES"& _ 
                " (@Codigo, @ActivarWifisafe, @Adm, @Pwd, @Por_Cada_x_Euros, @Dar_x_Unidades, @Del"& _ 
                "_Plan_x, @ConsumoMinimo, @Gateway);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Codigo, Activa"& _ 
                "rWifisafe, Adm, Pwd, Por_Cada_x_Euros, Dar_x_Unidades, Del_Plan_x, ConsumoMinimo,"& _ 
                " Gateway FROM Config_Wifisafe WHERE (Codigo = @Codigo)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(2,Byte), CType(0,Byte), "Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ActivarWifisafe", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ActivarWifisafe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Adm", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Adm", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pwd", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Pwd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Por_Cada_x_Euros", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(7,Byte), CType(2,Byte), "Por_Cada_x_Euros", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dar_x_Unidades", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(2,Byte), CType(0,Byte), "Dar_x_Unidades", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Del_Plan_x", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(2,Byte), CType(0,Byte), "Del_Plan_x", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ConsumoMinimo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(7,Byte), CType(2,Byte), "ConsumoMinimo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Gateway", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Gateway", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [Config_Wifisafe] SET [Codigo] = @Codigo, [ActivarWifisafe] = @ActivarWifi"& _ 
                "safe, [Adm] = @Adm, [Pwd] = @Pwd, [Por_Cada_x_Euros] = @Por_Cada_x_Euros, [Dar_x"& _ 
                "_Unidades] = @Dar_x_Unidades, [Del_Plan_x] = @Del_Plan_x, [ConsumoMinimo] = @Con"& _ 
                "sumoMinimo, [Gateway] = @Gateway WHERE (([Codigo] = @Original_Codigo) AND ([Activ"& _ 
                "arWifisafe] = @Original_ActivarWifisafe) AND ([Adm] = @Original_Adm) AND ([Pwd] ="& _ 
                " @Original_Pwd) AND ([Por_Cada_x_Euros] = @Original_Por_Cada_x_Euros) AND ([Dar_"& _ 
                "x_Unidades] = @Original_Dar_x_Unidades) AND ([Del_Plan_x] = @Original_Del_Plan_x"& _ 
                ") AND ([ConsumoMinimo] = @Original_ConsumoMinimo) AND ([Gateway] = @Original_Gat"& _ 
                "eway));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Codigo, ActivarWifisafe, Adm, Pwd, Por_Cada_x_Euros, Dar"& _ 
                "_x_Unidades, Del_Plan_x, ConsumoMinimo, Gateway FROM Config_Wifisafe WHERE (Codig"& _ 
                "o = @Codigo)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(2,Byte), CType(0,Byte), "Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ActivarWifisafe", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ActivarWifisafe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Adm", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Adm", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pwd", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Pwd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Por_Cada_x_Euros", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(7,Byte), CType(2,Byte), "Por_Cada_x_Euros", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dar_x_Unidades", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(2,Byte), CType(0,Byte), "Dar_x_Unidades", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Del_Plan_x", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(2,Byte), CType(0,Byte), "Del_Plan_x", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ConsumoMinimo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(7,Byte), CType(2,Byte), "ConsumoMinimo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Gateway", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Gateway", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(2,Byte), CType(0,Byte), "Codigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ActivarWifisafe", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ActivarWifisafe", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Adm", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Adm", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pwd", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Pwd", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Por_Cada_x_Euros", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(7,Byte), CType(2,Byte), "Por_Cada_x_Euros", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dar_x_Unidades", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(2,Byte), CType(0,Byte), "Dar_x_Unidades", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Del_Plan_x", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(2,Byte), CType(0,Byte), "Del_Plan_x", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ConsumoMinimo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(7,Byte), CType(2,Byte), "ConsumoMinimo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Gateway", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Gateway", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT        Codigo, ActivarWifisafe, Adm, Pwd, Por_Cada_x_Euros, Dar_x_Unida"& _ 
                "des, Del_Plan_x, ConsumoMinimo, Gateway"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            Config_Wifisafe"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsConfig4ipnet.Config_WifisafeDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsConfig4ipnet.Config_WifisafeDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsConfig4ipnet.Config_WifisafeDataTable = New DsConfig4ipnet.Config_WifisafeDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsConfig4ipnet.Config_WifisafeDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsConfig4ipnet) As Integer
            Return Me.Adapter.Update(dataSet, "Config_Wifisafe")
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
        Public Overloads Overridable Function Delete(ByVal Original_Codigo As Decimal, ByVal Original_ActivarWifisafe As Boolean, ByVal Original_Adm As String, ByVal Original_Pwd As String, ByVal Original_Por_Cada_x_Euros As Decimal, ByVal Original_Dar_x_Unidades As Decimal, ByVal Original_Del_Plan_x As Decimal, ByVal Original_ConsumoMinimo As Decimal, ByVal Original_Gateway As String) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Codigo,Decimal)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_ActivarWifisafe,Boolean)
            If (Original_Adm Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Adm")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Adm,String)
            End If
            If (Original_Pwd Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Pwd")
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Pwd,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Por_Cada_x_Euros,Decimal)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Dar_x_Unidades,Decimal)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Del_Plan_x,Decimal)
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_ConsumoMinimo,Decimal)
            If (Original_Gateway Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Gateway")
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Gateway,String)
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
        Public Overloads Overridable Function Insert(ByVal Codigo As Decimal, ByVal ActivarWifisafe As Boolean, ByVal Adm As String, ByVal Pwd As String, ByVal Por_Cada_x_Euros As Decimal, ByVal Dar_x_Unidades As Decimal, ByVal Del_Plan_x As Decimal, ByVal ConsumoMinimo As Decimal, ByVal Gateway As String) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Codigo,Decimal)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(ActivarWifisafe,Boolean)
            If (Adm Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Adm")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Adm,String)
            End If
            If (Pwd Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Pwd")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Pwd,String)
            End If
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(Por_Cada_x_Euros,Decimal)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(Dar_x_Unidades,Decimal)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(Del_Plan_x,Decimal)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(ConsumoMinimo,Decimal)
            If (Gateway Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Gateway")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(Gateway,String)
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
        Public Overloads Overridable Function Update(ByVal Codigo As Decimal, ByVal ActivarWifisafe As Boolean, ByVal Adm As String, ByVal Pwd As String, ByVal Por_Cada_x_Euros As Decimal, ByVal Dar_x_Unidades As Decimal, ByVal Del_Plan_x As Decimal, ByVal ConsumoMinimo As Decimal, ByVal Gateway As String, ByVal Original_Codigo As Decimal, ByVal Original_ActivarWifisafe As Boolean, ByVal Original_Adm As String, ByVal Original_Pwd As String, ByVal Original_Por_Cada_x_Euros As Decimal, ByVal Original_Dar_x_Unidades As Decimal, ByVal Original_Del_Plan_x As Decimal, ByVal Original_ConsumoMinimo As Decimal, ByVal Original_Gateway As String) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Codigo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(ActivarWifisafe,Boolean)
            If (Adm Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Adm")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Adm,String)
            End If
            If (Pwd Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Pwd")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Pwd,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Por_Cada_x_Euros,Decimal)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Dar_x_Unidades,Decimal)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Del_Plan_x,Decimal)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(ConsumoMinimo,Decimal)
            If (Gateway Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Gateway")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Gateway,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Original_Codigo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Original_ActivarWifisafe,Boolean)
            If (Original_Adm Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Adm")
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Original_Adm,String)
            End If
            If (Original_Pwd Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Pwd")
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Original_Pwd,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Original_Por_Cada_x_Euros,Decimal)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_Dar_x_Unidades,Decimal)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_Del_Plan_x,Decimal)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_ConsumoMinimo,Decimal)
            If (Original_Gateway Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Gateway")
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_Gateway,String)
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
        Public Overloads Overridable Function Update(ByVal ActivarWifisafe As Boolean, ByVal Adm As String, ByVal Pwd As String, ByVal Por_Cada_x_Euros As Decimal, ByVal Dar_x_Unidades As Decimal, ByVal Del_Plan_x As Decimal, ByVal ConsumoMinimo As Decimal, ByVal Gateway As String, ByVal Original_Codigo As Decimal, ByVal Original_ActivarWifisafe As Boolean, ByVal Original_Adm As String, ByVal Original_Pwd As String, ByVal Original_Por_Cada_x_Euros As Decimal, ByVal Original_Dar_x_Unidades As Decimal, ByVal Original_Del_Plan_x As Decimal, ByVal Original_ConsumoMinimo As Decimal, ByVal Original_Gateway As String) As Integer
            Return Me.Update(Original_Codigo, ActivarWifisafe, Adm, Pwd, Por_Cada_x_Euros, Dar_x_Unidades, Del_Plan_x, ConsumoMinimo, Gateway, Original_Codigo, Original_ActivarWifisafe, Original_Adm, Original_Pwd, Original_Por_Cada_x_Euros, Original_Dar_x_Unidades, Original_Del_Plan_x, Original_ConsumoMinimo, Original_Gateway)
        End Function
    End Class
    
End Namespace
