Namespace DsArticulosTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Articulos_TyC_StockTableAdapter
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
            tableMapping.DataSetTable = "Articulos_TyC_Stock"
            tableMapping.ColumnMappings.Add("Articulo", "Articulo")
            tableMapping.ColumnMappings.Add("Almacen", "Almacen")
            tableMapping.ColumnMappings.Add("D1", "D1")
            tableMapping.ColumnMappings.Add("D2", "D2")
            tableMapping.ColumnMappings.Add("D3", "D3")
            tableMapping.ColumnMappings.Add("UI", "UI")
            tableMapping.ColumnMappings.Add("UC", "UC")
            tableMapping.ColumnMappings.Add("UV", "UV")
            tableMapping.ColumnMappings.Add("URI", "URI")
            tableMapping.ColumnMappings.Add("URO", "URO")
            tableMapping.ColumnMappings.Add("UTI", "UTI")
            tableMapping.ColumnMappings.Add("UTO", "UTO")
            tableMapping.ColumnMappings.Add("UFI", "UFI")
            tableMapping.ColumnMappings.Add("UFO", "UFO")
            tableMapping.ColumnMappings.Add("SA", "SA")
            tableMapping.ColumnMappings.Add("Coste", "Coste")
            tableMapping.ColumnMappings.Add("Stock_Minimo", "Stock_Minimo")
            tableMapping.ColumnMappings.Add("Stock_Maximo", "Stock_Maximo")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[Articulos_TyC_Stock] WHERE (([Articulo] = @Original_Articulo)"& _ 
                " AND ([Almacen] = @Original_Almacen) AND ([D1] = @Original_D1) AND ([D2] = @Ori"& _ 
                "ginal_D2) AND ([D3] = @Original_D3) AND ([UI] = @Original_UI) AND ([UC] = @Orig"& _ 
                "inal_UC) AND ([UV] = @Original_UV) AND ([URI] = @Original_URI) AND ([URO] = @Ori"& _ 
                "ginal_URO) AND ([UTI] = @Original_UTI) AND ([UTO] = @Original_UTO) AND ([UFI] = "& _ 
                "@Original_UFI) AND ([UFO] = @Original_UFO) AND ([SA] = @Original_SA) AND ([Coste"& _ 
                "] = @Original_Coste) AND ([Stock_Minimo] = @Original_Stock_Minimo) AND ([Stock_M"& _ 
                "aximo] = @Original_Stock_Maximo))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Articulo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Articulo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Almacen", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Almacen", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_D1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "D1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_D2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "D2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_D3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "D3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UI", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "UI", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UC", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "UC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UV", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "UV", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_URI", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "URI", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_URO", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "URO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UTI", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "UTI", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UTO", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "UTO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UFI", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "UFI", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UFO", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "UFO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SA", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "SA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Coste", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Coste", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Stock_Minimo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Stock_Minimo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Stock_Maximo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Stock_Maximo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[Articulos_TyC_Stock] ([Articulo], [Almacen], [D1], [D2], [D3]"& _ 
                ", [UI], [UC], [UV], [URI], [URO], [UTI], [UTO], [UFI], [UFO], [SA], [Coste], [Sto"& _ 
                "ck_Minimo], [Stock_Maximo]) VALUES (@Articulo, @Almacen, @D1, @D2, @D3, @UI, @UC"& _ 
                ", @UV, @URI, @URO, @UTI, @UTO, @UFI, @UFO, @SA, @Coste, @Stock_Minimo, @Stock_Ma"& _ 
                "ximo);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT A"& _ 
                "rticulo, Almacen, D1, D2, D3, UI, UC, UV, URI, URO, UTI, UTO, UFI, UFO, SA, Cost"& _ 
                "e, Stock_Minimo, Stock_Maximo FROM Articulos_TyC_Stock WHERE (Almacen = @Almacen"& _ 
                ") AND (Articulo = @Articulo) AND (D1 = @D1) AND (D2 = @D2) AND (D3 = @D3)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Articulo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Articulo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Almacen", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Almacen", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@D1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "D1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@D2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "D2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@D3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "D3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UI", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "UI", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UC", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "UC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UV", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "UV", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@URI", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "URI", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@URO", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "URO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UTI", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "UTI", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UTO", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "UTO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UFI", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "UFI", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UFO", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "UFO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SA", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "SA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Coste", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Coste", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Stock_Minimo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Stock_Minimo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Stock_Maximo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Stock_Maximo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[Articulos_TyC_Stock] SET [Articulo] = @Articulo, [Almacen] = @Alma"& _ 
                "cen, [D1] = @D1, [D2] = @D2, [D3] = @D3, [UI] = @UI, [UC] = @UC, [UV] = @UV, [UR"& _ 
                "I] = @URI, [URO] = @URO, [UTI] = @UTI, [UTO] = @UTO, [UFI] = @UFI, [UFO] = @UFO,"& _ 
                " [SA] = @SA, [Coste] = @Coste, [Stock_Minimo] = @Stock_Minimo, [Stock_Maximo] ="& _ 
                " @Stock_Maximo WHERE (([Articulo] = @Original_Articulo) AND ([Almacen] = @Origin"& _ 
                "al_Almacen) AND ([D1] = @Original_D1) AND ([D2] = @Original_D2) AND ([D3] = @Ori"& _ 
                "ginal_D3) AND ([UI] = @Original_UI) AND ([UC] = @Original_UC) AND ([UV] = @Origi"& _ 
                "nal_UV) AND ([URI] = @Original_URI) AND ([URO] = @Original_URO) AND ([UTI] = @Or"& _ 
                "iginal_UTI) AND ([UTO] = @Original_UTO) AND ([UFI] = @Original_UFI) AND ([UFO] ="& _ 
                " @Original_UFO) AND ([SA] = @Original_SA) AND ([Coste] = @Original_Coste) AND (["& _ 
                "Stock_Minimo] = @Original_Stock_Minimo) AND ([Stock_Maximo] = @Original_Stock_Ma"& _ 
                "ximo));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Articulo, Almacen, D1, D2, D3, UI, UC, UV, URI, "& _ 
                "URO, UTI, UTO, UFI, UFO, SA, Coste, Stock_Minimo, Stock_Maximo FROM Articulos_Ty"& _ 
                "C_Stock WHERE (Almacen = @Almacen) AND (Articulo = @Articulo) AND (D1 = @D1) AND"& _ 
                " (D2 = @D2) AND (D3 = @D3)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Articulo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Articulo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Almacen", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Almacen", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@D1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "D1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@D2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "D2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@D3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "D3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UI", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "UI", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UC", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "UC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UV", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "UV", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@URI", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "URI", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@URO", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "URO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UTI", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "UTI", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UTO", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "UTO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UFI", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "UFI", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UFO", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "UFO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SA", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "SA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Coste", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Coste", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Stock_Minimo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Stock_Minimo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Stock_Maximo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Stock_Maximo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Articulo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Articulo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Almacen", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Almacen", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_D1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "D1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_D2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "D2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_D3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "D3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UI", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "UI", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UC", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "UC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UV", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "UV", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_URI", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "URI", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_URO", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "URO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UTI", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "UTI", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UTO", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "UTO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UFI", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "UFI", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UFO", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "UFO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SA", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "SA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Coste", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Coste", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Stock_Minimo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Stock_Minimo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Stock_Maximo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Stock_Maximo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT Articulo, Almacen, D1, D2, D3, UI, UC, UV, URI, URO, UTI, UTO, UFI, UFO, S"& _ 
                "A, Coste, Stock_Minimo, Stock_Maximo FROM dbo.Articulos_TyC_Stock"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsArticulos.Articulos_TyC_StockDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsArticulos.Articulos_TyC_StockDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsArticulos.Articulos_TyC_StockDataTable = New DsArticulos.Articulos_TyC_StockDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsArticulos.Articulos_TyC_StockDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsArticulos) As Integer
            Return Me.Adapter.Update(dataSet, "Articulos_TyC_Stock")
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
        Public Overloads Overridable Function Delete(ByVal Original_Articulo As Decimal, ByVal Original_Almacen As Decimal, ByVal Original_D1 As Decimal, ByVal Original_D2 As Decimal, ByVal Original_D3 As Decimal, ByVal Original_UI As Decimal, ByVal Original_UC As Decimal, ByVal Original_UV As Decimal, ByVal Original_URI As Decimal, ByVal Original_URO As Decimal, ByVal Original_UTI As Decimal, ByVal Original_UTO As Decimal, ByVal Original_UFI As Decimal, ByVal Original_UFO As Decimal, ByVal Original_SA As Decimal, ByVal Original_Coste As Decimal, ByVal Original_Stock_Minimo As Decimal, ByVal Original_Stock_Maximo As Decimal) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Articulo,Decimal)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Almacen,Decimal)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_D1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_D2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_D3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_UI,Decimal)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_UC,Decimal)
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_UV,Decimal)
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_URI,Decimal)
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_URO,Decimal)
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_UTI,Decimal)
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_UTO,Decimal)
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_UFI,Decimal)
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_UFO,Decimal)
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_SA,Decimal)
            Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_Coste,Decimal)
            Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_Stock_Minimo,Decimal)
            Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_Stock_Maximo,Decimal)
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
        Public Overloads Overridable Function Insert(ByVal Articulo As Decimal, ByVal Almacen As Decimal, ByVal D1 As Decimal, ByVal D2 As Decimal, ByVal D3 As Decimal, ByVal UI As Decimal, ByVal UC As Decimal, ByVal UV As Decimal, ByVal URI As Decimal, ByVal URO As Decimal, ByVal UTI As Decimal, ByVal UTO As Decimal, ByVal UFI As Decimal, ByVal UFO As Decimal, ByVal SA As Decimal, ByVal Coste As Decimal, ByVal Stock_Minimo As Decimal, ByVal Stock_Maximo As Decimal) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Articulo,Decimal)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(Almacen,Decimal)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(D1,Decimal)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(D2,Decimal)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(D3,Decimal)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(UI,Decimal)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(UC,Decimal)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(UV,Decimal)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(URI,Decimal)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(URO,Decimal)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(UTI,Decimal)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(UTO,Decimal)
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(UFI,Decimal)
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(UFO,Decimal)
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(SA,Decimal)
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(Coste,Decimal)
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(Stock_Minimo,Decimal)
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(Stock_Maximo,Decimal)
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
        Public Overloads Overridable Function Update(ByVal Articulo As Decimal, ByVal Almacen As Decimal, ByVal D1 As Decimal, ByVal D2 As Decimal, ByVal D3 As Decimal, ByVal UI As Decimal, ByVal UC As Decimal, ByVal UV As Decimal, ByVal URI As Decimal, ByVal URO As Decimal, ByVal UTI As Decimal, ByVal UTO As Decimal, ByVal UFI As Decimal, ByVal UFO As Decimal, ByVal SA As Decimal, ByVal Coste As Decimal, ByVal Stock_Minimo As Decimal, ByVal Stock_Maximo As Decimal, ByVal Original_Articulo As Decimal, ByVal Original_Almacen As Decimal, ByVal Original_D1 As Decimal, ByVal Original_D2 As Decimal, ByVal Original_D3 As Decimal, ByVal Original_UI As Decimal, ByVal Original_UC As Decimal, ByVal Original_UV As Decimal, ByVal Original_URI As Decimal, ByVal Original_URO As Decimal, ByVal Original_UTI As Decimal, ByVal Original_UTO As Decimal, ByVal Original_UFI As Decimal, ByVal Original_UFO As Decimal, ByVal Original_SA As Decimal, ByVal Original_Coste As Decimal, ByVal Original_Stock_Minimo As Decimal, ByVal Original_Stock_Maximo As Decimal) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Articulo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Almacen,Decimal)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(D1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(D2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(D3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(UI,Decimal)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(UC,Decimal)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(UV,Decimal)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(URI,Decimal)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(URO,Decimal)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(UTI,Decimal)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(UTO,Decimal)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(UFI,Decimal)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(UFO,Decimal)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(SA,Decimal)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Coste,Decimal)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Stock_Minimo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Stock_Maximo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_Articulo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_Almacen,Decimal)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_D1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_D2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_D3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_UI,Decimal)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_UC,Decimal)
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_UV,Decimal)
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_URI,Decimal)
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_URO,Decimal)
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_UTI,Decimal)
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_UTO,Decimal)
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Original_UFI,Decimal)
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Original_UFO,Decimal)
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Original_SA,Decimal)
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Original_Coste,Decimal)
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Original_Stock_Minimo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Original_Stock_Maximo,Decimal)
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
        Public Overloads Overridable Function Update(ByVal UI As Decimal, ByVal UC As Decimal, ByVal UV As Decimal, ByVal URI As Decimal, ByVal URO As Decimal, ByVal UTI As Decimal, ByVal UTO As Decimal, ByVal UFI As Decimal, ByVal UFO As Decimal, ByVal SA As Decimal, ByVal Coste As Decimal, ByVal Stock_Minimo As Decimal, ByVal Stock_Maximo As Decimal, ByVal Original_Articulo As Decimal, ByVal Original_Almacen As Decimal, ByVal Original_D1 As Decimal, ByVal Original_D2 As Decimal, ByVal Original_D3 As Decimal, ByVal Original_UI As Decimal, ByVal Original_UC As Decimal, ByVal Original_UV As Decimal, ByVal Original_URI As Decimal, ByVal Original_URO As Decimal, ByVal Original_UTI As Decimal, ByVal Original_UTO As Decimal, ByVal Original_UFI As Decimal, ByVal Original_UFO As Decimal, ByVal Original_SA As Decimal, ByVal Original_Coste As Decimal, ByVal Original_Stock_Minimo As Decimal, ByVal Original_Stock_Maximo As Decimal) As Integer
            Return Me.Update(Original_Articulo, Original_Almacen, Original_D1, Original_D2, Original_D3, UI, UC, UV, URI, URO, UTI, UTO, UFI, UFO, SA, Coste, Stock_Minimo, Stock_Maximo, Original_Articulo, Original_Almacen, Original_D1, Original_D2, Original_D3, Original_UI, Original_UC, Original_UV, Original_URI, Original_URO, Original_UTI, Original_UTO, Original_UFI, Original_UFO, Original_SA, Original_Coste, Original_Stock_Minimo, Original_Stock_Maximo)
        End Function
    End Class
    
End Namespace
