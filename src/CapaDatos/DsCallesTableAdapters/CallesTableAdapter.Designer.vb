Namespace DsCallesTableAdapters
	
	'''<summary>
	'''Represents the connection and commands used to retrieve and save data.
	'''</summary>
	<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 Global.System.ComponentModel.ToolboxItem(true),  _
	 Global.System.ComponentModel.DataObjectAttribute(true),  _
	 Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
	    ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
	 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
	Public Class CallesTableAdapter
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
			tableMapping.DataSetTable = "Calles"
			tableMapping.ColumnMappings.Add("Codigo", "Codigo")
			tableMapping.ColumnMappings.Add("Codigo_Zona", "Codigo_Zona")
			tableMapping.ColumnMappings.Add("Nombre_Calle", "Nombre_Calle")
			tableMapping.ColumnMappings.Add("Num_Inicial_Par", "Num_Inicial_Par")
			tableMapping.ColumnMappings.Add("Num_Final_Par", "Num_Final_Par")
			tableMapping.ColumnMappings.Add("Num_Inicial_Impar", "Num_Inicial_Impar")
			tableMapping.ColumnMappings.Add("Num_Final_Impar", "Num_Final_Impar")
			tableMapping.ColumnMappings.Add("Codigo_Postal", "Codigo_Postal")
			tableMapping.ColumnMappings.Add("Poblacion", "Poblacion")
			tableMapping.ColumnMappings.Add("Tipo_Oferta", "Tipo_Oferta")
			tableMapping.ColumnMappings.Add("Tipo_Precio_Oferta", "Tipo_Precio_Oferta")
			tableMapping.ColumnMappings.Add("Dto_Oferta", "Dto_Oferta")
			Me._adapter.TableMappings.Add(tableMapping)
			Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
			Me._adapter.DeleteCommand.Connection = Me.Connection
			Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[Calles] WHERE (([Codigo] = @Original_Codigo) AND ([Codigo_Zona"& _ 
			    "] = @Original_Codigo_Zona) AND ([Nombre_Calle] = @Original_Nombre_Calle) AND (["& _ 
			    "Num_Inicial_Par] = @Original_Num_Inicial_Par) AND ([Num_Final_Par] = @Original_N"& _ 
			    "um_Final_Par) AND ([Num_Inicial_Impar] = @Original_Num_Inicial_Impar) AND ([Num"& _ 
			    "_Final_Impar] = @Original_Num_Final_Impar) AND ([Codigo_Postal] = @Original_Codi"& _ 
			    "go_Postal) AND ([Poblacion] = @Original_Poblacion) AND ([Tipo_Oferta] = @Origina"& _ 
			    "l_Tipo_Oferta) AND ([Tipo_Precio_Oferta] = @Original_Tipo_Precio_Oferta) AND ([D"& _ 
			    "to_Oferta] = @Original_Dto_Oferta))"
			Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Zona", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Codigo_Zona", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Calle", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Calle", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Inicial_Par", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Inicial_Par", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Final_Par", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Final_Par", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Inicial_Impar", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Inicial_Impar", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Final_Impar", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Final_Impar", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Postal", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Postal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Poblacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Poblacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Oferta", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Oferta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Precio_Oferta", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Precio_Oferta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dto_Oferta", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "Dto_Oferta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
			Me._adapter.InsertCommand.Connection = Me.Connection
			Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[Calles] ([Codigo], [Codigo_Zona], [Nombre_Calle], [Num_Inicial"& _ 
			    "_Par], [Num_Final_Par], [Num_Inicial_Impar], [Num_Final_Impar], [Codigo_Postal],"& _ 
			    " [Poblacion], [Tipo_Oferta], [Tipo_Precio_Oferta], [Dto_Oferta]) VALUES (@Codigo"& _ 
			    ", @Codigo_Zona, @Nombre_Calle, @Num_Inicial_Par, @Num_Final_Par, @Num_Inicial_Im"& _ 
			    "par, @Num_Final_Impar, @Codigo_Postal, @Poblacion, @Tipo_Oferta, @Tipo_Precio_Of"& _ 
			    "erta, @Dto_Oferta);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Codigo, Codigo_Zona, Nombre_Calle, Num_In"& _ 
			    "icial_Par, Num_Final_Par, Num_Inicial_Impar, Num_Final_Impar, Codigo_Postal, Pob"& _ 
			    "lacion, Tipo_Oferta, Tipo_Precio_Oferta, Dto_Oferta FROM Calles WHERE (Codigo = @"& _ 
			    "Codigo)"
			Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Zona", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Codigo_Zona", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Calle", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Calle", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Inicial_Par", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Inicial_Par", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Final_Par", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Final_Par", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Inicial_Impar", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Inicial_Impar", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Final_Impar", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Final_Impar", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Postal", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Postal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Poblacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Poblacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Oferta", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Oferta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Precio_Oferta", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Precio_Oferta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dto_Oferta", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "Dto_Oferta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
			Me._adapter.UpdateCommand.Connection = Me.Connection
			Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[Calles] SET [Codigo] = @Codigo, [Codigo_Zona] = @Codigo_Zona, [Nomb"& _ 
			    "re_Calle] = @Nombre_Calle, [Num_Inicial_Par] = @Num_Inicial_Par, [Num_Final_Par]"& _ 
			    " = @Num_Final_Par, [Num_Inicial_Impar] = @Num_Inicial_Impar, [Num_Final_Impar] ="& _ 
			    " @Num_Final_Impar, [Codigo_Postal] = @Codigo_Postal, [Poblacion] = @Poblacion, ["& _ 
			    "Tipo_Oferta] = @Tipo_Oferta, [Tipo_Precio_Oferta] = @Tipo_Precio_Oferta, [Dto_Of"& _ 
			    "erta] = @Dto_Oferta WHERE (([Codigo] = @Original_Codigo) AND ([Codigo_Zona] = @O"& _ 
			    "riginal_Codigo_Zona) AND ([Nombre_Calle] = @Original_Nombre_Calle) AND ([Num_Ini"& _ 
			    "cial_Par] = @Original_Num_Inicial_Par) AND ([Num_Final_Par] = @Original_Num_Fina"& _ 
			    "l_Par) AND ([Num_Inicial_Impar] = @Original_Num_Inicial_Impar) AND ([Num_Final_Im"& _ 
			    "par] = @Original_Num_Final_Impar) AND ([Codigo_Postal] = @Original_Codigo_Postal"& _ 
			    ") AND ([Poblacion] = @Original_Poblacion) AND ([Tipo_Oferta] = @Original_Tipo_Of"& _ 
			    "erta) AND ([Tipo_Precio_Oferta] = @Original_Tipo_Precio_Oferta) AND ([Dto_Oferta"& _ 
			    "] = @Original_Dto_Oferta));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Codigo, Codigo_Zona, Nombre_Calle, Num_"& _ 
			    "Inicial_Par, Num_Final_Par, Num_Inicial_Impar, Num_Final_Impar, Codigo_Postal, P"& _ 
			    "oblacion, Tipo_Oferta, Tipo_Precio_Oferta, Dto_Oferta FROM Calles WHERE (Codigo "& _ 
			    "= @Codigo)"
			Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Zona", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Codigo_Zona", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Calle", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Calle", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Inicial_Par", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Inicial_Par", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Final_Par", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Final_Par", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Inicial_Impar", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Inicial_Impar", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Final_Impar", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Final_Impar", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Postal", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Postal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Poblacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Poblacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Oferta", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Oferta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Precio_Oferta", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Precio_Oferta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dto_Oferta", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "Dto_Oferta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Zona", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Codigo_Zona", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Calle", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Calle", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Inicial_Par", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Inicial_Par", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Final_Par", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Final_Par", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Inicial_Impar", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Inicial_Impar", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Final_Impar", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Final_Impar", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Postal", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Postal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Poblacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Poblacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Oferta", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Oferta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Precio_Oferta", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Precio_Oferta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dto_Oferta", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "Dto_Oferta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
			Me._commandCollection(0).CommandText = "SELECT Codigo, Codigo_Zona, Nombre_Calle, Num_Inicial_Par, Num_Final_Par, Num_Ini"& _ 
			    "cial_Impar, Num_Final_Impar, Codigo_Postal, Poblacion, Tipo_Oferta, Tipo_Precio_"& _ 
			    "Oferta, Dto_Oferta FROM dbo.Calles"
			Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
		 Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
		Public Overloads Overridable Function Fill(ByVal dataTable As DsCalles.CallesDataTable) As Integer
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
		Public Overloads Overridable Function GetData() As DsCalles.CallesDataTable
			Me.Adapter.SelectCommand = Me.CommandCollection(0)
			Dim dataTable As DsCalles.CallesDataTable = New DsCalles.CallesDataTable()
			Me.Adapter.Fill(dataTable)
			Return dataTable
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
		Public Overloads Overridable Function Update(ByVal dataTable As DsCalles.CallesDataTable) As Integer
			Return Me.Adapter.Update(dataTable)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
		Public Overloads Overridable Function Update(ByVal dataSet As DsCalles) As Integer
			Return Me.Adapter.Update(dataSet, "Calles")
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
		Public Overloads Overridable Function Delete(ByVal Original_Codigo As Decimal, ByVal Original_Codigo_Zona As Decimal, ByVal Original_Nombre_Calle As String, ByVal Original_Num_Inicial_Par As String, ByVal Original_Num_Final_Par As String, ByVal Original_Num_Inicial_Impar As String, ByVal Original_Num_Final_Impar As String, ByVal Original_Codigo_Postal As String, ByVal Original_Poblacion As String, ByVal Original_Tipo_Oferta As Decimal, ByVal Original_Tipo_Precio_Oferta As Decimal, ByVal Original_Dto_Oferta As Decimal) As Integer
			Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Codigo,Decimal)
			Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Codigo_Zona,Decimal)
			If (Original_Nombre_Calle Is Nothing) Then
				Throw New Global.System.ArgumentNullException("Original_Nombre_Calle")
			Else
				Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Nombre_Calle,String)
			End If
			If (Original_Num_Inicial_Par Is Nothing) Then
				Throw New Global.System.ArgumentNullException("Original_Num_Inicial_Par")
			Else
				Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Num_Inicial_Par,String)
			End If
			If (Original_Num_Final_Par Is Nothing) Then
				Throw New Global.System.ArgumentNullException("Original_Num_Final_Par")
			Else
				Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Num_Final_Par,String)
			End If
			If (Original_Num_Inicial_Impar Is Nothing) Then
				Throw New Global.System.ArgumentNullException("Original_Num_Inicial_Impar")
			Else
				Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Num_Inicial_Impar,String)
			End If
			If (Original_Num_Final_Impar Is Nothing) Then
				Throw New Global.System.ArgumentNullException("Original_Num_Final_Impar")
			Else
				Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Num_Final_Impar,String)
			End If
			If (Original_Codigo_Postal Is Nothing) Then
				Throw New Global.System.ArgumentNullException("Original_Codigo_Postal")
			Else
				Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Codigo_Postal,String)
			End If
			If (Original_Poblacion Is Nothing) Then
				Throw New Global.System.ArgumentNullException("Original_Poblacion")
			Else
				Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Poblacion,String)
			End If
			Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Tipo_Oferta,Decimal)
			Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Tipo_Precio_Oferta,Decimal)
			Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_Dto_Oferta,Decimal)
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
		Public Overloads Overridable Function Insert(ByVal Codigo As Decimal, ByVal Codigo_Zona As Decimal, ByVal Nombre_Calle As String, ByVal Num_Inicial_Par As String, ByVal Num_Final_Par As String, ByVal Num_Inicial_Impar As String, ByVal Num_Final_Impar As String, ByVal Codigo_Postal As String, ByVal Poblacion As String, ByVal Tipo_Oferta As Decimal, ByVal Tipo_Precio_Oferta As Decimal, ByVal Dto_Oferta As Decimal) As Integer
			Me.Adapter.InsertCommand.Parameters(0).Value = CType(Codigo,Decimal)
			Me.Adapter.InsertCommand.Parameters(1).Value = CType(Codigo_Zona,Decimal)
			If (Nombre_Calle Is Nothing) Then
				Throw New Global.System.ArgumentNullException("Nombre_Calle")
			Else
				Me.Adapter.InsertCommand.Parameters(2).Value = CType(Nombre_Calle,String)
			End If
			If (Num_Inicial_Par Is Nothing) Then
				Throw New Global.System.ArgumentNullException("Num_Inicial_Par")
			Else
				Me.Adapter.InsertCommand.Parameters(3).Value = CType(Num_Inicial_Par,String)
			End If
			If (Num_Final_Par Is Nothing) Then
				Throw New Global.System.ArgumentNullException("Num_Final_Par")
			Else
				Me.Adapter.InsertCommand.Parameters(4).Value = CType(Num_Final_Par,String)
			End If
			If (Num_Inicial_Impar Is Nothing) Then
				Throw New Global.System.ArgumentNullException("Num_Inicial_Impar")
			Else
				Me.Adapter.InsertCommand.Parameters(5).Value = CType(Num_Inicial_Impar,String)
			End If
			If (Num_Final_Impar Is Nothing) Then
				Throw New Global.System.ArgumentNullException("Num_Final_Impar")
			Else
				Me.Adapter.InsertCommand.Parameters(6).Value = CType(Num_Final_Impar,String)
			End If
			If (Codigo_Postal Is Nothing) Then
				Throw New Global.System.ArgumentNullException("Codigo_Postal")
			Else
				Me.Adapter.InsertCommand.Parameters(7).Value = CType(Codigo_Postal,String)
			End If
			If (Poblacion Is Nothing) Then
				Throw New Global.System.ArgumentNullException("Poblacion")
			Else
				Me.Adapter.InsertCommand.Parameters(8).Value = CType(Poblacion,String)
			End If
			Me.Adapter.InsertCommand.Parameters(9).Value = CType(Tipo_Oferta,Decimal)
			Me.Adapter.InsertCommand.Parameters(10).Value = CType(Tipo_Precio_Oferta,Decimal)
			Me.Adapter.InsertCommand.Parameters(11).Value = CType(Dto_Oferta,Decimal)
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
		Public Overloads Overridable Function Update(ByVal Codigo As Decimal, ByVal Codigo_Zona As Decimal, ByVal Nombre_Calle As String, ByVal Num_Inicial_Par As String, ByVal Num_Final_Par As String, ByVal Num_Inicial_Impar As String, ByVal Num_Final_Impar As String, ByVal Codigo_Postal As String, ByVal Poblacion As String, ByVal Tipo_Oferta As Decimal, ByVal Tipo_Precio_Oferta As Decimal, ByVal Dto_Oferta As Decimal, ByVal Original_Codigo As Decimal, ByVal Original_Codigo_Zona As Decimal, ByVal Original_Nombre_Calle As String, ByVal Original_Num_Inicial_Par As String, ByVal Original_Num_Final_Par As String, ByVal Original_Num_Inicial_Impar As String, ByVal Original_Num_Final_Impar As String, ByVal Original_Codigo_Postal As String, ByVal Original_Poblacion As String, ByVal Original_Tipo_Oferta As Decimal, ByVal Original_Tipo_Precio_Oferta As Decimal, ByVal Original_Dto_Oferta As Decimal) As Integer
			Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Codigo,Decimal)
			Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Codigo_Zona,Decimal)
			If (Nombre_Calle Is Nothing) Then
				Throw New Global.System.ArgumentNullException("Nombre_Calle")
			Else
				Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Nombre_Calle,String)
			End If
			If (Num_Inicial_Par Is Nothing) Then
				Throw New Global.System.ArgumentNullException("Num_Inicial_Par")
			Else
				Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Num_Inicial_Par,String)
			End If
			If (Num_Final_Par Is Nothing) Then
				Throw New Global.System.ArgumentNullException("Num_Final_Par")
			Else
				Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Num_Final_Par,String)
			End If
			If (Num_Inicial_Impar Is Nothing) Then
				Throw New Global.System.ArgumentNullException("Num_Inicial_Impar")
			Else
				Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Num_Inicial_Impar,String)
			End If
			If (Num_Final_Impar Is Nothing) Then
				Throw New Global.System.ArgumentNullException("Num_Final_Impar")
			Else
				Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Num_Final_Impar,String)
			End If
			If (Codigo_Postal Is Nothing) Then
				Throw New Global.System.ArgumentNullException("Codigo_Postal")
			Else
				Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Codigo_Postal,String)
			End If
			If (Poblacion Is Nothing) Then
				Throw New Global.System.ArgumentNullException("Poblacion")
			Else
				Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Poblacion,String)
			End If
			Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Tipo_Oferta,Decimal)
			Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Tipo_Precio_Oferta,Decimal)
			Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Dto_Oferta,Decimal)
			Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Original_Codigo,Decimal)
			Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Original_Codigo_Zona,Decimal)
			If (Original_Nombre_Calle Is Nothing) Then
				Throw New Global.System.ArgumentNullException("Original_Nombre_Calle")
			Else
				Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_Nombre_Calle,String)
			End If
			If (Original_Num_Inicial_Par Is Nothing) Then
				Throw New Global.System.ArgumentNullException("Original_Num_Inicial_Par")
			Else
				Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_Num_Inicial_Par,String)
			End If
			If (Original_Num_Final_Par Is Nothing) Then
				Throw New Global.System.ArgumentNullException("Original_Num_Final_Par")
			Else
				Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_Num_Final_Par,String)
			End If
			If (Original_Num_Inicial_Impar Is Nothing) Then
				Throw New Global.System.ArgumentNullException("Original_Num_Inicial_Impar")
			Else
				Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_Num_Inicial_Impar,String)
			End If
			If (Original_Num_Final_Impar Is Nothing) Then
				Throw New Global.System.ArgumentNullException("Original_Num_Final_Impar")
			Else
				Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_Num_Final_Impar,String)
			End If
			If (Original_Codigo_Postal Is Nothing) Then
				Throw New Global.System.ArgumentNullException("Original_Codigo_Postal")
			Else
				Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_Codigo_Postal,String)
			End If
			If (Original_Poblacion Is Nothing) Then
				Throw New Global.System.ArgumentNullException("Original_Poblacion")
			Else
				Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_Poblacion,String)
			End If
			Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_Tipo_Oferta,Decimal)
			Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_Tipo_Precio_Oferta,Decimal)
			Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_Dto_Oferta,Decimal)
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
		Public Overloads Overridable Function Update(ByVal Codigo_Zona As Decimal, ByVal Nombre_Calle As String, ByVal Num_Inicial_Par As String, ByVal Num_Final_Par As String, ByVal Num_Inicial_Impar As String, ByVal Num_Final_Impar As String, ByVal Codigo_Postal As String, ByVal Poblacion As String, ByVal Tipo_Oferta As Decimal, ByVal Tipo_Precio_Oferta As Decimal, ByVal Dto_Oferta As Decimal, ByVal Original_Codigo As Decimal, ByVal Original_Codigo_Zona As Decimal, ByVal Original_Nombre_Calle As String, ByVal Original_Num_Inicial_Par As String, ByVal Original_Num_Final_Par As String, ByVal Original_Num_Inicial_Impar As String, ByVal Original_Num_Final_Impar As String, ByVal Original_Codigo_Postal As String, ByVal Original_Poblacion As String, ByVal Original_Tipo_Oferta As Decimal, ByVal Original_Tipo_Precio_Oferta As Decimal, ByVal Original_Dto_Oferta As Decimal) As Integer
			Return Me.Update(Original_Codigo, Codigo_Zona, Nombre_Calle, Num_Inicial_Par, Num_Final_Par, Num_Inicial_Impar, Num_Final_Impar, Codigo_Postal, Poblacion, Tipo_Oferta, Tipo_Precio_Oferta, Dto_Oferta, Original_Codigo, Original_Codigo_Zona, Original_Nombre_Calle, Original_Num_Inicial_Par, Original_Num_Final_Par, Original_Num_Inicial_Impar, Original_Num_Final_Impar, Original_Codigo_Postal, Original_Poblacion, Original_Tipo_Oferta, Original_Tipo_Precio_Oferta, Original_Dto_Oferta)
		End Function
	End Class
	
End Namespace
