Namespace DsDefinicionMenuTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class DefinicionMenuTableAdapter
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
            tableMapping.DataSetTable = "DefinicionMenu"
            tableMapping.ColumnMappings.Add("Codigo", "Codigo")
            tableMapping.ColumnMappings.Add("Descripcion", "Descripcion")
            tableMapping.ColumnMappings.Add("MenuDegustacion", "MenuDegustacion")
            tableMapping.ColumnMappings.Add("MaxPlatosPorPax", "MaxPlatosPorPax")
            tableMapping.ColumnMappings.Add("CodGrupo1", "CodGrupo1")
            tableMapping.ColumnMappings.Add("NivelPlato1", "NivelPlato1")
            tableMapping.ColumnMappings.Add("Descripcion1", "Descripcion1")
            tableMapping.ColumnMappings.Add("CodGrupo2", "CodGrupo2")
            tableMapping.ColumnMappings.Add("NivelPlato2", "NivelPlato2")
            tableMapping.ColumnMappings.Add("Descripcion2", "Descripcion2")
            tableMapping.ColumnMappings.Add("CodGrupo3", "CodGrupo3")
            tableMapping.ColumnMappings.Add("NivelPlato3", "NivelPlato3")
            tableMapping.ColumnMappings.Add("Descripcion3", "Descripcion3")
            tableMapping.ColumnMappings.Add("CodGrupo4", "CodGrupo4")
            tableMapping.ColumnMappings.Add("NivelPlato4", "NivelPlato4")
            tableMapping.ColumnMappings.Add("Descripcion4", "Descripcion4")
            tableMapping.ColumnMappings.Add("CodGrupo5", "CodGrupo5")
            tableMapping.ColumnMappings.Add("NivelPlato5", "NivelPlato5")
            tableMapping.ColumnMappings.Add("Descripcion5", "Descripcion5")
            tableMapping.ColumnMappings.Add("CodGrupo6", "CodGrupo6")
            tableMapping.ColumnMappings.Add("NivelPlato6", "NivelPlato6")
            tableMapping.ColumnMappings.Add("Descripcion6", "Descripcion6")
            tableMapping.ColumnMappings.Add("CodGrupo7", "CodGrupo7")
            tableMapping.ColumnMappings.Add("NivelPlato7", "NivelPlato7")
            tableMapping.ColumnMappings.Add("Descripcion7", "Descripcion7")
            tableMapping.ColumnMappings.Add("CodGrupo8", "CodGrupo8")
            tableMapping.ColumnMappings.Add("NivelPlato8", "NivelPlato8")
            tableMapping.ColumnMappings.Add("Descripcion8", "Descripcion8")
            tableMapping.ColumnMappings.Add("CodGrupo9", "CodGrupo9")
            tableMapping.ColumnMappings.Add("NivelPlato9", "NivelPlato9")
            tableMapping.ColumnMappings.Add("Descripcion9", "Descripcion9")
            tableMapping.ColumnMappings.Add("ModoEnvioCocina", "ModoEnvioCocina")
            tableMapping.ColumnMappings.Add("Obligatorio_Entrar_Todos_Los_Platos", "Obligatorio_Entrar_Todos_Los_Platos")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [DefinicionMenu] WHERE (([Codigo] = @Original_Codigo) AND (["& _ 
                "Descripcion] = @Original_Descripcion) AND ([MenuDegustacion] = @Original_MenuDe"& _ 
                "gustacion) AND ([MaxPlatosPorPax] = @Original_MaxPlatosPorPax) AND ([CodGrupo1]"& _ 
                " = @Original_CodGrupo1) AND ([NivelPlato1] = @Original_NivelPlato1) AND ([Descri"& _ 
                "pcion1] = @Original_Descripcion1) AND ([CodGrupo2] = @Original_CodGrupo2) AND (["& _ 
                "NivelPlato2] = @Original_NivelPlato2) AND ([Descripcion2] = @Original_Descripcio"& _ 
                "n2) AND ([CodGrupo3] = @Original_CodGrupo3) AND ([NivelPlato3] = @Original_Nivel"& _ 
                "Plato3) AND ([Descripcion3] = @Original_Descripcion3) AND ([CodGrupo4] = @Origin"& _ 
                "al_CodGrupo4) AND ([NivelPlato4] = @Original_NivelPlato4) AND ([Descripcion4] = "& _ 
                "@Original_Descripcion4) AND ([CodGrupo5] = @Original_CodGrupo5) AND ([NivelPlato"& _ 
                "5] = @Original_NivelPlato5) AND ([Descripcion5] = @Original_Descripcion5) AND (["& _ 
                "CodGrupo6] = @Original_CodGrupo6) AND ([NivelPlato6] = @Original_NivelPlato6) AN"& _ 
                "D ([Descripcion6] = @Original_Descripcion6) AND ([CodGrupo7] = @Original_CodGrup"& _ 
                "o7) AND ([NivelPlato7] = @Original_NivelPlato7) AND ([Descripcion7] = @Original_"& _ 
                "Descripcion7) AND ([CodGrupo8] = @Original_CodGrupo8) AND ([NivelPlato8] = @Orig"& _ 
                "inal_NivelPlato8) AND ([Descripcion8] = @Original_Descripcion8) AND ([CodGrupo9]"& _ 
                " = @Original_CodGrupo9) AND ([NivelPlato9] = @Original_NivelPlato9) AND ([Descri"& _ 
                "pcion9] = @Original_Descripcion9) AND ([ModoEnvioCocina] = @Original_ModoEnvioCo"& _ 
                "cina) AND ([Obligatorio_Entrar_Todos_Los_Platos] = @Original_Obligatorio_Entrar_"& _ 
                "Todos_Los_Platos))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MenuDegustacion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MenuDegustacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MaxPlatosPorPax", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "MaxPlatosPorPax", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodGrupo1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "CodGrupo1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NivelPlato1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "NivelPlato1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodGrupo2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "CodGrupo2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NivelPlato2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "NivelPlato2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodGrupo3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "CodGrupo3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NivelPlato3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "NivelPlato3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodGrupo4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "CodGrupo4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NivelPlato4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "NivelPlato4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodGrupo5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "CodGrupo5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NivelPlato5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "NivelPlato5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion5", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodGrupo6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "CodGrupo6", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NivelPlato6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "NivelPlato6", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion6", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion6", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodGrupo7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "CodGrupo7", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NivelPlato7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "NivelPlato7", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion7", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion7", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodGrupo8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "CodGrupo8", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NivelPlato8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "NivelPlato8", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion8", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion8", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodGrupo9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "CodGrupo9", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NivelPlato9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "NivelPlato9", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion9", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion9", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ModoEnvioCocina", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "ModoEnvioCocina", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Obligatorio_Entrar_Todos_Los_Platos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Obligatorio_Entrar_Todos_Los_Platos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [DefinicionMenu] ([Codigo], [Descripcion], [MenuDegustacion], [MaxPl"& _ 
                "atosPorPax], [CodGrupo1], [NivelPlato1], [Descripcion1], [CodGrupo2], [NivelPlat"& _ 
                "o2], [Descripcion2], [CodGrupo3], [NivelPlato3], [Descripcion3], [CodGrupo4], [N"& _ 
                "ivelPlato4], [Descripcion4], [CodGrupo5], [NivelPlato5], [Descripcion5], [CodGru"& _ 
                "po6], [NivelPlato6], [Descripcion6], [CodGrupo7], [NivelPlato7], [Descripcion7],"& _ 
                " [CodGrupo8], [NivelPlato8], [Descripcion8], [CodGrupo9], [NivelPlato9], [Descri"& _ 
                "pcion9], [ModoEnvioCocina], [Obligatorio_Entrar_Todos_Los_Platos]) VALUES (@Codi"& _ 
                "go, @Descripcion, @MenuDegustacion, @MaxPlatosPorPax, @CodGrupo1, @NivelPlato1, "& _ 
                "@Descripcion1, @CodGrupo2, @NivelPlato2, @Descripcion2, @CodGrupo3, @NivelPlato3"& _ 
                ", @Descripcion3, @CodGrupo4, @NivelPlato4, @Descripcion4, @CodGrupo5, @NivelPlat"& _ 
                "o5, @Descripcion5, @CodGrupo6, @NivelPlato6, @Descripcion6, @CodGrupo7, @NivelPl"& _ 
                "ato7, @Descripcion7, @CodGrupo8, @NivelPlato8, @Descripcion8, @CodGrupo9, @Nivel"& _ 
                "Plato9, @Descripcion9, @ModoEnvioCocina, @Obligatorio_Entrar_Todos_Los_Platos);"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Codigo, Descripcion, MenuDegustacion, MaxPlatosPorPax, CodG"& _ 
                "rupo1, NivelPlato1, Descripcion1, CodGrupo2, NivelPlato2, Descripcion2, CodGrupo"& _ 
                "3, NivelPlato3, Descripcion3, CodGrupo4, NivelPlato4, Descripcion4, CodGrupo5, N"& _ 
                "ivelPlato5, Descripcion5, CodGrupo6, NivelPlato6, Descripcion6, CodGrupo7, Nivel"& _ 
                "Plato7, Descripcion7, CodGrupo8, NivelPlato8, Descripcion8, CodGrupo9, NivelPlat"& _ 
                "o9, Descripcion9, ModoEnvioCocina, Obligatorio_Entrar_Todos_Los_Platos FROM Defi"& _ 
                "nicionMenu WHERE (Codigo = @Codigo)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MenuDegustacion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MenuDegustacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MaxPlatosPorPax", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "MaxPlatosPorPax", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodGrupo1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "CodGrupo1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NivelPlato1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "NivelPlato1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodGrupo2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "CodGrupo2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NivelPlato2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "NivelPlato2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodGrupo3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "CodGrupo3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NivelPlato3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "NivelPlato3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodGrupo4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "CodGrupo4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NivelPlato4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "NivelPlato4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodGrupo5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "CodGrupo5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NivelPlato5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "NivelPlato5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion5", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodGrupo6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "CodGrupo6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NivelPlato6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "NivelPlato6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion6", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodGrupo7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "CodGrupo7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NivelPlato7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "NivelPlato7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion7", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodGrupo8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "CodGrupo8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NivelPlato8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "NivelPlato8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion8", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodGrupo9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "CodGrupo9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NivelPlato9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "NivelPlato9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion9", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModoEnvioCocina", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "ModoEnvioCocina", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Obligatorio_Entrar_Todos_Los_Platos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Obligatorio_Entrar_Todos_Los_Platos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [DefinicionMenu] SET [Codigo] = @Codigo, [Descripcion] = @Descripcion, ["& _ 
                "MenuDegustacion] = @MenuDegustacion, [MaxPlatosPorPax] = @MaxPlatosPorPax, [Cod"& _ 
                "Grupo1] = @CodGrupo1, [NivelPlato1] = @NivelPlato1, [Descripcion1] = @Descripcion1,"& _ 
                " [CodGrupo2] = @CodGrupo2, [NivelPlato2] = @NivelPlato2, [Descripcion2] = @Descr"& _ 
                "ipcion2, [CodGrupo3] = @CodGrupo3, [NivelPlato3] = @NivelPlato3, [Descripcion3] "& _ 
                "= @Descripcion3, [CodGrupo4] = @CodGrupo4, [NivelPlato4] = @NivelPlato4, [Descri"& _ 
                "pcion4] = @Descripcion4, [CodGrupo5] = @CodGrupo5, [NivelPlato5] = @NivelPlato5,"& _ 
                " [Descripcion5] = @Descripcion5, [CodGrupo6] = @CodGrupo6, [NivelPlato6] = @Nivel"& _ 
                "Plato6, [Descripcion6] = @Descripcion6, [CodGrupo7] = @CodGrupo7, [NivelPlato7] "& _ 
                "= @NivelPlato7, [Descripcion7] = @Descripcion7, [CodGrupo8] = @CodGrupo8, [Nivel"& _ 
                "Plato8] = @NivelPlato8, [Descripcion8] = @Descripcion8, [CodGrupo9] = @CodGrupo9"& _ 
                ", [NivelPlato9] = @NivelPlato9, [Descripcion9] = @Descripcion9, [ModoEnvioCocina"& _ 
                "] = @ModoEnvioCocina, [Obligatorio_Entrar_Todos_Los_Platos] = @Obligatorio_Entra"& _ 
                "r_Todos_Los_Platos WHERE (([Codigo] = @Original_Codigo) AND ([Descripcion] = @Or"& _ 
                "iginal_Descripcion) AND ([MenuDegustacion] = @Original_MenuDegustacion) AND ([Ma"& _ 
                "xPlatosPorPax] = @Original_MaxPlatosPorPax) AND ([CodGrupo1] = @Original_CodGrup"& _ 
                "o1) AND ([NivelPlato1] = @Original_NivelPlato1) AND ([Descripcion1] = @Original_"& _ 
                "Descripcion1) AND ([CodGrupo2] = @Original_CodGrupo2) AND ([NivelPlato2] = @Orig"& _ 
                "inal_NivelPlato2) AND ([Descripcion2] = @Original_Descripcion2) AND ([CodGrupo3]"& _ 
                " = @Original_CodGrupo3) AND ([NivelPlato3] = @Original_NivelPlato3) AND ([Descri"& _ 
                "pcion3] = @Original_Descripcion3) AND ([CodGrupo4] = @Original_CodGrupo4) AND (["& _ 
                "NivelPlato4] = @Original_NivelPlato4) AND ([Descripcion4] = @Original_Descripcio"& _ 
                "n4) AND ([CodGrupo5] = @Original_CodGrupo5) AND ([NivelPlato5] = @Original_Nivel"& _ 
                "Plato5) AND ([Descripcion5] = @Original_Descripcion5) AND ([CodGrupo6] = @Origin"& _ 
                "al_CodGrupo6) AND ([NivelPlato6] = @Original_NivelPlato6) AND ([Descripcion6] = "& _ 
                "@Original_Descripcion6) AND ([CodGrupo7] = @Original_CodGrupo7) AND ([NivelPlato"& _ 
                "7] = @Original_NivelPlato7) AND ([Descripcion7] = @Original_Descripcion7) AND (["& _ 
                "CodGrupo8] = @Original_CodGrupo8) AND ([NivelPlato8] = @Original_NivelPlato8) AN"& _ 
                "D ([Descripcion8] = @Original_Descripcion8) AND ([CodGrupo9] = @Original_CodGrup"& _ 
                "o9) AND ([NivelPlato9] = @Original_NivelPlato9) AND ([Descripcion9] = @Original_"& _ 
                "Descripcion9) AND ([ModoEnvioCocina] = @Original_ModoEnvioCocina) AND ([Obligato"& _ 
                "rio_Entrar_Todos_Los_Platos] = @Original_Obligatorio_Entrar_Todos_Los_Platos));"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Codigo, Descripcion, MenuDegustacion, MaxPlatosPorPax, CodG"& _ 
                "rupo1, NivelPlato1, Descripcion1, CodGrupo2, NivelPlato2, Descripcion2, CodGrupo"& _ 
                "3, NivelPlato3, Descripcion3, CodGrupo4, NivelPlato4, Descripcion4, CodGrupo5, N"& _ 
                "ivelPlato5, Descripcion5, CodGrupo6, NivelPlato6, Descripcion6, CodGrupo7, Nivel"& _ 
                "Plato7, Descripcion7, CodGrupo8, NivelPlato8, Descripcion8, CodGrupo9, NivelPlat"& _ 
                "o9, Descripcion9, ModoEnvioCocina, Obligatorio_Entrar_Todos_Los_Platos FROM Defi"& _ 
                "nicionMenu WHERE (Codigo = @Codigo)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MenuDegustacion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MenuDegustacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MaxPlatosPorPax", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "MaxPlatosPorPax", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodGrupo1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "CodGrupo1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NivelPlato1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "NivelPlato1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodGrupo2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "CodGrupo2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NivelPlato2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "NivelPlato2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodGrupo3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "CodGrupo3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NivelPlato3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "NivelPlato3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodGrupo4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "CodGrupo4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NivelPlato4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "NivelPlato4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodGrupo5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "CodGrupo5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NivelPlato5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "NivelPlato5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion5", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodGrupo6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "CodGrupo6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NivelPlato6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "NivelPlato6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion6", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodGrupo7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "CodGrupo7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NivelPlato7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "NivelPlato7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion7", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodGrupo8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "CodGrupo8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NivelPlato8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "NivelPlato8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion8", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodGrupo9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "CodGrupo9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NivelPlato9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "NivelPlato9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion9", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModoEnvioCocina", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "ModoEnvioCocina", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Obligatorio_Entrar_Todos_Los_Platos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Obligatorio_Entrar_Todos_Los_Platos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MenuDegustacion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MenuDegustacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MaxPlatosPorPax", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "MaxPlatosPorPax", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodGrupo1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "CodGrupo1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NivelPlato1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "NivelPlato1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodGrupo2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "CodGrupo2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NivelPlato2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "NivelPlato2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodGrupo3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "CodGrupo3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NivelPlato3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "NivelPlato3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodGrupo4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "CodGrupo4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NivelPlato4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "NivelPlato4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodGrupo5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "CodGrupo5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NivelPlato5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "NivelPlato5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion5", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodGrupo6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "CodGrupo6", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NivelPlato6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "NivelPlato6", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion6", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion6", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodGrupo7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "CodGrupo7", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NivelPlato7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "NivelPlato7", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion7", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion7", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodGrupo8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "CodGrupo8", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NivelPlato8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "NivelPlato8", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion8", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion8", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodGrupo9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "CodGrupo9", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NivelPlato9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "NivelPlato9", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion9", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion9", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ModoEnvioCocina", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "ModoEnvioCocina", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Obligatorio_Entrar_Todos_Los_Platos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Obligatorio_Entrar_Todos_Los_Platos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT Codigo, Descripcion, MenuDegustacion, MaxPlatosPorPax, CodGrupo1, NivelPl"& _ 
                "ato1, Descripcion1, CodGrupo2, NivelPlato2, Descripcion2, CodGrupo3, NivelPlato3"& _ 
                ", Descripcion3, CodGrupo4, NivelPlato4, Descripcion4, CodGrupo5, NivelPlato5, De"& _ 
                "scripcion5, CodGrupo6, NivelPlato6, Descripcion6, CodGrupo7, NivelPlato7, Descri"& _ 
                "pcion7, CodGrupo8, NivelPlato8, Descripcion8, CodGrupo9, NivelPlato9, Descripcio"& _ 
                "n9, ModoEnvioCocina, Obligatorio_Entrar_Todos_Los_Platos FROM DefinicionMenu"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsDefinicionMenu.DefinicionMenuDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsDefinicionMenu.DefinicionMenuDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsDefinicionMenu.DefinicionMenuDataTable = New DsDefinicionMenu.DefinicionMenuDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsDefinicionMenu.DefinicionMenuDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsDefinicionMenu) As Integer
            Return Me.Adapter.Update(dataSet, "DefinicionMenu")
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
        Public Overloads Overridable Function Delete(ByVal Original_Codigo As Decimal, ByVal Original_Descripcion As String, ByVal Original_MenuDegustacion As Boolean, ByVal Original_MaxPlatosPorPax As Decimal, ByVal Original_CodGrupo1 As Decimal, ByVal Original_NivelPlato1 As Decimal, ByVal Original_Descripcion1 As String, ByVal Original_CodGrupo2 As Decimal, ByVal Original_NivelPlato2 As Decimal, ByVal Original_Descripcion2 As String, ByVal Original_CodGrupo3 As Decimal, ByVal Original_NivelPlato3 As Decimal, ByVal Original_Descripcion3 As String, ByVal Original_CodGrupo4 As Decimal, ByVal Original_NivelPlato4 As Decimal, ByVal Original_Descripcion4 As String, ByVal Original_CodGrupo5 As Decimal, ByVal Original_NivelPlato5 As Decimal, ByVal Original_Descripcion5 As String, ByVal Original_CodGrupo6 As Decimal, ByVal Original_NivelPlato6 As Decimal, ByVal Original_Descripcion6 As String, ByVal Original_CodGrupo7 As Decimal, ByVal Original_NivelPlato7 As Decimal, ByVal Original_Descripcion7 As String, ByVal Original_CodGrupo8 As Decimal, ByVal Original_NivelPlato8 As Decimal, ByVal Original_Descripcion8 As String, ByVal Original_CodGrupo9 As Decimal, ByVal Original_NivelPlato9 As Decimal, ByVal Original_Descripcion9 As String, ByVal Original_ModoEnvioCocina As Decimal, ByVal Original_Obligatorio_Entrar_Todos_Los_Platos As Boolean) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Codigo,Decimal)
            If (Original_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Descripcion,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_MenuDegustacion,Boolean)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_MaxPlatosPorPax,Decimal)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_CodGrupo1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_NivelPlato1,Decimal)
            If (Original_Descripcion1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion1")
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Descripcion1,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_CodGrupo2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_NivelPlato2,Decimal)
            If (Original_Descripcion2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion2")
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Descripcion2,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_CodGrupo3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_NivelPlato3,Decimal)
            If (Original_Descripcion3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion3")
            Else
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Descripcion3,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_CodGrupo4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_NivelPlato4,Decimal)
            If (Original_Descripcion4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion4")
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_Descripcion4,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_CodGrupo5,Decimal)
            Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_NivelPlato5,Decimal)
            If (Original_Descripcion5 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion5")
            Else
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_Descripcion5,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_CodGrupo6,Decimal)
            Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_NivelPlato6,Decimal)
            If (Original_Descripcion6 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion6")
            Else
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_Descripcion6,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_CodGrupo7,Decimal)
            Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Original_NivelPlato7,Decimal)
            If (Original_Descripcion7 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion7")
            Else
                Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_Descripcion7,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(25).Value = CType(Original_CodGrupo8,Decimal)
            Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_NivelPlato8,Decimal)
            If (Original_Descripcion8 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion8")
            Else
                Me.Adapter.DeleteCommand.Parameters(27).Value = CType(Original_Descripcion8,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(28).Value = CType(Original_CodGrupo9,Decimal)
            Me.Adapter.DeleteCommand.Parameters(29).Value = CType(Original_NivelPlato9,Decimal)
            If (Original_Descripcion9 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion9")
            Else
                Me.Adapter.DeleteCommand.Parameters(30).Value = CType(Original_Descripcion9,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(31).Value = CType(Original_ModoEnvioCocina,Decimal)
            Me.Adapter.DeleteCommand.Parameters(32).Value = CType(Original_Obligatorio_Entrar_Todos_Los_Platos,Boolean)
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
        Public Overloads Overridable Function Insert(ByVal Codigo As Decimal, ByVal Descripcion As String, ByVal MenuDegustacion As Boolean, ByVal MaxPlatosPorPax As Decimal, ByVal CodGrupo1 As Decimal, ByVal NivelPlato1 As Decimal, ByVal Descripcion1 As String, ByVal CodGrupo2 As Decimal, ByVal NivelPlato2 As Decimal, ByVal Descripcion2 As String, ByVal CodGrupo3 As Decimal, ByVal NivelPlato3 As Decimal, ByVal Descripcion3 As String, ByVal CodGrupo4 As Decimal, ByVal NivelPlato4 As Decimal, ByVal Descripcion4 As String, ByVal CodGrupo5 As Decimal, ByVal NivelPlato5 As Decimal, ByVal Descripcion5 As String, ByVal CodGrupo6 As Decimal, ByVal NivelPlato6 As Decimal, ByVal Descripcion6 As String, ByVal CodGrupo7 As Decimal, ByVal NivelPlato7 As Decimal, ByVal Descripcion7 As String, ByVal CodGrupo8 As Decimal, ByVal NivelPlato8 As Decimal, ByVal Descripcion8 As String, ByVal CodGrupo9 As Decimal, ByVal NivelPlato9 As Decimal, ByVal Descripcion9 As String, ByVal ModoEnvioCocina As Decimal, ByVal Obligatorio_Entrar_Todos_Los_Platos As Boolean) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Codigo,Decimal)
            If (Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Descripcion,String)
            End If
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(MenuDegustacion,Boolean)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(MaxPlatosPorPax,Decimal)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(CodGrupo1,Decimal)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(NivelPlato1,Decimal)
            If (Descripcion1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion1")
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(Descripcion1,String)
            End If
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(CodGrupo2,Decimal)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(NivelPlato2,Decimal)
            If (Descripcion2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion2")
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(Descripcion2,String)
            End If
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(CodGrupo3,Decimal)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(NivelPlato3,Decimal)
            If (Descripcion3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion3")
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(Descripcion3,String)
            End If
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(CodGrupo4,Decimal)
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(NivelPlato4,Decimal)
            If (Descripcion4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion4")
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(Descripcion4,String)
            End If
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(CodGrupo5,Decimal)
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(NivelPlato5,Decimal)
            If (Descripcion5 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion5")
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(Descripcion5,String)
            End If
            Me.Adapter.InsertCommand.Parameters(19).Value = CType(CodGrupo6,Decimal)
            Me.Adapter.InsertCommand.Parameters(20).Value = CType(NivelPlato6,Decimal)
            If (Descripcion6 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion6")
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(Descripcion6,String)
            End If
            Me.Adapter.InsertCommand.Parameters(22).Value = CType(CodGrupo7,Decimal)
            Me.Adapter.InsertCommand.Parameters(23).Value = CType(NivelPlato7,Decimal)
            If (Descripcion7 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion7")
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(Descripcion7,String)
            End If
            Me.Adapter.InsertCommand.Parameters(25).Value = CType(CodGrupo8,Decimal)
            Me.Adapter.InsertCommand.Parameters(26).Value = CType(NivelPlato8,Decimal)
            If (Descripcion8 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion8")
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(Descripcion8,String)
            End If
            Me.Adapter.InsertCommand.Parameters(28).Value = CType(CodGrupo9,Decimal)
            Me.Adapter.InsertCommand.Parameters(29).Value = CType(NivelPlato9,Decimal)
            If (Descripcion9 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion9")
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(Descripcion9,String)
            End If
            Me.Adapter.InsertCommand.Parameters(31).Value = CType(ModoEnvioCocina,Decimal)
            Me.Adapter.InsertCommand.Parameters(32).Value = CType(Obligatorio_Entrar_Todos_Los_Platos,Boolean)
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
        Public Overloads Overridable Function Update(ByVal Codigo As Decimal, ByVal Descripcion As String, ByVal MenuDegustacion As Boolean, ByVal MaxPlatosPorPax As Decimal, ByVal CodGrupo1 As Decimal, ByVal NivelPlato1 As Decimal, ByVal Descripcion1 As String, ByVal CodGrupo2 As Decimal, ByVal NivelPlato2 As Decimal, ByVal Descripcion2 As String, ByVal CodGrupo3 As Decimal, ByVal NivelPlato3 As Decimal, ByVal Descripcion3 As String, ByVal CodGrupo4 As Decimal, ByVal NivelPlato4 As Decimal, ByVal Descripcion4 As String, ByVal CodGrupo5 As Decimal, ByVal NivelPlato5 As Decimal, ByVal Descripcion5 As String, ByVal CodGrupo6 As Decimal, ByVal NivelPlato6 As Decimal, ByVal Descripcion6 As String, ByVal CodGrupo7 As Decimal, ByVal NivelPlato7 As Decimal, ByVal Descripcion7 As String, ByVal CodGrupo8 As Decimal, ByVal NivelPlato8 As Decimal, ByVal Descripcion8 As String, ByVal CodGrupo9 As Decimal, ByVal NivelPlato9 As Decimal, ByVal Descripcion9 As String, ByVal ModoEnvioCocina As Decimal, ByVal Obligatorio_Entrar_Todos_Los_Platos As Boolean, ByVal Original_Codigo As Decimal, ByVal Original_Descripcion As String, ByVal Original_MenuDegustacion As Boolean, ByVal Original_MaxPlatosPorPax As Decimal, ByVal Original_CodGrupo1 As Decimal, ByVal Original_NivelPlato1 As Decimal, ByVal Original_Descripcion1 As String, ByVal Original_CodGrupo2 As Decimal, ByVal Original_NivelPlato2 As Decimal, ByVal Original_Descripcion2 As String, ByVal Original_CodGrupo3 As Decimal, ByVal Original_NivelPlato3 As Decimal, ByVal Original_Descripcion3 As String, ByVal Original_CodGrupo4 As Decimal, ByVal Original_NivelPlato4 As Decimal, ByVal Original_Descripcion4 As String, ByVal Original_CodGrupo5 As Decimal, ByVal Original_NivelPlato5 As Decimal, ByVal Original_Descripcion5 As String, ByVal Original_CodGrupo6 As Decimal, ByVal Original_NivelPlato6 As Decimal, ByVal Original_Descripcion6 As String, ByVal Original_CodGrupo7 As Decimal, ByVal Original_NivelPlato7 As Decimal, ByVal Original_Descripcion7 As String, ByVal Original_CodGrupo8 As Decimal, ByVal Original_NivelPlato8 As Decimal, ByVal Original_Descripcion8 As String, ByVal Original_CodGrupo9 As Decimal, ByVal Original_NivelPlato9 As Decimal, ByVal Original_Descripcion9 As String, ByVal Original_ModoEnvioCocina As Decimal, ByVal Original_Obligatorio_Entrar_Todos_Los_Platos As Boolean) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Codigo,Decimal)
            If (Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Descripcion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(MenuDegustacion,Boolean)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(MaxPlatosPorPax,Decimal)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(CodGrupo1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(NivelPlato1,Decimal)
            If (Descripcion1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion1")
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Descripcion1,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(CodGrupo2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(NivelPlato2,Decimal)
            If (Descripcion2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion2")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Descripcion2,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(CodGrupo3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(NivelPlato3,Decimal)
            If (Descripcion3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion3")
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Descripcion3,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(CodGrupo4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(NivelPlato4,Decimal)
            If (Descripcion4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion4")
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Descripcion4,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(CodGrupo5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(NivelPlato5,Decimal)
            If (Descripcion5 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion5")
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Descripcion5,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(CodGrupo6,Decimal)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(NivelPlato6,Decimal)
            If (Descripcion6 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion6")
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Descripcion6,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(CodGrupo7,Decimal)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(NivelPlato7,Decimal)
            If (Descripcion7 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion7")
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Descripcion7,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(CodGrupo8,Decimal)
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(NivelPlato8,Decimal)
            If (Descripcion8 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion8")
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Descripcion8,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(CodGrupo9,Decimal)
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(NivelPlato9,Decimal)
            If (Descripcion9 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion9")
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Descripcion9,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(ModoEnvioCocina,Decimal)
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Obligatorio_Entrar_Todos_Los_Platos,Boolean)
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Original_Codigo,Decimal)
            If (Original_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Original_Descripcion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Original_MenuDegustacion,Boolean)
            Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Original_MaxPlatosPorPax,Decimal)
            Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Original_CodGrupo1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Original_NivelPlato1,Decimal)
            If (Original_Descripcion1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion1")
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Original_Descripcion1,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Original_CodGrupo2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Original_NivelPlato2,Decimal)
            If (Original_Descripcion2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion2")
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Original_Descripcion2,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Original_CodGrupo3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Original_NivelPlato3,Decimal)
            If (Original_Descripcion3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion3")
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Original_Descripcion3,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Original_CodGrupo4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Original_NivelPlato4,Decimal)
            If (Original_Descripcion4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion4")
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Original_Descripcion4,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Original_CodGrupo5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Original_NivelPlato5,Decimal)
            If (Original_Descripcion5 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion5")
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(Original_Descripcion5,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Original_CodGrupo6,Decimal)
            Me.Adapter.UpdateCommand.Parameters(53).Value = CType(Original_NivelPlato6,Decimal)
            If (Original_Descripcion6 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion6")
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Original_Descripcion6,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(55).Value = CType(Original_CodGrupo7,Decimal)
            Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Original_NivelPlato7,Decimal)
            If (Original_Descripcion7 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion7")
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(Original_Descripcion7,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Original_CodGrupo8,Decimal)
            Me.Adapter.UpdateCommand.Parameters(59).Value = CType(Original_NivelPlato8,Decimal)
            If (Original_Descripcion8 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion8")
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Original_Descripcion8,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(61).Value = CType(Original_CodGrupo9,Decimal)
            Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Original_NivelPlato9,Decimal)
            If (Original_Descripcion9 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion9")
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(Original_Descripcion9,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Original_ModoEnvioCocina,Decimal)
            Me.Adapter.UpdateCommand.Parameters(65).Value = CType(Original_Obligatorio_Entrar_Todos_Los_Platos,Boolean)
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
        Public Overloads Overridable Function Update(ByVal Descripcion As String, ByVal MenuDegustacion As Boolean, ByVal MaxPlatosPorPax As Decimal, ByVal CodGrupo1 As Decimal, ByVal NivelPlato1 As Decimal, ByVal Descripcion1 As String, ByVal CodGrupo2 As Decimal, ByVal NivelPlato2 As Decimal, ByVal Descripcion2 As String, ByVal CodGrupo3 As Decimal, ByVal NivelPlato3 As Decimal, ByVal Descripcion3 As String, ByVal CodGrupo4 As Decimal, ByVal NivelPlato4 As Decimal, ByVal Descripcion4 As String, ByVal CodGrupo5 As Decimal, ByVal NivelPlato5 As Decimal, ByVal Descripcion5 As String, ByVal CodGrupo6 As Decimal, ByVal NivelPlato6 As Decimal, ByVal Descripcion6 As String, ByVal CodGrupo7 As Decimal, ByVal NivelPlato7 As Decimal, ByVal Descripcion7 As String, ByVal CodGrupo8 As Decimal, ByVal NivelPlato8 As Decimal, ByVal Descripcion8 As String, ByVal CodGrupo9 As Decimal, ByVal NivelPlato9 As Decimal, ByVal Descripcion9 As String, ByVal ModoEnvioCocina As Decimal, ByVal Obligatorio_Entrar_Todos_Los_Platos As Boolean, ByVal Original_Codigo As Decimal, ByVal Original_Descripcion As String, ByVal Original_MenuDegustacion As Boolean, ByVal Original_MaxPlatosPorPax As Decimal, ByVal Original_CodGrupo1 As Decimal, ByVal Original_NivelPlato1 As Decimal, ByVal Original_Descripcion1 As String, ByVal Original_CodGrupo2 As Decimal, ByVal Original_NivelPlato2 As Decimal, ByVal Original_Descripcion2 As String, ByVal Original_CodGrupo3 As Decimal, ByVal Original_NivelPlato3 As Decimal, ByVal Original_Descripcion3 As String, ByVal Original_CodGrupo4 As Decimal, ByVal Original_NivelPlato4 As Decimal, ByVal Original_Descripcion4 As String, ByVal Original_CodGrupo5 As Decimal, ByVal Original_NivelPlato5 As Decimal, ByVal Original_Descripcion5 As String, ByVal Original_CodGrupo6 As Decimal, ByVal Original_NivelPlato6 As Decimal, ByVal Original_Descripcion6 As String, ByVal Original_CodGrupo7 As Decimal, ByVal Original_NivelPlato7 As Decimal, ByVal Original_Descripcion7 As String, ByVal Original_CodGrupo8 As Decimal, ByVal Original_NivelPlato8 As Decimal, ByVal Original_Descripcion8 As String, ByVal Original_CodGrupo9 As Decimal, ByVal Original_NivelPlato9 As Decimal, ByVal Original_Descripcion9 As String, ByVal Original_ModoEnvioCocina As Decimal, ByVal Original_Obligatorio_Entrar_Todos_Los_Platos As Boolean) As Integer
            Return Me.Update(Original_Codigo, Descripcion, MenuDegustacion, MaxPlatosPorPax, CodGrupo1, NivelPlato1, Descripcion1, CodGrupo2, NivelPlato2, Descripcion2, CodGrupo3, NivelPlato3, Descripcion3, CodGrupo4, NivelPlato4, Descripcion4, CodGrupo5, NivelPlato5, Descripcion5, CodGrupo6, NivelPlato6, Descripcion6, CodGrupo7, NivelPlato7, Descripcion7, CodGrupo8, NivelPlato8, Descripcion8, CodGrupo9, NivelPlato9, Descripcion9, ModoEnvioCocina, Obligatorio_Entrar_Todos_Los_Platos, Original_Codigo, Original_Descripcion, Original_MenuDegustacion, Original_MaxPlatosPorPax, Original_CodGrupo1, Original_NivelPlato1, Original_Descripcion1, Original_CodGrupo2, Original_NivelPlato2, Original_Descripcion2, Original_CodGrupo3, Original_NivelPlato3, Original_Descripcion3, Original_CodGrupo4, Original_NivelPlato4, Original_Descripcion4, Original_CodGrupo5, Original_NivelPlato5, Original_Descripcion5, Original_CodGrupo6, Original_NivelPlato6, Original_Descripcion6, Original_CodGrupo7, Original_NivelPlato7, Original_Descripcion7, Original_CodGrupo8, Original_NivelPlato8, Original_Descripcion8, Original_CodGrupo9, Original_NivelPlato9, Original_Descripcion9, Original_ModoEnvioCocina, Original_Obligatorio_Entrar_Todos_Los_Platos)
        End Function
    End Class
    
End Namespace
