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
    Public Class Remesas_SubLineasTableAdapter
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
            tableMapping.DataSetTable = "Remesas_SubLineas"
            tableMapping.ColumnMappings.Add("Num_Remesa", "Num_Remesa")
            tableMapping.ColumnMappings.Add("Linea", "Linea")
            tableMapping.ColumnMappings.Add("SubLinea", "SubLinea")
            tableMapping.ColumnMappings.Add("Num_Serie", "Num_Serie")
            tableMapping.ColumnMappings.Add("Num_Factura", "Num_Factura")
            tableMapping.ColumnMappings.Add("Num_Recibo", "Num_Recibo")
            tableMapping.ColumnMappings.Add("Codigo_Cliente", "Codigo_Cliente")
            tableMapping.ColumnMappings.Add("Nombre_Cliente", "Nombre_Cliente")
            tableMapping.ColumnMappings.Add("Importe", "Importe")
            tableMapping.ColumnMappings.Add("Fecha_Vto", "Fecha_Vto")
            tableMapping.ColumnMappings.Add("Cta_Cliente", "Cta_Cliente")
            tableMapping.ColumnMappings.Add("Concepto1", "Concepto1")
            tableMapping.ColumnMappings.Add("Concepto2", "Concepto2")
            tableMapping.ColumnMappings.Add("Concepto3", "Concepto3")
            tableMapping.ColumnMappings.Add("Concepto4", "Concepto4")
            tableMapping.ColumnMappings.Add("Nombre_Titular", "Nombre_Titular")
            tableMapping.ColumnMappings.Add("Direccion_Titular", "Direccion_Titular")
            tableMapping.ColumnMappings.Add("CP_Titular", "CP_Titular")
            tableMapping.ColumnMappings.Add("Poblacion_Titular", "Poblacion_Titular")
            tableMapping.ColumnMappings.Add("Nombre_Banco", "Nombre_Banco")
            tableMapping.ColumnMappings.Add("Fecha_Factura", "Fecha_Factura")
            tableMapping.ColumnMappings.Add("Apunte_Manual", "Apunte_Manual")
            tableMapping.ColumnMappings.Add("Terminal", "Terminal")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [Remesas_SubLineas] WHERE (([Num_Remesa] = @Original_Num_Remesa) AND "& _ 
                "([Linea] = @Original_Linea) AND ([SubLinea] = @Original_SubLinea) AND ([Num_Seri"& _ 
                "e] = @Original_Num_Serie) AND ([Num_Factura] = @Original_Num_Factura) AND ([Num_"& _ 
                "Recibo] = @Original_Num_Recibo) AND ([Codigo_Cliente] = @Original_Codigo_Cliente"& _ 
                ") AND ([Nombre_Cliente] = @Original_Nombre_Cliente) AND ([Importe] = @Original_I"& _ 
                "mporte) AND ([Fecha_Vto] = @Original_Fecha_Vto) AND ([Cta_Cliente] = @Original_C"& _ 
                "ta_Cliente) AND ([Concepto1] = @Original_Concepto1) AND ([Concepto2] = @Original"& _ 
                "_Concepto2) AND ([Concepto3] = @Original_Concepto3) AND ([Concepto4] = @Original"& _ 
                "_Concepto4) AND ([Nombre_Titular] = @Original_Nombre_Titular) AND ([Direccion_Ti"& _ 
                "tular] = @Original_Direccion_Titular) AND ([CP_Titular] = @Original_CP_Titular) A"& _ 
                "ND ([Poblacion_Titular] = @Original_Poblacion_Titular) AND ([Nombre_Banco] = @Or"& _ 
                "iginal_Nombre_Banco) AND ([Fecha_Factura] = @Original_Fecha_Factura) AND ([Apunt"& _ 
                "e_Manual] = @Original_Apunte_Manual) AND ([Terminal] = @Original_Terminal))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Remesa", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Num_Remesa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SubLinea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "SubLinea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Serie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Serie", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Factura", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 0, "Num_Factura", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Recibo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Num_Recibo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Cliente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo_Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Vto", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Vto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cta_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cta_Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Concepto1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Concepto1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Concepto2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Concepto2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Concepto3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Concepto3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Concepto4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Concepto4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Titular", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Titular", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Direccion_Titular", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Direccion_Titular", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CP_Titular", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CP_Titular", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Poblacion_Titular", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Poblacion_Titular", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Banco", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Banco", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Factura", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Factura", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Apunte_Manual", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Apunte_Manual", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Terminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [Remesas_SubLineas] ([Num_Remesa], [Linea], [SubLinea], [Num_Serie], "& _ 
                "[Num_Factura], [Num_Recibo], [Codigo_Cliente], [Nombre_Cliente], [Importe], [Fec"& _ 
                "ha_Vto], [Cta_Cliente], [Concepto1], [Concepto2], [Concepto3], [Concepto4], [Nom"& _ 
                "bre_Titular], [Direccion_Titular], [CP_Titular], [Poblacion_Titular], [Nombre_Ban"& _ 
                "co], [Fecha_Factura], [Apunte_Manual], [Terminal]) VALUES (@Num_Remesa, @Linea, "& _ 
                "@SubLinea, @Num_Serie, @Num_Factura, @Num_Recibo, @Codigo_Cliente, @Nombre_Client"& _ 
                "e, @Importe, @Fecha_Vto, @Cta_Cliente, @Concepto1, @Concepto2, @Concepto3, @Conc"& _ 
                "epto4, @Nombre_Titular, @Direccion_Titular, @CP_Titular, @Poblacion_Titular, @Nom"& _ 
                "bre_Banco, @Fecha_Factura, @Apunte_Manual, @Terminal);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Num_Remesa, Linea, SubLine"& _ 
                "a, Num_Serie, Num_Factura, Num_Recibo, Codigo_Cliente, Nombre_Cliente, Importe, F"& _ 
                "echa_Vto, Cta_Cliente, Concepto1, Concepto2, Concepto3, Concepto4, Nombre_Titular"& _ 
                ", Direccion_Titular, CP_Titular, Poblacion_Titular, Nombre_Banco, Fecha_Factura,"& _ 
                " Apunte_Manual, Terminal FROM Remesas_SubLineas WHERE (Linea = @Linea) AND (Num_"& _ 
                "Remesa = @Num_Remesa) AND (SubLinea = @SubLinea)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Remesa", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Num_Remesa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SubLinea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "SubLinea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Serie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Serie", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Factura", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 0, "Num_Factura", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Recibo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Num_Recibo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Cliente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Vto", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Vto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cta_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cta_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Concepto1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Concepto1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Concepto2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Concepto2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Concepto3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Concepto3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Concepto4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Concepto4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Titular", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Titular", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Direccion_Titular", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Direccion_Titular", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CP_Titular", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CP_Titular", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Poblacion_Titular", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Poblacion_Titular", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Banco", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Banco", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Factura", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Factura", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Apunte_Manual", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Apunte_Manual", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Terminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [Remesas_SubLineas] SET [Num_Remesa] = @Num_Remesa, [Linea] = @Linea, [Su"& _ 
                "bLinea] = @SubLinea, [Num_Serie] = @Num_Serie, [Num_Factura] = @Num_Factura, [Nu"& _ 
                "m_Recibo] = @Num_Recibo, [Codigo_Cliente] = @Codigo_Cliente, [Nombre_Cliente] = "& _ 
                "@Nombre_Cliente, [Importe] = @Importe, [Fecha_Vto] = @Fecha_Vto, [Cta_Cliente] ="& _ 
                " @Cta_Cliente, [Concepto1] = @Concepto1, [Concepto2] = @Concepto2, [Concepto3] ="& _ 
                " @Concepto3, [Concepto4] = @Concepto4, [Nombre_Titular] = @Nombre_Titular, [Dire"& _ 
                "ccion_Titular] = @Direccion_Titular, [CP_Titular] = @CP_Titular, [Poblacion_Titul"& _ 
                "ar] = @Poblacion_Titular, [Nombre_Banco] = @Nombre_Banco, [Fecha_Factura] = @Fech"& _ 
                "a_Factura, [Apunte_Manual] = @Apunte_Manual, [Terminal] = @Terminal WHERE (([Num"& _ 
                "_Remesa] = @Original_Num_Remesa) AND ([Linea] = @Original_Linea) AND ([SubLinea] "& _ 
                "= @Original_SubLinea) AND ([Num_Serie] = @Original_Num_Serie) AND ([Num_Factura]"& _ 
                " = @Original_Num_Factura) AND ([Num_Recibo] = @Original_Num_Recibo) AND ([Codigo"& _ 
                "_Cliente] = @Original_Codigo_Cliente) AND ([Nombre_Cliente] = @Original_Nombre_C"& _ 
                "liente) AND ([Importe] = @Original_Importe) AND ([Fecha_Vto] = @Original_Fecha_Vt"& _ 
                "o) AND ([Cta_Cliente] = @Original_Cta_Cliente) AND ([Concepto1] = @Original_Conce"& _ 
                "pto1) AND ([Concepto2] = @Original_Concepto2) AND ([Concepto3] = @Original_Concep"& _ 
                "to3) AND ([Concepto4] = @Original_Concepto4) AND ([Nombre_Titular] = @Original_No"& _ 
                "mbre_Titular) AND ([Direccion_Titular] = @Original_Direccion_Titular) AND ([CP_Ti"& _ 
                "tular] = @Original_CP_Titular) AND ([Poblacion_Titular] = @Original_Poblacion_Tit"& _ 
                "ular) AND ([Nombre_Banco] = @Original_Nombre_Banco) AND ([Fecha_Factura] = @Orig"& _ 
                "inal_Fecha_Factura) AND ([Apunte_Manual] = @Original_Apunte_Manual) AND ([Termin"& _ 
                "al] = @Original_Terminal));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Num_Remesa, Linea, SubLine"& _ 
                "a, Num_Serie, Num_Factura, Num_Recibo, Codigo_Cliente, Nombre_Cliente, Importe, F"& _ 
                "echa_Vto, Cta_Cliente, Concepto1, Concepto2, Concepto3, Concepto4, Nombre_Titular"& _ 
                ", Direccion_Titular, CP_Titular, Poblacion_Titular, Nombre_Banco, Fecha_Factura,"& _ 
                " Apunte_Manual, Terminal FROM Remesas_SubLineas WHERE (Linea = @Linea) AND (Num_"& _ 
                "Remesa = @Num_Remesa) AND (SubLinea = @SubLinea)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Remesa", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Num_Remesa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SubLinea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "SubLinea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Serie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Serie", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Factura", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 0, "Num_Factura", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Recibo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Num_Recibo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Cliente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Vto", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Vto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cta_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cta_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Concepto1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Concepto1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Concepto2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Concepto2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Concepto3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Concepto3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Concepto4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Concepto4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Titular", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Titular", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Direccion_Titular", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Direccion_Titular", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CP_Titular", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CP_Titular", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Poblacion_Titular", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Poblacion_Titular", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Banco", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Banco", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Factura", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Factura", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Apunte_Manual", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Apunte_Manual", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Terminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Remesa", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Num_Remesa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SubLinea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "SubLinea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Serie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Serie", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Factura", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 0, "Num_Factura", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Recibo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Num_Recibo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Cliente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo_Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Vto", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Vto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cta_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cta_Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Concepto1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Concepto1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Concepto2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Concepto2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Concepto3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Concepto3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Concepto4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Concepto4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Titular", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Titular", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Direccion_Titular", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Direccion_Titular", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CP_Titular", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CP_Titular", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Poblacion_Titular", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Poblacion_Titular", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Banco", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Banco", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Factura", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Factura", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Apunte_Manual", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Apunte_Manual", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Terminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT        Num_Remesa, Linea, SubLinea, Num_Serie, Num_Factura, Num_Recibo" & _ 
                ", Codigo_Cliente, Nombre_Cliente, Importe, Fecha_Vto, Cta_Cliente, Concepto1, Co"& _ 
                "ncepto2, Concepto3, Concepto4, Nombre_Titular, Direccion_Titular, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  "& _ 
                "       CP_Titular, Poblacion_Titular, Nombre_Banco, Fecha_Factura, Apunte_Manual, T"& _ 
                "erminal"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            Remesas_SubLineas"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsRemesas.Remesas_SubLineasDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsRemesas.Remesas_SubLineasDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsRemesas.Remesas_SubLineasDataTable = New DsRemesas.Remesas_SubLineasDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsRemesas.Remesas_SubLineasDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsRemesas) As Integer
            Return Me.Adapter.Update(dataSet, "Remesas_SubLineas")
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
        Public Overloads Overridable Function Delete(ByVal Original_Num_Remesa As Decimal, ByVal Original_Linea As Decimal, ByVal Original_SubLinea As Decimal, ByVal Original_Num_Serie As String, ByVal Original_Num_Factura As Decimal, ByVal Original_Num_Recibo As Decimal, ByVal Original_Codigo_Cliente As Decimal, ByVal Original_Nombre_Cliente As String, ByVal Original_Importe As Decimal, ByVal Original_Fecha_Vto As Date, ByVal Original_Cta_Cliente As String, ByVal Original_Concepto1 As String, ByVal Original_Concepto2 As String, ByVal Original_Concepto3 As String, ByVal Original_Concepto4 As String, ByVal Original_Nombre_Titular As String, ByVal Original_Direccion_Titular As String, ByVal Original_CP_Titular As String, ByVal Original_Poblacion_Titular As String, ByVal Original_Nombre_Banco As String, ByVal Original_Fecha_Factura As Date, ByVal Original_Apunte_Manual As Boolean, ByVal Original_Terminal As Decimal) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Num_Remesa,Decimal)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Linea,Decimal)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_SubLinea,Decimal)
            If (Original_Num_Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Num_Serie")
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Num_Serie,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Num_Factura,Decimal)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Num_Recibo,Decimal)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Codigo_Cliente,Decimal)
            If (Original_Nombre_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Cliente")
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Nombre_Cliente,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Importe,Decimal)
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Fecha_Vto,Date)
            If (Original_Cta_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Cta_Cliente")
            Else
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Cta_Cliente,String)
            End If
            If (Original_Concepto1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Concepto1")
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_Concepto1,String)
            End If
            If (Original_Concepto2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Concepto2")
            Else
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Concepto2,String)
            End If
            If (Original_Concepto3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Concepto3")
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_Concepto3,String)
            End If
            If (Original_Concepto4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Concepto4")
            Else
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_Concepto4,String)
            End If
            If (Original_Nombre_Titular Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Titular")
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_Nombre_Titular,String)
            End If
            If (Original_Direccion_Titular Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Direccion_Titular")
            Else
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_Direccion_Titular,String)
            End If
            If (Original_CP_Titular Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CP_Titular")
            Else
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_CP_Titular,String)
            End If
            If (Original_Poblacion_Titular Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Poblacion_Titular")
            Else
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_Poblacion_Titular,String)
            End If
            If (Original_Nombre_Banco Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Banco")
            Else
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_Nombre_Banco,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_Fecha_Factura,Date)
            Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_Apunte_Manual,Boolean)
            Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_Terminal,Decimal)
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
        Public Overloads Overridable Function Insert(ByVal Num_Remesa As Decimal, ByVal Linea As Decimal, ByVal SubLinea As Decimal, ByVal Num_Serie As String, ByVal Num_Factura As Decimal, ByVal Num_Recibo As Decimal, ByVal Codigo_Cliente As Decimal, ByVal Nombre_Cliente As String, ByVal Importe As Decimal, ByVal Fecha_Vto As Date, ByVal Cta_Cliente As String, ByVal Concepto1 As String, ByVal Concepto2 As String, ByVal Concepto3 As String, ByVal Concepto4 As String, ByVal Nombre_Titular As String, ByVal Direccion_Titular As String, ByVal CP_Titular As String, ByVal Poblacion_Titular As String, ByVal Nombre_Banco As String, ByVal Fecha_Factura As Date, ByVal Apunte_Manual As Boolean, ByVal Terminal As Decimal) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Num_Remesa,Decimal)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(Linea,Decimal)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(SubLinea,Decimal)
            If (Num_Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Num_Serie")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Num_Serie,String)
            End If
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(Num_Factura,Decimal)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(Num_Recibo,Decimal)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(Codigo_Cliente,Decimal)
            If (Nombre_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Cliente")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(Nombre_Cliente,String)
            End If
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(Importe,Decimal)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(Fecha_Vto,Date)
            If (Cta_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Cta_Cliente")
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(Cta_Cliente,String)
            End If
            If (Concepto1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Concepto1")
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(Concepto1,String)
            End If
            If (Concepto2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Concepto2")
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(Concepto2,String)
            End If
            If (Concepto3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Concepto3")
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(Concepto3,String)
            End If
            If (Concepto4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Concepto4")
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(Concepto4,String)
            End If
            If (Nombre_Titular Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Titular")
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(Nombre_Titular,String)
            End If
            If (Direccion_Titular Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Direccion_Titular")
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(Direccion_Titular,String)
            End If
            If (CP_Titular Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CP_Titular")
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(CP_Titular,String)
            End If
            If (Poblacion_Titular Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Poblacion_Titular")
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(Poblacion_Titular,String)
            End If
            If (Nombre_Banco Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Banco")
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(Nombre_Banco,String)
            End If
            Me.Adapter.InsertCommand.Parameters(20).Value = CType(Fecha_Factura,Date)
            Me.Adapter.InsertCommand.Parameters(21).Value = CType(Apunte_Manual,Boolean)
            Me.Adapter.InsertCommand.Parameters(22).Value = CType(Terminal,Decimal)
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
        Public Overloads Overridable Function Update(ByVal Num_Remesa As Decimal, ByVal Linea As Decimal, ByVal SubLinea As Decimal, ByVal Num_Serie As String, ByVal Num_Factura As Decimal, ByVal Num_Recibo As Decimal, ByVal Codigo_Cliente As Decimal, ByVal Nombre_Cliente As String, ByVal Importe As Decimal, ByVal Fecha_Vto As Date, ByVal Cta_Cliente As String, ByVal Concepto1 As String, ByVal Concepto2 As String, ByVal Concepto3 As String, ByVal Concepto4 As String, ByVal Nombre_Titular As String, ByVal Direccion_Titular As String, ByVal CP_Titular As String, ByVal Poblacion_Titular As String, ByVal Nombre_Banco As String, ByVal Fecha_Factura As Date, ByVal Apunte_Manual As Boolean, ByVal Terminal As Decimal, ByVal Original_Num_Remesa As Decimal, ByVal Original_Linea As Decimal, ByVal Original_SubLinea As Decimal, ByVal Original_Num_Serie As String, ByVal Original_Num_Factura As Decimal, ByVal Original_Num_Recibo As Decimal, ByVal Original_Codigo_Cliente As Decimal, ByVal Original_Nombre_Cliente As String, ByVal Original_Importe As Decimal, ByVal Original_Fecha_Vto As Date, ByVal Original_Cta_Cliente As String, ByVal Original_Concepto1 As String, ByVal Original_Concepto2 As String, ByVal Original_Concepto3 As String, ByVal Original_Concepto4 As String, ByVal Original_Nombre_Titular As String, ByVal Original_Direccion_Titular As String, ByVal Original_CP_Titular As String, ByVal Original_Poblacion_Titular As String, ByVal Original_Nombre_Banco As String, ByVal Original_Fecha_Factura As Date, ByVal Original_Apunte_Manual As Boolean, ByVal Original_Terminal As Decimal) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Num_Remesa,Decimal)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Linea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(SubLinea,Decimal)
            If (Num_Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Num_Serie")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Num_Serie,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Num_Factura,Decimal)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Num_Recibo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Codigo_Cliente,Decimal)
            If (Nombre_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Nombre_Cliente,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Importe,Decimal)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Fecha_Vto,Date)
            If (Cta_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Cta_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Cta_Cliente,String)
            End If
            If (Concepto1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Concepto1")
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Concepto1,String)
            End If
            If (Concepto2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Concepto2")
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Concepto2,String)
            End If
            If (Concepto3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Concepto3")
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Concepto3,String)
            End If
            If (Concepto4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Concepto4")
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Concepto4,String)
            End If
            If (Nombre_Titular Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Titular")
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Nombre_Titular,String)
            End If
            If (Direccion_Titular Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Direccion_Titular")
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Direccion_Titular,String)
            End If
            If (CP_Titular Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CP_Titular")
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(CP_Titular,String)
            End If
            If (Poblacion_Titular Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Poblacion_Titular")
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Poblacion_Titular,String)
            End If
            If (Nombre_Banco Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Banco")
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Nombre_Banco,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Fecha_Factura,Date)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Apunte_Manual,Boolean)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Terminal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_Num_Remesa,Decimal)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_Linea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_SubLinea,Decimal)
            If (Original_Num_Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Num_Serie")
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_Num_Serie,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_Num_Factura,Decimal)
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_Num_Recibo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_Codigo_Cliente,Decimal)
            If (Original_Nombre_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Original_Nombre_Cliente,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Original_Importe,Decimal)
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Original_Fecha_Vto,Date)
            If (Original_Cta_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Cta_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Original_Cta_Cliente,String)
            End If
            If (Original_Concepto1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Concepto1")
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Original_Concepto1,String)
            End If
            If (Original_Concepto2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Concepto2")
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Original_Concepto2,String)
            End If
            If (Original_Concepto3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Concepto3")
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Original_Concepto3,String)
            End If
            If (Original_Concepto4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Concepto4")
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Original_Concepto4,String)
            End If
            If (Original_Nombre_Titular Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Titular")
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Original_Nombre_Titular,String)
            End If
            If (Original_Direccion_Titular Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Direccion_Titular")
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Original_Direccion_Titular,String)
            End If
            If (Original_CP_Titular Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CP_Titular")
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Original_CP_Titular,String)
            End If
            If (Original_Poblacion_Titular Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Poblacion_Titular")
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Original_Poblacion_Titular,String)
            End If
            If (Original_Nombre_Banco Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Banco")
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Original_Nombre_Banco,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Original_Fecha_Factura,Date)
            Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Original_Apunte_Manual,Boolean)
            Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Original_Terminal,Decimal)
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
        Public Overloads Overridable Function Update(ByVal Num_Serie As String, ByVal Num_Factura As Decimal, ByVal Num_Recibo As Decimal, ByVal Codigo_Cliente As Decimal, ByVal Nombre_Cliente As String, ByVal Importe As Decimal, ByVal Fecha_Vto As Date, ByVal Cta_Cliente As String, ByVal Concepto1 As String, ByVal Concepto2 As String, ByVal Concepto3 As String, ByVal Concepto4 As String, ByVal Nombre_Titular As String, ByVal Direccion_Titular As String, ByVal CP_Titular As String, ByVal Poblacion_Titular As String, ByVal Nombre_Banco As String, ByVal Fecha_Factura As Date, ByVal Apunte_Manual As Boolean, ByVal Terminal As Decimal, ByVal Original_Num_Remesa As Decimal, ByVal Original_Linea As Decimal, ByVal Original_SubLinea As Decimal, ByVal Original_Num_Serie As String, ByVal Original_Num_Factura As Decimal, ByVal Original_Num_Recibo As Decimal, ByVal Original_Codigo_Cliente As Decimal, ByVal Original_Nombre_Cliente As String, ByVal Original_Importe As Decimal, ByVal Original_Fecha_Vto As Date, ByVal Original_Cta_Cliente As String, ByVal Original_Concepto1 As String, ByVal Original_Concepto2 As String, ByVal Original_Concepto3 As String, ByVal Original_Concepto4 As String, ByVal Original_Nombre_Titular As String, ByVal Original_Direccion_Titular As String, ByVal Original_CP_Titular As String, ByVal Original_Poblacion_Titular As String, ByVal Original_Nombre_Banco As String, ByVal Original_Fecha_Factura As Date, ByVal Original_Apunte_Manual As Boolean, ByVal Original_Terminal As Decimal) As Integer
            Return Me.Update(Original_Num_Remesa, Original_Linea, Original_SubLinea, Num_Serie, Num_Factura, Num_Recibo, Codigo_Cliente, Nombre_Cliente, Importe, Fecha_Vto, Cta_Cliente, Concepto1, Concepto2, Concepto3, Concepto4, Nombre_Titular, Direccion_Titular, CP_Titular, Poblacion_Titular, Nombre_Banco, Fecha_Factura, Apunte_Manual, Terminal, Original_Num_Remesa, Original_Linea, Original_SubLinea, Original_Num_Serie, Original_Num_Factura, Original_Num_Recibo, Original_Codigo_Cliente, Original_Nombre_Cliente, Original_Importe, Original_Fecha_Vto, Original_Cta_Cliente, Original_Concepto1, Original_Concepto2, Original_Concepto3, Original_Concepto4, Original_Nombre_Titular, Original_Direccion_Titular, Original_CP_Titular, Original_Poblacion_Titular, Original_Nombre_Banco, Original_Fecha_Factura, Original_Apunte_Manual, Original_Terminal)
        End Function
    End Class
    
End Namespace
