Option Strict Off
Option Explicit On

Namespace DsPlantillaTACTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class PlantillaTACTableAdapter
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
            tableMapping.DataSetTable = "PlantillaTAC"
            tableMapping.ColumnMappings.Add("Codigo", "Codigo")
            tableMapping.ColumnMappings.Add("Descripcion", "Descripcion")
            tableMapping.ColumnMappings.Add("Tipo", "Tipo")
            tableMapping.ColumnMappings.Add("Ruta", "Ruta")
            tableMapping.ColumnMappings.Add("Compras", "Compras")
            tableMapping.ColumnMappings.Add("Pedidos", "Pedidos")
            tableMapping.ColumnMappings.Add("Inventarios", "Inventarios")
            tableMapping.ColumnMappings.Add("Stock", "Stock")
            tableMapping.ColumnMappings.Add("ControlP", "ControlP")
            tableMapping.ColumnMappings.Add("Mensaje", "Mensaje")
            tableMapping.ColumnMappings.Add("ComStock", "ComStock")
            tableMapping.ColumnMappings.Add("Regularizaciones", "Regularizaciones")
            tableMapping.ColumnMappings.Add("Traspasos", "Traspasos")
            tableMapping.ColumnMappings.Add("PedidosCompra", "PedidosCompra")
            tableMapping.ColumnMappings.Add("FacturasCompra", "FacturasCompra")
            tableMapping.ColumnMappings.Add("Fabricacion", "Fabricacion")
            tableMapping.ColumnMappings.Add("AcumularNoEnviados", "AcumularNoEnviados")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [PlantillaTAC] WHERE (([Codigo] = @Original_Codigo) AND ([Descripcio"& _ 
                "n] = @Original_Descripcion) AND ([Tipo] = @Original_Tipo) AND ([Ruta] = @Origina"& _ 
                "l_Ruta) AND ([Compras] = @Original_Compras) AND ([Inventarios] = @Original_Invent"& _ 
                "arios) AND ([Pedidos] = @Original_Pedidos) AND ([Stock] = @Original_Stock) AND ("& _ 
                "[ControlP] = @Original_ControlP) AND ([Mensaje] = @Original_Mensaje) AND ([ComSt"& _ 
                "ock] = @Original_ComStock) AND ([Fabricacion] = @Original_Fabricacion) AND ([Fact"& _ 
                "urasCompra] = @Original_FacturasCompra) AND ([PedidosCompra] = @Original_PedidosC"& _ 
                "ompra) AND ([Regularizaciones] = @Original_Regularizaciones) AND ([Traspasos] = @"& _ 
                "Original_Traspasos) AND ([AcumularNoEnviados] = @Original_AcumularNoEnviados))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ruta", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Compras", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Compras", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Inventarios", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Inventarios", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pedidos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pedidos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Stock", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Stock", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ControlP", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ControlP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Mensaje", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Mensaje", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ComStock", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ComStock", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fabricacion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fabricacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FacturasCompra", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FacturasCompra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PedidosCompra", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PedidosCompra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Regularizaciones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Regularizaciones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Traspasos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Traspasos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AcumularNoEnviados", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcumularNoEnviados", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [PlantillaTAC] ([Codigo], [Descripcion], [Tipo], [Ruta], [Compras], ["& _ 
                "Inventarios], [Pedidos], [Stock], [ControlP], [Mensaje], [ComStock], [Fabricacio"& _ 
                "n], [FacturasCompra], [PedidosCompra], [Regularizaciones], [Traspasos], [Acumular"& _ 
                "NoEnviados]) VALUES (@Codigo, @Descripcion, @Tipo, @Ruta, @Compras, @Inventarios,"& _ 
                " @Pedidos, @Stock, @ControlP, @Mensaje, @ComStock, @Fabricacion, @FacturasCompra"& _ 
                ", @PedidosCompra, @Regularizaciones, @Traspasos, @AcumularNoEnviados);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Codigo, Descripcion, Tipo, Ruta"& _ 
                ", Compras, Inventarios, Pedidos, Stock, ControlP, Mensaje, ComStock, Fabricacion"& _ 
                ", FacturasCompra, PedidosCompra, Regularizaciones, Traspasos, AcumularNoEnviados "& _ 
                "FROM PlantillaTAC WHERE (Codigo = @Codigo)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ruta", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Compras", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Compras", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Inventarios", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Inventarios", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pedidos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pedidos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Stock", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Stock", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ControlP", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ControlP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Mensaje", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Mensaje", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ComStock", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ComStock", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fabricacion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fabricacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FacturasCompra", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FacturasCompra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PedidosCompra", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PedidosCompra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Regularizaciones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Regularizaciones", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Traspasos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Traspasos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AcumularNoEnviados", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcumularNoEnviados", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [PlantillaTAC] SET [Codigo] = @Codigo, [Descripcion] = @Descripcion, [Tip"& _ 
                "o] = @Tipo, [Ruta] = @Ruta, [Compras] = @Compras, [Inventarios] = @Inventarios, "& _ 
                "[Pedidos] = @Pedidos, [Stock] = @Stock, [ControlP] = @ControlP, [Mensaje] = @Men"& _ 
                "saje, [ComStock] = @ComStock, [Fabricacion] = @Fabricacion, [FacturasCompra] = @F"& _ 
                "acturasCompra, [PedidosCompra] = @PedidosCompra, [Regularizaciones] = @Regulariza"& _ 
                "ciones, [Traspasos] = @Traspasos, [AcumularNoEnviados] = @AcumularNoEnviados WHER"& _ 
                "E (([Codigo] = @Original_Codigo) AND ([Descripcion] = @Original_Descripcion) AND "& _ 
                "([Tipo] = @Original_Tipo) AND ([Ruta] = @Original_Ruta) AND ([Compras] = @Origina"& _ 
                "l_Compras) AND ([Inventarios] = @Original_Inventarios) AND ([Pedidos] = @Origina"& _ 
                "l_Pedidos) AND ([Stock] = @Original_Stock) AND ([ControlP] = @Original_ControlP) "& _ 
                "AND ([Mensaje] = @Original_Mensaje) AND ([ComStock] = @Original_ComStock) AND (["& _ 
                "Fabricacion] = @Original_Fabricacion) AND ([FacturasCompra] = @Original_Facturas"& _ 
                "Compra) AND ([PedidosCompra] = @Original_PedidosCompra) AND ([Regularizaciones] "& _ 
                "= @Original_Regularizaciones) AND ([Traspasos] = @Original_Traspasos) AND ([Acumu"& _ 
                "larNoEnviados] = @Original_AcumularNoEnviados));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT "& _ 
                "Codigo, Descripcion, Tipo, Ruta, Compras, Inventarios, Pedidos, Stock, ControlP,"& _ 
                " Mensaje, ComStock, Fabricacion, FacturasCompra, PedidosCompra, Regularizaciones,"& _ 
                " Traspasos, AcumularNoEnviados FROM PlantillaTAC WHERE (Codigo = @Codigo)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ruta", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Compras", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Compras", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Inventarios", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Inventarios", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pedidos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pedidos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Stock", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Stock", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ControlP", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ControlP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Mensaje", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Mensaje", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ComStock", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ComStock", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fabricacion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fabricacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FacturasCompra", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FacturasCompra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PedidosCompra", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PedidosCompra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Regularizaciones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Regularizaciones", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Traspasos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Traspasos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AcumularNoEnviados", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcumularNoEnviados", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ruta", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Compras", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Compras", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Inventarios", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Inventarios", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pedidos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pedidos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Stock", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Stock", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ControlP", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ControlP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Mensaje", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Mensaje", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ComStock", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ComStock", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fabricacion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fabricacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FacturasCompra", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FacturasCompra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PedidosCompra", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PedidosCompra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Regularizaciones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Regularizaciones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Traspasos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Traspasos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AcumularNoEnviados", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcumularNoEnviados", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.CapaDatos_ComunicacionesConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        Codigo, Descripcion, Tipo, Ruta, Compras, Inventarios, Pedidos, S"& _ 
                "tock, ControlP, Mensaje, ComStock, Fabricacion, FacturasCompra, PedidosCompra, R"& _ 
                "egularizaciones, Traspasos, AcumularNoEnviados"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            P"& _ 
                "lantillaTAC"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsPlantillaTAC.PlantillaTACDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsPlantillaTAC.PlantillaTACDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsPlantillaTAC.PlantillaTACDataTable = New DsPlantillaTAC.PlantillaTACDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsPlantillaTAC.PlantillaTACDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsPlantillaTAC) As Integer
            Return Me.Adapter.Update(dataSet, "PlantillaTAC")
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
        Public Overloads Overridable Function Delete(ByVal Original_Codigo As Decimal, ByVal Original_Descripcion As String, ByVal Original_Tipo As Short, ByVal Original_Ruta As String, ByVal Original_Compras As Boolean, ByVal Original_Inventarios As Boolean, ByVal Original_Pedidos As Boolean, ByVal Original_Stock As Boolean, ByVal Original_ControlP As Boolean, ByVal Original_Mensaje As String, ByVal Original_ComStock As Boolean, ByVal Original_Fabricacion As Boolean, ByVal Original_FacturasCompra As Boolean, ByVal Original_PedidosCompra As Boolean, ByVal Original_Regularizaciones As Boolean, ByVal Original_Traspasos As Boolean, ByVal Original_AcumularNoEnviados As Boolean) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Codigo,Decimal)
            If (Original_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Descripcion,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Tipo,Short)
            If (Original_Ruta Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Ruta")
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Ruta,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Compras,Boolean)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Inventarios,Boolean)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Pedidos,Boolean)
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Stock,Boolean)
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_ControlP,Boolean)
            If (Original_Mensaje Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Mensaje")
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Mensaje,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_ComStock,Boolean)
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_Fabricacion,Boolean)
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_FacturasCompra,Boolean)
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_PedidosCompra,Boolean)
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_Regularizaciones,Boolean)
            Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_Traspasos,Boolean)
            Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_AcumularNoEnviados,Boolean)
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
        Public Overloads Overridable Function Insert(ByVal Codigo As Decimal, ByVal Descripcion As String, ByVal Tipo As Short, ByVal Ruta As String, ByVal Compras As Boolean, ByVal Inventarios As Boolean, ByVal Pedidos As Boolean, ByVal Stock As Boolean, ByVal ControlP As Boolean, ByVal Mensaje As String, ByVal ComStock As Boolean, ByVal Fabricacion As Boolean, ByVal FacturasCompra As Boolean, ByVal PedidosCompra As Boolean, ByVal Regularizaciones As Boolean, ByVal Traspasos As Boolean, ByVal AcumularNoEnviados As Boolean) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Codigo,Decimal)
            If (Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Descripcion,String)
            End If
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(Tipo,Short)
            If (Ruta Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Ruta")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Ruta,String)
            End If
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(Compras,Boolean)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(Inventarios,Boolean)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(Pedidos,Boolean)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(Stock,Boolean)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(ControlP,Boolean)
            If (Mensaje Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Mensaje")
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(Mensaje,String)
            End If
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(ComStock,Boolean)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(Fabricacion,Boolean)
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(FacturasCompra,Boolean)
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(PedidosCompra,Boolean)
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(Regularizaciones,Boolean)
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(Traspasos,Boolean)
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(AcumularNoEnviados,Boolean)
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
        Public Overloads Overridable Function Update(ByVal Codigo As Decimal, ByVal Descripcion As String, ByVal Tipo As Short, ByVal Ruta As String, ByVal Compras As Boolean, ByVal Inventarios As Boolean, ByVal Pedidos As Boolean, ByVal Stock As Boolean, ByVal ControlP As Boolean, ByVal Mensaje As String, ByVal ComStock As Boolean, ByVal Fabricacion As Boolean, ByVal FacturasCompra As Boolean, ByVal PedidosCompra As Boolean, ByVal Regularizaciones As Boolean, ByVal Traspasos As Boolean, ByVal AcumularNoEnviados As Boolean, ByVal Original_Codigo As Decimal, ByVal Original_Descripcion As String, ByVal Original_Tipo As Short, ByVal Original_Ruta As String, ByVal Original_Compras As Boolean, ByVal Original_Inventarios As Boolean, ByVal Original_Pedidos As Boolean, ByVal Original_Stock As Boolean, ByVal Original_ControlP As Boolean, ByVal Original_Mensaje As String, ByVal Original_ComStock As Boolean, ByVal Original_Fabricacion As Boolean, ByVal Original_FacturasCompra As Boolean, ByVal Original_PedidosCompra As Boolean, ByVal Original_Regularizaciones As Boolean, ByVal Original_Traspasos As Boolean, ByVal Original_AcumularNoEnviados As Boolean) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Codigo,Decimal)
            If (Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Descripcion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Tipo,Short)
            If (Ruta Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Ruta")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Ruta,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Compras,Boolean)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Inventarios,Boolean)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Pedidos,Boolean)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Stock,Boolean)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(ControlP,Boolean)
            If (Mensaje Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Mensaje")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Mensaje,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(ComStock,Boolean)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Fabricacion,Boolean)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(FacturasCompra,Boolean)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(PedidosCompra,Boolean)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Regularizaciones,Boolean)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Traspasos,Boolean)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(AcumularNoEnviados,Boolean)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_Codigo,Decimal)
            If (Original_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_Descripcion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_Tipo,Short)
            If (Original_Ruta Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Ruta")
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_Ruta,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_Compras,Boolean)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_Inventarios,Boolean)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_Pedidos,Boolean)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_Stock,Boolean)
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_ControlP,Boolean)
            If (Original_Mensaje Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Mensaje")
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_Mensaje,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_ComStock,Boolean)
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_Fabricacion,Boolean)
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_FacturasCompra,Boolean)
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Original_PedidosCompra,Boolean)
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Original_Regularizaciones,Boolean)
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Original_Traspasos,Boolean)
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Original_AcumularNoEnviados,Boolean)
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
        Public Overloads Overridable Function Update(ByVal Descripcion As String, ByVal Tipo As Short, ByVal Ruta As String, ByVal Compras As Boolean, ByVal Inventarios As Boolean, ByVal Pedidos As Boolean, ByVal Stock As Boolean, ByVal ControlP As Boolean, ByVal Mensaje As String, ByVal ComStock As Boolean, ByVal Fabricacion As Boolean, ByVal FacturasCompra As Boolean, ByVal PedidosCompra As Boolean, ByVal Regularizaciones As Boolean, ByVal Traspasos As Boolean, ByVal AcumularNoEnviados As Boolean, ByVal Original_Codigo As Decimal, ByVal Original_Descripcion As String, ByVal Original_Tipo As Short, ByVal Original_Ruta As String, ByVal Original_Compras As Boolean, ByVal Original_Inventarios As Boolean, ByVal Original_Pedidos As Boolean, ByVal Original_Stock As Boolean, ByVal Original_ControlP As Boolean, ByVal Original_Mensaje As String, ByVal Original_ComStock As Boolean, ByVal Original_Fabricacion As Boolean, ByVal Original_FacturasCompra As Boolean, ByVal Original_PedidosCompra As Boolean, ByVal Original_Regularizaciones As Boolean, ByVal Original_Traspasos As Boolean, ByVal Original_AcumularNoEnviados As Boolean) As Integer
            Return Me.Update(Original_Codigo, Descripcion, Tipo, Ruta, Compras, Inventarios, Pedidos, Stock, ControlP, Mensaje, ComStock, Fabricacion, FacturasCompra, PedidosCompra, Regularizaciones, Traspasos, AcumularNoEnviados, Original_Codigo, Original_Descripcion, Original_Tipo, Original_Ruta, Original_Compras, Original_Inventarios, Original_Pedidos, Original_Stock, Original_ControlP, Original_Mensaje, Original_ComStock, Original_Fabricacion, Original_FacturasCompra, Original_PedidosCompra, Original_Regularizaciones, Original_Traspasos, Original_AcumularNoEnviados)
        End Function
    End Class
    
End Namespace
