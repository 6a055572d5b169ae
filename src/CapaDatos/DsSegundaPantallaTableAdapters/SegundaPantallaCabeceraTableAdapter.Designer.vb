Namespace DsSegundaPantallaTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class SegundaPantallaCabeceraTableAdapter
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
            tableMapping.DataSetTable = "SegundaPantallaCabecera"
            tableMapping.ColumnMappings.Add("Codigo", "Codigo")
            tableMapping.ColumnMappings.Add("Descripcion", "Descripcion")
            tableMapping.ColumnMappings.Add("PresentacionColorFondo", "PresentacionColorFondo")
            tableMapping.ColumnMappings.Add("VisorColorFondo", "VisorColorFondo")
            tableMapping.ColumnMappings.Add("VisorColorLetra", "VisorColorLetra")
            tableMapping.ColumnMappings.Add("MarquesinaActiva", "MarquesinaActiva")
            tableMapping.ColumnMappings.Add("MarquesinaTamanyo", "MarquesinaTamanyo")
            tableMapping.ColumnMappings.Add("MarquesinaColorFondo", "MarquesinaColorFondo")
            tableMapping.ColumnMappings.Add("MarquesinaColorLetra", "MarquesinaColorLetra")
            tableMapping.ColumnMappings.Add("MarquesinaVelocidad", "MarquesinaVelocidad")
            tableMapping.ColumnMappings.Add("MostrarComandaCompleta", "MostrarComandaCompleta")
            tableMapping.ColumnMappings.Add("DtoEnComanda", "DtoEnComanda")
            tableMapping.ColumnMappings.Add("SuplementoEnComanda", "SuplementoEnComanda")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [SegundaPantallaCabecera] WHERE (([Codigo] = @Original_Codigo) AND (["& _ 
                "Descripcion] = @Original_Descripcion) AND ([PresentacionColorFondo] = @Original_P"& _ 
                "resentacionColorFondo) AND ([VisorColorFondo] = @Original_VisorColorFondo) AND ("& _ 
                "[VisorColorLetra] = @Original_VisorColorLetra) AND ([MarquesinaActiva] = @Origin"& _ 
                "al_MarquesinaActiva) AND ([MarquesinaTamanyo] = @Original_MarquesinaTamanyo) AND"& _ 
                " ([MarquesinaColorFondo] = @Original_MarquesinaColorFondo) AND ([MarquesinaColor"& _ 
                "Letra] = @Original_MarquesinaColorLetra) AND ([MarquesinaVelocidad] = @Original_"& _ 
                "MarquesinaVelocidad) AND ([MostrarComandaCompleta] = @Original_MostrarComandaCom"& _ 
                "pleta) AND ([DtoEnComanda] = @Original_DtoEnComanda) AND ([SuplementoEnComanda] "& _ 
                "= @Original_SuplementoEnComanda))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Codigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PresentacionColorFondo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PresentacionColorFondo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_VisorColorFondo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VisorColorFondo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_VisorColorLetra", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VisorColorLetra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MarquesinaActiva", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MarquesinaActiva", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MarquesinaTamanyo", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MarquesinaTamanyo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MarquesinaColorFondo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MarquesinaColorFondo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MarquesinaColorLetra", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MarquesinaColorLetra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MarquesinaVelocidad", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "MarquesinaVelocidad", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MostrarComandaCompleta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MostrarComandaCompleta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DtoEnComanda", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DtoEnComanda", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SuplementoEnComanda", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SuplementoEnComanda", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [SegundaPantallaCabecera] ([Codigo], [Descripcion], [PresentacionColo"& _ 
                "rFondo], [VisorColorFondo], [VisorColorLetra], [MarquesinaActiva], [MarquesinaTa"& _ 
                "manyo], [MarquesinaColorFondo], [MarquesinaColorLetra], [MarquesinaVelocidad], ["& _ 
                "MostrarComandaCompleta], [DtoEnComanda], [SuplementoEnComanda]) VALUES (@Codigo,"& _ 
                " @Descripcion, @PresentacionColorFondo, @VisorColorFondo, @VisorColorLetra, @Marq"& _ 
                "uesinaActiva, @MarquesinaTamanyo, @MarquesinaColorFondo, @MarquesinaColorLetra, "& _ 
                "@MarquesinaVelocidad, @MostrarComandaCompleta, @DtoEnComanda, @SuplementoEnComanda"& _ 
                ");"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Codigo, Descripcion, PresentacionColorFon"& _ 
                "do, VisorColorFondo, VisorColorLetra, MarquesinaActiva, MarquesinaTamanyo, Marque"& _ 
                "sinaColorFondo, MarquesinaColorLetra, MarquesinaVelocidad, MostrarComandaCompleta"& _ 
                ", DtoEnComanda, SuplementoEnComanda FROM SegundaPantallaCabecera WHERE (Codigo = "& _ 
                "@Codigo)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PresentacionColorFondo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PresentacionColorFondo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VisorColorFondo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VisorColorFondo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VisorColorLetra", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VisorColorLetra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MarquesinaActiva", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MarquesinaActiva", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MarquesinaTamanyo", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MarquesinaTamanyo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MarquesinaColorFondo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MarquesinaColorFondo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MarquesinaColorLetra", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MarquesinaColorLetra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MarquesinaVelocidad", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "MarquesinaVelocidad", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MostrarComandaCompleta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MostrarComandaCompleta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DtoEnComanda", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DtoEnComanda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SuplementoEnComanda", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SuplementoEnComanda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [SegundaPantallaCabecera] SET [Codigo] = @Codigo, [Descripcion] = @Descrip"& _ 
                "cion, [PresentacionColorFondo] = @PresentacionColorFondo, [VisorColorFondo] = @V"& _ 
                "isorColorFondo, [VisorColorLetra] = @VisorColorLetra, [MarquesinaActiva] = @Marq"& _ 
                "uesinaActiva, [MarquesinaTamanyo] = @MarquesinaTamanyo, [MarquesinaColorFondo] ="& _ 
                " @MarquesinaColorFondo, [MarquesinaColorLetra] = @MarquesinaColorLetra, [Marquesi"& _ 
                "naVelocidad] = @MarquesinaVelocidad, [MostrarComandaCompleta] = @MostrarComandaC"& _ 
                "ompleta, [DtoEnComanda] = @DtoEnComanda, [SuplementoEnComanda] = @SuplementoEnCo"& _ 
                "manda WHERE (([Codigo] = @Original_Codigo) AND ([Descripcion] = @Original_Descri"& _ 
                "pcion) AND ([PresentacionColorFondo] = @Original_PresentacionColorFondo) AND (["& _ 
                "VisorColorFondo] = @Original_VisorColorFondo) AND ([VisorColorLetra] = @Original"& _ 
                "_VisorColorLetra) AND ([MarquesinaActiva] = @Original_MarquesinaActiva) AND ([Ma"& _ 
                "rquesinaTamanyo] = @Original_MarquesinaTamanyo) AND ([MarquesinaColorFondo] = @O"& _ 
                "riginal_MarquesinaColorFondo) AND ([MarquesinaColorLetra] = @Original_MarquesinaC"& _ 
                "olorLetra) AND ([MarquesinaVelocidad] = @Original_MarquesinaVelocidad) AND ([Most"& _ 
                "rarComandaCompleta] = @Original_MostrarComandaCompleta) AND ([DtoEnComanda] = @O"& _ 
                "riginal_DtoEnComanda) AND ([SuplementoEnComanda] = @Original_SuplementoEnComanda)"& _ 
                ");"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Codigo, Descripcion, PresentacionColorFondo, Visor"& _ 
                "ColorFondo, VisorColorLetra, MarquesinaActiva, MarquesinaTamanyo, MarquesinaColor"& _ 
                "Fondo, MarquesinaColorLetra, MarquesinaVelocidad, MostrarComandaCompleta, DtoEnCo"& _ 
                "manda, SuplementoEnComanda FROM SegundaPantallaCabecera WHERE (Codigo = @Codigo)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PresentacionColorFondo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PresentacionColorFondo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VisorColorFondo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VisorColorFondo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VisorColorLetra", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VisorColorLetra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MarquesinaActiva", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MarquesinaActiva", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MarquesinaTamanyo", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MarquesinaTamanyo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MarquesinaColorFondo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MarquesinaColorFondo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MarquesinaColorLetra", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MarquesinaColorLetra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MarquesinaVelocidad", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "MarquesinaVelocidad", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MostrarComandaCompleta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MostrarComandaCompleta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DtoEnComanda", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DtoEnComanda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SuplementoEnComanda", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SuplementoEnComanda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Codigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PresentacionColorFondo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PresentacionColorFondo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_VisorColorFondo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VisorColorFondo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_VisorColorLetra", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VisorColorLetra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MarquesinaActiva", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MarquesinaActiva", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MarquesinaTamanyo", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MarquesinaTamanyo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MarquesinaColorFondo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MarquesinaColorFondo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MarquesinaColorLetra", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MarquesinaColorLetra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MarquesinaVelocidad", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "MarquesinaVelocidad", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MostrarComandaCompleta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MostrarComandaCompleta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DtoEnComanda", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DtoEnComanda", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SuplementoEnComanda", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SuplementoEnComanda", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT        Codigo, Descripcion, PresentacionColorFondo, VisorColorFondo, VisorColorLe"& _ 
                "tra, MarquesinaActiva, MarquesinaTamanyo, MarquesinaColorFondo, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         MarquesinaColorLetra, MarquesinaVelocidad, MostrarCom"& _ 
                "andaCompleta, DtoEnComanda, SuplementoEnComanda"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            SegundaPantallaCabecera"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsSegundaPantalla.SegundaPantallaCabeceraDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsSegundaPantalla.SegundaPantallaCabeceraDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsSegundaPantalla.SegundaPantallaCabeceraDataTable = New DsSegundaPantalla.SegundaPantallaCabeceraDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsSegundaPantalla.SegundaPantallaCabeceraDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsSegundaPantalla) As Integer
            Return Me.Adapter.Update(dataSet, "SegundaPantallaCabecera")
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
        Public Overloads Overridable Function Delete(ByVal Original_Codigo As Decimal, ByVal Original_Descripcion As String, ByVal Original_PresentacionColorFondo As Integer, ByVal Original_VisorColorFondo As Integer, ByVal Original_VisorColorLetra As Integer, ByVal Original_MarquesinaActiva As Boolean, ByVal Original_MarquesinaTamanyo As Byte, ByVal Original_MarquesinaColorFondo As Integer, ByVal Original_MarquesinaColorLetra As Integer, ByVal Original_MarquesinaVelocidad As Decimal, ByVal Original_MostrarComandaCompleta As Boolean, ByVal Original_DtoEnComanda As Boolean, ByVal Original_SuplementoEnComanda As Boolean) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Codigo,Decimal)
            If (Original_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Descripcion,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_PresentacionColorFondo,Integer)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_VisorColorFondo,Integer)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_VisorColorLetra,Integer)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_MarquesinaActiva,Boolean)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_MarquesinaTamanyo,Byte)
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_MarquesinaColorFondo,Integer)
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_MarquesinaColorLetra,Integer)
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_MarquesinaVelocidad,Decimal)
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_MostrarComandaCompleta,Boolean)
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_DtoEnComanda,Boolean)
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_SuplementoEnComanda,Boolean)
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
        Public Overloads Overridable Function Insert(ByVal Codigo As Decimal, ByVal Descripcion As String, ByVal PresentacionColorFondo As Integer, ByVal VisorColorFondo As Integer, ByVal VisorColorLetra As Integer, ByVal MarquesinaActiva As Boolean, ByVal MarquesinaTamanyo As Byte, ByVal MarquesinaColorFondo As Integer, ByVal MarquesinaColorLetra As Integer, ByVal MarquesinaVelocidad As Decimal, ByVal MostrarComandaCompleta As Boolean, ByVal DtoEnComanda As Boolean, ByVal SuplementoEnComanda As Boolean) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Codigo,Decimal)
            If (Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Descripcion,String)
            End If
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(PresentacionColorFondo,Integer)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(VisorColorFondo,Integer)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(VisorColorLetra,Integer)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(MarquesinaActiva,Boolean)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(MarquesinaTamanyo,Byte)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(MarquesinaColorFondo,Integer)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(MarquesinaColorLetra,Integer)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(MarquesinaVelocidad,Decimal)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(MostrarComandaCompleta,Boolean)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(DtoEnComanda,Boolean)
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(SuplementoEnComanda,Boolean)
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
        Public Overloads Overridable Function Update(ByVal Codigo As Decimal, ByVal Descripcion As String, ByVal PresentacionColorFondo As Integer, ByVal VisorColorFondo As Integer, ByVal VisorColorLetra As Integer, ByVal MarquesinaActiva As Boolean, ByVal MarquesinaTamanyo As Byte, ByVal MarquesinaColorFondo As Integer, ByVal MarquesinaColorLetra As Integer, ByVal MarquesinaVelocidad As Decimal, ByVal MostrarComandaCompleta As Boolean, ByVal DtoEnComanda As Boolean, ByVal SuplementoEnComanda As Boolean, ByVal Original_Codigo As Decimal, ByVal Original_Descripcion As String, ByVal Original_PresentacionColorFondo As Integer, ByVal Original_VisorColorFondo As Integer, ByVal Original_VisorColorLetra As Integer, ByVal Original_MarquesinaActiva As Boolean, ByVal Original_MarquesinaTamanyo As Byte, ByVal Original_MarquesinaColorFondo As Integer, ByVal Original_MarquesinaColorLetra As Integer, ByVal Original_MarquesinaVelocidad As Decimal, ByVal Original_MostrarComandaCompleta As Boolean, ByVal Original_DtoEnComanda As Boolean, ByVal Original_SuplementoEnComanda As Boolean) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Codigo,Decimal)
            If (Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Descripcion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(PresentacionColorFondo,Integer)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(VisorColorFondo,Integer)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(VisorColorLetra,Integer)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(MarquesinaActiva,Boolean)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(MarquesinaTamanyo,Byte)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(MarquesinaColorFondo,Integer)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(MarquesinaColorLetra,Integer)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(MarquesinaVelocidad,Decimal)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(MostrarComandaCompleta,Boolean)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(DtoEnComanda,Boolean)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(SuplementoEnComanda,Boolean)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Original_Codigo,Decimal)
            If (Original_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_Descripcion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_PresentacionColorFondo,Integer)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_VisorColorFondo,Integer)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_VisorColorLetra,Integer)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_MarquesinaActiva,Boolean)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_MarquesinaTamanyo,Byte)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_MarquesinaColorFondo,Integer)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_MarquesinaColorLetra,Integer)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_MarquesinaVelocidad,Decimal)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_MostrarComandaCompleta,Boolean)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_DtoEnComanda,Boolean)
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_SuplementoEnComanda,Boolean)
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
        Public Overloads Overridable Function Update(ByVal Descripcion As String, ByVal PresentacionColorFondo As Integer, ByVal VisorColorFondo As Integer, ByVal VisorColorLetra As Integer, ByVal MarquesinaActiva As Boolean, ByVal MarquesinaTamanyo As Byte, ByVal MarquesinaColorFondo As Integer, ByVal MarquesinaColorLetra As Integer, ByVal MarquesinaVelocidad As Decimal, ByVal MostrarComandaCompleta As Boolean, ByVal DtoEnComanda As Boolean, ByVal SuplementoEnComanda As Boolean, ByVal Original_Codigo As Decimal, ByVal Original_Descripcion As String, ByVal Original_PresentacionColorFondo As Integer, ByVal Original_VisorColorFondo As Integer, ByVal Original_VisorColorLetra As Integer, ByVal Original_MarquesinaActiva As Boolean, ByVal Original_MarquesinaTamanyo As Byte, ByVal Original_MarquesinaColorFondo As Integer, ByVal Original_MarquesinaColorLetra As Integer, ByVal Original_MarquesinaVelocidad As Decimal, ByVal Original_MostrarComandaCompleta As Boolean, ByVal Original_DtoEnComanda As Boolean, ByVal Original_SuplementoEnComanda As Boolean) As Integer
            Return Me.Update(Original_Codigo, Descripcion, PresentacionColorFondo, VisorColorFondo, VisorColorLetra, MarquesinaActiva, MarquesinaTamanyo, MarquesinaColorFondo, MarquesinaColorLetra, MarquesinaVelocidad, MostrarComandaCompleta, DtoEnComanda, SuplementoEnComanda, Original_Codigo, Original_Descripcion, Original_PresentacionColorFondo, Original_VisorColorFondo, Original_VisorColorLetra, Original_MarquesinaActiva, Original_MarquesinaTamanyo, Original_MarquesinaColorFondo, Original_MarquesinaColorLetra, Original_MarquesinaVelocidad, Original_MostrarComandaCompleta, Original_DtoEnComanda, Original_SuplementoEnComanda)
        End Function
    End Class
    
End Namespace
