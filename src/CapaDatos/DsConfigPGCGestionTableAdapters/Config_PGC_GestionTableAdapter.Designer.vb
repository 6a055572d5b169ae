Option Strict Off
Option Explicit On

Namespace DsConfigPGCGestionTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Config_PGC_GestionTableAdapter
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
            tableMapping.DataSetTable = "Config_PGC_Gestion"
            tableMapping.ColumnMappings.Add("Serie", "Serie")
            tableMapping.ColumnMappings.Add("Cta_Ventas", "Cta_Ventas")
            tableMapping.ColumnMappings.Add("Cta_Retencion_Fiscal", "Cta_Retencion_Fiscal")
            tableMapping.ColumnMappings.Add("Cta_Retencion_Comercial", "Cta_Retencion_Comercial")
            tableMapping.ColumnMappings.Add("Serie_Contaplus", "Serie_Contaplus")
            tableMapping.ColumnMappings.Add("Cod_Departamento", "Cod_Departamento")
            tableMapping.ColumnMappings.Add("Proyecto", "Proyecto")
            tableMapping.ColumnMappings.Add("AplicarCtaPorArticulo", "AplicarCtaPorArticulo")
            tableMapping.ColumnMappings.Add("CodigoEmpresa", "CodigoEmpresa")
            tableMapping.ColumnMappings.Add("CodigoCanal", "CodigoCanal")
            tableMapping.ColumnMappings.Add("IdDelegacion", "IdDelegacion")
            tableMapping.ColumnMappings.Add("CodigoProyecto", "CodigoProyecto")
            tableMapping.ColumnMappings.Add("CodigoDepartamento", "CodigoDepartamento")
            tableMapping.ColumnMappings.Add("CodigoSeccion", "CodigoSeccion")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [Config_PGC_Gestion] WHERE (([Serie] = @Original_Serie) AND ([Cta_Ve"& _ 
                "ntas] = @Original_Cta_Ventas) AND ([Cta_Retencion_Fiscal] = @Original_Cta_Reten"& _ 
                "cion_Fiscal) AND ([Cta_Retencion_Comercial] = @Original_Cta_Retencion_Comercial"& _ 
                ") AND ([Serie_Contaplus] = @Original_Serie_Contaplus) AND ([Cod_Departamento] ="& _ 
                " @Original_Cod_Departamento) AND ([Proyecto] = @Original_Proyecto) AND ([Aplicar"& _ 
                "CtaPorArticulo] = @Original_AplicarCtaPorArticulo) AND ([CodigoEmpresa] = @Origi"& _ 
                "nal_CodigoEmpresa) AND ([CodigoCanal] = @Original_CodigoCanal) AND ([IdDelegacio"& _ 
                "n] = @Original_IdDelegacion) AND ([CodigoProyecto] = @Original_CodigoProyecto) A"& _ 
                "ND ([CodigoDepartamento] = @Original_CodigoDepartamento) AND ([CodigoSeccion] = "& _ 
                "@Original_CodigoSeccion))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Serie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cta_Ventas", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cta_Ventas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cta_Retencion_Fiscal", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cta_Retencion_Fiscal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cta_Retencion_Comercial", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cta_Retencion_Comercial", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Serie_Contaplus", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie_Contaplus", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cod_Departamento", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cod_Departamento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Proyecto", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Proyecto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AplicarCtaPorArticulo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AplicarCtaPorArticulo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodigoEmpresa", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 0, "CodigoEmpresa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodigoCanal", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodigoCanal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IdDelegacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IdDelegacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodigoProyecto", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodigoProyecto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodigoDepartamento", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodigoDepartamento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodigoSeccion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodigoSeccion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [Config_PGC_Gestion] ([Serie], [Cta_Ventas], [Cta_Retencion_Fiscal], "& _ 
                "[Cta_Retencion_Comercial], [Serie_Contaplus], [Cod_Departamento], [Proyecto], [A"& _ 
                "plicarCtaPorArticulo], [CodigoEmpresa], [CodigoCanal], [IdDelegacion], [CodigoPr"& _ 
                "oyecto], [CodigoDepartamento], [CodigoSeccion]) VALUES (@Serie, @Cta_Ventas, @Ct"& _ 
                "a_Retencion_Fiscal, @Cta_Retencion_Comercial, @Serie_Contaplus, @Cod_Departament"& _ 
                "o, @Proyecto, @AplicarCtaPorArticulo, @CodigoEmpresa, @CodigoCanal, @IdDelegacio"& _ 
                "n, @CodigoProyecto, @CodigoDepartamento, @CodigoSeccion);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Serie, Cta_Ventas, Cta_Retencio"& _ 
                "n_Fiscal, Cta_Retencion_Comercial, Serie_Contaplus, Cod_Departamento, Proyecto,"& _ 
                " AplicarCtaPorArticulo, CodigoEmpresa, CodigoCanal, IdDelegacion, CodigoProyecto"& _ 
                ", CodigoDepartamento, CodigoSeccion FROM Config_PGC_Gestion WHERE (Serie = @Seri"& _ 
                "e)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Serie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cta_Ventas", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cta_Ventas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cta_Retencion_Fiscal", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cta_Retencion_Fiscal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cta_Retencion_Comercial", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cta_Retencion_Comercial", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Serie_Contaplus", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie_Contaplus", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cod_Departamento", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cod_Departamento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Proyecto", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Proyecto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AplicarCtaPorArticulo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AplicarCtaPorArticulo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodigoEmpresa", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 0, "CodigoEmpresa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodigoCanal", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodigoCanal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IdDelegacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IdDelegacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodigoProyecto", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodigoProyecto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodigoDepartamento", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodigoDepartamento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodigoSeccion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodigoSeccion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [Config_PGC_Gestion] SET [Serie] = @Serie, [Cta_Ventas] = @Cta_Ventas, [Ct"& _ 
                "a_Retencion_Fiscal] = @Cta_Retencion_Fiscal, [Cta_Retencion_Comercial] = @Cta_Re"& _ 
                "tencion_Comercial, [Serie_Contaplus] = @Serie_Contaplus, [Cod_Departamento] = @C"& _ 
                "od_Departamento, [Proyecto] = @Proyecto, [AplicarCtaPorArticulo] = @AplicarCtaPo"& _ 
                "rArticulo, [CodigoEmpresa] = @CodigoEmpresa, [CodigoCanal] = @CodigoCanal, [IdDel"& _ 
                "egacion] = @IdDelegacion, [CodigoProyecto] = @CodigoProyecto, [CodigoDepartament"& _ 
                "o] = @CodigoDepartamento, [CodigoSeccion] = @CodigoSeccion WHERE (([Serie] = @Or"& _ 
                "iginal_Serie) AND ([Cta_Ventas] = @Original_Cta_Ventas) AND ([Cta_Retencion_Fisc"& _ 
                "al] = @Original_Cta_Retencion_Fiscal) AND ([Cta_Retencion_Comercial] = @Original"& _ 
                "_Cta_Retencion_Comercial) AND ([Serie_Contaplus] = @Original_Serie_Contaplus) AN"& _ 
                "D ([Cod_Departamento] = @Original_Cod_Departamento) AND ([Proyecto] = @Original_"& _ 
                "Proyecto) AND ([AplicarCtaPorArticulo] = @Original_AplicarCtaPorArticulo) AND (["& _ 
                "CodigoEmpresa] = @Original_CodigoEmpresa) AND ([CodigoCanal] = @Original_CodigoC"& _ 
                "anal) AND ([IdDelegacion] = @Original_IdDelegacion) AND ([CodigoProyecto] = @Ori"& _ 
                "ginal_CodigoProyecto) AND ([CodigoDepartamento] = @Original_CodigoDepartamento) "& _ 
                "AND ([CodigoSeccion] = @Original_CodigoSeccion));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Serie, Cta_Ventas, Cta_Retencion_Fiscal"& _ 
                ", Cta_Retencion_Comercial, Serie_Contaplus, Cod_Departamento, Proyecto, AplicarC"& _ 
                "taPorArticulo, CodigoEmpresa, CodigoCanal, IdDelegacion, CodigoProyecto, CodigoDe"& _ 
                "partamento, CodigoSeccion FROM Config_PGC_Gestion WHERE (Serie = @Serie)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Serie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cta_Ventas", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cta_Ventas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cta_Retencion_Fiscal", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cta_Retencion_Fiscal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cta_Retencion_Comercial", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cta_Retencion_Comercial", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Serie_Contaplus", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie_Contaplus", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cod_Departamento", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cod_Departamento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Proyecto", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Proyecto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AplicarCtaPorArticulo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AplicarCtaPorArticulo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodigoEmpresa", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 0, "CodigoEmpresa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodigoCanal", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodigoCanal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IdDelegacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IdDelegacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodigoProyecto", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodigoProyecto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodigoDepartamento", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodigoDepartamento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodigoSeccion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodigoSeccion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Serie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cta_Ventas", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cta_Ventas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cta_Retencion_Fiscal", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cta_Retencion_Fiscal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cta_Retencion_Comercial", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cta_Retencion_Comercial", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Serie_Contaplus", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie_Contaplus", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cod_Departamento", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cod_Departamento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Proyecto", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Proyecto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AplicarCtaPorArticulo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AplicarCtaPorArticulo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodigoEmpresa", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 0, "CodigoEmpresa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodigoCanal", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodigoCanal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IdDelegacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IdDelegacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodigoProyecto", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodigoProyecto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodigoDepartamento", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodigoDepartamento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodigoSeccion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodigoSeccion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT        Serie, Cta_Ventas, Cta_Retencion_Fiscal, Cta_Retencion_Comercial," & _ 
                " Serie_Contaplus, Cod_Departamento, Proyecto, AplicarCtaPorArticulo, CodigoEmpr"& _ 
                "esa, CodigoCanal, IdDelegacion, CodigoProyecto, CodigoDepartamento, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        "& _ 
                " CodigoSeccion"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            Config_PGC_Gestion"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsConfigPGCGestion.Config_PGC_GestionDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsConfigPGCGestion.Config_PGC_GestionDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsConfigPGCGestion.Config_PGC_GestionDataTable = New DsConfigPGCGestion.Config_PGC_GestionDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsConfigPGCGestion.Config_PGC_GestionDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsConfigPGCGestion) As Integer
            Return Me.Adapter.Update(dataSet, "Config_PGC_Gestion")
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
        Public Overloads Overridable Function Delete(ByVal Original_Serie As String, ByVal Original_Cta_Ventas As String, ByVal Original_Cta_Retencion_Fiscal As String, ByVal Original_Cta_Retencion_Comercial As String, ByVal Original_Serie_Contaplus As String, ByVal Original_Cod_Departamento As String, ByVal Original_Proyecto As String, ByVal Original_AplicarCtaPorArticulo As Boolean, ByVal Original_CodigoEmpresa As Decimal, ByVal Original_CodigoCanal As String, ByVal Original_IdDelegacion As String, ByVal Original_CodigoProyecto As String, ByVal Original_CodigoDepartamento As String, ByVal Original_CodigoSeccion As String) As Integer
            If (Original_Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Serie")
            Else
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Serie,String)
            End If
            If (Original_Cta_Ventas Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Cta_Ventas")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Cta_Ventas,String)
            End If
            If (Original_Cta_Retencion_Fiscal Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Cta_Retencion_Fiscal")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Cta_Retencion_Fiscal,String)
            End If
            If (Original_Cta_Retencion_Comercial Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Cta_Retencion_Comercial")
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Cta_Retencion_Comercial,String)
            End If
            If (Original_Serie_Contaplus Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Serie_Contaplus")
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Serie_Contaplus,String)
            End If
            If (Original_Cod_Departamento Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Cod_Departamento")
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Cod_Departamento,String)
            End If
            If (Original_Proyecto Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Proyecto")
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Proyecto,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_AplicarCtaPorArticulo,Boolean)
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_CodigoEmpresa,Decimal)
            If (Original_CodigoCanal Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CodigoCanal")
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_CodigoCanal,String)
            End If
            If (Original_IdDelegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_IdDelegacion")
            Else
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_IdDelegacion,String)
            End If
            If (Original_CodigoProyecto Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CodigoProyecto")
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_CodigoProyecto,String)
            End If
            If (Original_CodigoDepartamento Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CodigoDepartamento")
            Else
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_CodigoDepartamento,String)
            End If
            If (Original_CodigoSeccion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CodigoSeccion")
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_CodigoSeccion,String)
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
        Public Overloads Overridable Function Insert(ByVal Serie As String, ByVal Cta_Ventas As String, ByVal Cta_Retencion_Fiscal As String, ByVal Cta_Retencion_Comercial As String, ByVal Serie_Contaplus As String, ByVal Cod_Departamento As String, ByVal Proyecto As String, ByVal AplicarCtaPorArticulo As Boolean, ByVal CodigoEmpresa As Decimal, ByVal CodigoCanal As String, ByVal IdDelegacion As String, ByVal CodigoProyecto As String, ByVal CodigoDepartamento As String, ByVal CodigoSeccion As String) As Integer
            If (Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Serie")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(Serie,String)
            End If
            If (Cta_Ventas Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Cta_Ventas")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Cta_Ventas,String)
            End If
            If (Cta_Retencion_Fiscal Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Cta_Retencion_Fiscal")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Cta_Retencion_Fiscal,String)
            End If
            If (Cta_Retencion_Comercial Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Cta_Retencion_Comercial")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Cta_Retencion_Comercial,String)
            End If
            If (Serie_Contaplus Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Serie_Contaplus")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Serie_Contaplus,String)
            End If
            If (Cod_Departamento Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Cod_Departamento")
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Cod_Departamento,String)
            End If
            If (Proyecto Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Proyecto")
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(Proyecto,String)
            End If
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(AplicarCtaPorArticulo,Boolean)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(CodigoEmpresa,Decimal)
            If (CodigoCanal Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CodigoCanal")
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(CodigoCanal,String)
            End If
            If (IdDelegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IdDelegacion")
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(IdDelegacion,String)
            End If
            If (CodigoProyecto Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CodigoProyecto")
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(CodigoProyecto,String)
            End If
            If (CodigoDepartamento Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CodigoDepartamento")
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(CodigoDepartamento,String)
            End If
            If (CodigoSeccion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CodigoSeccion")
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(CodigoSeccion,String)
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
        Public Overloads Overridable Function Update(ByVal Serie As String, ByVal Cta_Ventas As String, ByVal Cta_Retencion_Fiscal As String, ByVal Cta_Retencion_Comercial As String, ByVal Serie_Contaplus As String, ByVal Cod_Departamento As String, ByVal Proyecto As String, ByVal AplicarCtaPorArticulo As Boolean, ByVal CodigoEmpresa As Decimal, ByVal CodigoCanal As String, ByVal IdDelegacion As String, ByVal CodigoProyecto As String, ByVal CodigoDepartamento As String, ByVal CodigoSeccion As String, ByVal Original_Serie As String, ByVal Original_Cta_Ventas As String, ByVal Original_Cta_Retencion_Fiscal As String, ByVal Original_Cta_Retencion_Comercial As String, ByVal Original_Serie_Contaplus As String, ByVal Original_Cod_Departamento As String, ByVal Original_Proyecto As String, ByVal Original_AplicarCtaPorArticulo As Boolean, ByVal Original_CodigoEmpresa As Decimal, ByVal Original_CodigoCanal As String, ByVal Original_IdDelegacion As String, ByVal Original_CodigoProyecto As String, ByVal Original_CodigoDepartamento As String, ByVal Original_CodigoSeccion As String) As Integer
            If (Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Serie")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Serie,String)
            End If
            If (Cta_Ventas Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Cta_Ventas")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Cta_Ventas,String)
            End If
            If (Cta_Retencion_Fiscal Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Cta_Retencion_Fiscal")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Cta_Retencion_Fiscal,String)
            End If
            If (Cta_Retencion_Comercial Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Cta_Retencion_Comercial")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Cta_Retencion_Comercial,String)
            End If
            If (Serie_Contaplus Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Serie_Contaplus")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Serie_Contaplus,String)
            End If
            If (Cod_Departamento Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Cod_Departamento")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Cod_Departamento,String)
            End If
            If (Proyecto Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Proyecto")
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Proyecto,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(AplicarCtaPorArticulo,Boolean)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(CodigoEmpresa,Decimal)
            If (CodigoCanal Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CodigoCanal")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(CodigoCanal,String)
            End If
            If (IdDelegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IdDelegacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(IdDelegacion,String)
            End If
            If (CodigoProyecto Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CodigoProyecto")
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(CodigoProyecto,String)
            End If
            If (CodigoDepartamento Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CodigoDepartamento")
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(CodigoDepartamento,String)
            End If
            If (CodigoSeccion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CodigoSeccion")
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(CodigoSeccion,String)
            End If
            If (Original_Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Serie")
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_Serie,String)
            End If
            If (Original_Cta_Ventas Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Cta_Ventas")
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_Cta_Ventas,String)
            End If
            If (Original_Cta_Retencion_Fiscal Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Cta_Retencion_Fiscal")
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_Cta_Retencion_Fiscal,String)
            End If
            If (Original_Cta_Retencion_Comercial Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Cta_Retencion_Comercial")
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_Cta_Retencion_Comercial,String)
            End If
            If (Original_Serie_Contaplus Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Serie_Contaplus")
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_Serie_Contaplus,String)
            End If
            If (Original_Cod_Departamento Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Cod_Departamento")
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_Cod_Departamento,String)
            End If
            If (Original_Proyecto Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Proyecto")
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_Proyecto,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_AplicarCtaPorArticulo,Boolean)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_CodigoEmpresa,Decimal)
            If (Original_CodigoCanal Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CodigoCanal")
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_CodigoCanal,String)
            End If
            If (Original_IdDelegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_IdDelegacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_IdDelegacion,String)
            End If
            If (Original_CodigoProyecto Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CodigoProyecto")
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_CodigoProyecto,String)
            End If
            If (Original_CodigoDepartamento Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CodigoDepartamento")
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_CodigoDepartamento,String)
            End If
            If (Original_CodigoSeccion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CodigoSeccion")
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_CodigoSeccion,String)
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
        Public Overloads Overridable Function Update(ByVal Cta_Ventas As String, ByVal Cta_Retencion_Fiscal As String, ByVal Cta_Retencion_Comercial As String, ByVal Serie_Contaplus As String, ByVal Cod_Departamento As String, ByVal Proyecto As String, ByVal AplicarCtaPorArticulo As Boolean, ByVal CodigoEmpresa As Decimal, ByVal CodigoCanal As String, ByVal IdDelegacion As String, ByVal CodigoProyecto As String, ByVal CodigoDepartamento As String, ByVal CodigoSeccion As String, ByVal Original_Serie As String, ByVal Original_Cta_Ventas As String, ByVal Original_Cta_Retencion_Fiscal As String, ByVal Original_Cta_Retencion_Comercial As String, ByVal Original_Serie_Contaplus As String, ByVal Original_Cod_Departamento As String, ByVal Original_Proyecto As String, ByVal Original_AplicarCtaPorArticulo As Boolean, ByVal Original_CodigoEmpresa As Decimal, ByVal Original_CodigoCanal As String, ByVal Original_IdDelegacion As String, ByVal Original_CodigoProyecto As String, ByVal Original_CodigoDepartamento As String, ByVal Original_CodigoSeccion As String) As Integer
            Return Me.Update(Original_Serie, Cta_Ventas, Cta_Retencion_Fiscal, Cta_Retencion_Comercial, Serie_Contaplus, Cod_Departamento, Proyecto, AplicarCtaPorArticulo, CodigoEmpresa, CodigoCanal, IdDelegacion, CodigoProyecto, CodigoDepartamento, CodigoSeccion, Original_Serie, Original_Cta_Ventas, Original_Cta_Retencion_Fiscal, Original_Cta_Retencion_Comercial, Original_Serie_Contaplus, Original_Cod_Departamento, Original_Proyecto, Original_AplicarCtaPorArticulo, Original_CodigoEmpresa, Original_CodigoCanal, Original_IdDelegacion, Original_CodigoProyecto, Original_CodigoDepartamento, Original_CodigoSeccion)
        End Function
    End Class
    
End Namespace
