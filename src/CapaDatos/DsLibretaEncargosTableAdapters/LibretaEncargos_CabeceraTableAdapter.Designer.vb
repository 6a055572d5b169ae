Option Strict Off
Option Explicit On

Namespace DsLibretaEncargosTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class LibretaEncargos_CabeceraTableAdapter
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
            tableMapping.DataSetTable = "LibretaEncargos_Cabecera"
            tableMapping.ColumnMappings.Add("Numero", "Numero")
            tableMapping.ColumnMappings.Add("Tipo", "Tipo")
            tableMapping.ColumnMappings.Add("Fecha_Encargo", "Fecha_Encargo")
            tableMapping.ColumnMappings.Add("Fecha_Creacion", "Fecha_Creacion")
            tableMapping.ColumnMappings.Add("Codigo_Cliente", "Codigo_Cliente")
            tableMapping.ColumnMappings.Add("Nombre_Cliente", "Nombre_Cliente")
            tableMapping.ColumnMappings.Add("Importe", "Importe")
            tableMapping.ColumnMappings.Add("Entrega_A_Cuenta", "Entrega_A_Cuenta")
            tableMapping.ColumnMappings.Add("Pendiente", "Pendiente")
            tableMapping.ColumnMappings.Add("Pedir_A_Central", "Pedir_A_Central")
            tableMapping.ColumnMappings.Add("Pedido_A_Central", "Pedido_A_Central")
            tableMapping.ColumnMappings.Add("Numero_Documento", "Numero_Documento")
            tableMapping.ColumnMappings.Add("Hora_Encargo", "Hora_Encargo")
            tableMapping.ColumnMappings.Add("Telefono_Cliente", "Telefono_Cliente")
            tableMapping.ColumnMappings.Add("Observaciones", "Observaciones")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [LibretaEncargos_Cabecera] WHERE (([Numero] = @Original_Numero) AND "& _ 
                "([Tipo] = @Original_Tipo) AND ([Fecha_Encargo] = @Original_Fecha_Encargo) AND (["& _ 
                "Fecha_Creacion] = @Original_Fecha_Creacion) AND ([Codigo_Cliente] = @Original_Co"& _ 
                "digo_Cliente) AND ([Nombre_Cliente] = @Original_Nombre_Cliente) AND ([Importe] ="& _ 
                " @Original_Importe) AND ([Entrega_A_Cuenta] = @Original_Entrega_A_Cuenta) AND (["& _ 
                "Pendiente] = @Original_Pendiente) AND ([Pedir_A_Central] = @Original_Pedir_A_Cen"& _ 
                "tral) AND ([Pedido_A_Central] = @Original_Pedido_A_Central) AND ([Numero_Documen"& _ 
                "to] = @Original_Numero_Documento) AND ([Hora_Encargo] = @Original_Hora_Encargo) "& _ 
                "AND ([Telefono_Cliente] = @Original_Telefono_Cliente) AND ([Observaciones] = @Or"& _ 
                "iginal_Observaciones))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Numero", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Numero", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Encargo", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Encargo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Creacion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Creacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Cliente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo_Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Entrega_A_Cuenta", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Entrega_A_Cuenta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pendiente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pendiente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pedir_A_Central", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pedir_A_Central", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pedido_A_Central", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pedido_A_Central", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Numero_Documento", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Numero_Documento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Hora_Encargo", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Hora_Encargo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Telefono_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Telefono_Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Observaciones", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Observaciones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [LibretaEncargos_Cabecera] ([Numero], [Tipo], [Fecha_Encargo], [Fecha_"& _ 
                "Creacion], [Codigo_Cliente], [Nombre_Cliente], [Importe], [Entrega_A_Cuenta], [P"& _ 
                "endiente], [Pedir_A_Central], [Pedido_A_Central], [Numero_Documento], [Hora_Enca"& _ 
                "rgo], [Telefono_Cliente], [Observaciones]) VALUES (@Numero, @Tipo, @Fecha_Encarg"& _ 
                "o, @Fecha_Creacion, @Codigo_Cliente, @Nombre_Cliente, @Importe, @Entrega_A_Cuent"& _ 
                "a, @Pendiente, @Pedir_A_Central, @Pedido_A_Central, @Numero_Documento, @Hora_Enc"& _ 
                "argo, @Telefono_Cliente, @Observaciones);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Numero, Ti"& _ 
                "po, Fecha_Encargo, Fecha_Creacion, Codigo_Cliente, Nombre_Cliente, Importe, Entr"& _ 
                "ega_A_Cuenta, Pendiente, Pedir_A_Central, Pedido_A_Central, Numero_Documento, Ho"& _ 
                "ra_Encargo, Telefono_Cliente, Observaciones FROM LibretaEncargos_Cabecera WHERE "& _ 
                "(Numero = @Numero)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Numero", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Numero", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Encargo", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Encargo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Creacion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Creacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Cliente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Entrega_A_Cuenta", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Entrega_A_Cuenta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pendiente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pendiente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pedir_A_Central", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pedir_A_Central", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pedido_A_Central", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pedido_A_Central", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Numero_Documento", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Numero_Documento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Hora_Encargo", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Hora_Encargo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Telefono_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Telefono_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Observaciones", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Observaciones", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [LibretaEncargos_Cabecera] SET [Numero] = @Numero, [Tipo] = @Tipo, [Fecha_"& _ 
                "Encargo] = @Fecha_Encargo, [Fecha_Creacion] = @Fecha_Creacion, [Codigo_Cliente] "& _ 
                "= @Codigo_Cliente, [Nombre_Cliente] = @Nombre_Cliente, [Importe] = @Importe, [En"& _ 
                "trega_A_Cuenta] = @Entrega_A_Cuenta, [Pendiente] = @Pendiente, [Pedir_A_Central] "& _ 
                "= @Pedir_A_Central, [Pedido_A_Central] = @Pedido_A_Central, [Numero_Documento] ="& _ 
                " @Numero_Documento, [Hora_Encargo] = @Hora_Encargo, [Telefono_Cliente] = @Telefo"& _ 
                "no_Cliente, [Observaciones] = @Observaciones WHERE (([Numero] = @Original_Numero"& _ 
                ") AND ([Tipo] = @Original_Tipo) AND ([Fecha_Encargo] = @Original_Fecha_Encargo) "& _ 
                "AND ([Fecha_Creacion] = @Original_Fecha_Creacion) AND ([Codigo_Cliente] = @Origi"& _ 
                "nal_Codigo_Cliente) AND ([Nombre_Cliente] = @Original_Nombre_Cliente) AND ([Impo"& _ 
                "rte] = @Original_Importe) AND ([Entrega_A_Cuenta] = @Original_Entrega_A_Cuenta) "& _ 
                "AND ([Pendiente] = @Original_Pendiente) AND ([Pedir_A_Central] = @Original_Pedir"& _ 
                "_A_Central) AND ([Pedido_A_Central] = @Original_Pedido_A_Central) AND ([Numero_D"& _ 
                "ocumento] = @Original_Numero_Documento) AND ([Hora_Encargo] = @Original_Hora_Enc"& _ 
                "argo) AND ([Telefono_Cliente] = @Original_Telefono_Cliente) AND ([Observaciones]"& _ 
                " = @Original_Observaciones));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Numero, Tipo, Fecha_Encargo, "& _ 
                "Fecha_Creacion, Codigo_Cliente, Nombre_Cliente, Importe, Entrega_A_Cuenta, Pendi"& _ 
                "ente, Pedir_A_Central, Pedido_A_Central, Numero_Documento, Hora_Encargo, Telefon"& _ 
                "o_Cliente, Observaciones FROM LibretaEncargos_Cabecera WHERE (Numero = @Numero)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Numero", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Numero", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Encargo", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Encargo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Creacion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Creacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Cliente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Entrega_A_Cuenta", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Entrega_A_Cuenta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pendiente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pendiente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pedir_A_Central", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pedir_A_Central", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pedido_A_Central", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pedido_A_Central", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Numero_Documento", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Numero_Documento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Hora_Encargo", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Hora_Encargo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Telefono_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Telefono_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Observaciones", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Observaciones", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Numero", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Numero", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Encargo", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Encargo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Creacion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Creacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Cliente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo_Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Entrega_A_Cuenta", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Entrega_A_Cuenta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pendiente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Pendiente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pedir_A_Central", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pedir_A_Central", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pedido_A_Central", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pedido_A_Central", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Numero_Documento", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Numero_Documento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Hora_Encargo", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Hora_Encargo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Telefono_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Telefono_Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Observaciones", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Observaciones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT        Numero, Tipo, Fecha_Encargo, Fecha_Creacion, Codigo_Cliente, Nombr"& _ 
                "e_Cliente, Importe, Entrega_A_Cuenta, Pendiente, Pedir_A_Central, Pedido_A_Centr"& _ 
                "al, Numero_Documento, Hora_Encargo, Telefono_Cliente, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        "& _ 
                " Observaciones"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            LibretaEncargos_Cabecera"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsLibretaEncargos.LibretaEncargos_CabeceraDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsLibretaEncargos.LibretaEncargos_CabeceraDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsLibretaEncargos.LibretaEncargos_CabeceraDataTable = New DsLibretaEncargos.LibretaEncargos_CabeceraDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsLibretaEncargos.LibretaEncargos_CabeceraDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsLibretaEncargos) As Integer
            Return Me.Adapter.Update(dataSet, "LibretaEncargos_Cabecera")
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
        Public Overloads Overridable Function Delete(ByVal Original_Numero As Decimal, ByVal Original_Tipo As Decimal, ByVal Original_Fecha_Encargo As Date, ByVal Original_Fecha_Creacion As Date, ByVal Original_Codigo_Cliente As Decimal, ByVal Original_Nombre_Cliente As String, ByVal Original_Importe As Decimal, ByVal Original_Entrega_A_Cuenta As Decimal, ByVal Original_Pendiente As Decimal, ByVal Original_Pedir_A_Central As Boolean, ByVal Original_Pedido_A_Central As Boolean, ByVal Original_Numero_Documento As String, ByVal Original_Hora_Encargo As Date, ByVal Original_Telefono_Cliente As String, ByVal Original_Observaciones As String) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Numero,Decimal)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Tipo,Decimal)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Fecha_Encargo,Date)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Fecha_Creacion,Date)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Codigo_Cliente,Decimal)
            If (Original_Nombre_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Cliente")
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Nombre_Cliente,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Importe,Decimal)
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Entrega_A_Cuenta,Decimal)
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Pendiente,Decimal)
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Pedir_A_Central,Boolean)
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Pedido_A_Central,Boolean)
            If (Original_Numero_Documento Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Numero_Documento")
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_Numero_Documento,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Hora_Encargo,Date)
            If (Original_Telefono_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Telefono_Cliente")
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_Telefono_Cliente,String)
            End If
            If (Original_Observaciones Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Observaciones")
            Else
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_Observaciones,String)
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
        Public Overloads Overridable Function Insert(ByVal Numero As Decimal, ByVal Tipo As Decimal, ByVal Fecha_Encargo As Date, ByVal Fecha_Creacion As Date, ByVal Codigo_Cliente As Decimal, ByVal Nombre_Cliente As String, ByVal Importe As Decimal, ByVal Entrega_A_Cuenta As Decimal, ByVal Pendiente As Decimal, ByVal Pedir_A_Central As Boolean, ByVal Pedido_A_Central As Boolean, ByVal Numero_Documento As String, ByVal Hora_Encargo As Date, ByVal Telefono_Cliente As String, ByVal Observaciones As String) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Numero,Decimal)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(Tipo,Decimal)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(Fecha_Encargo,Date)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(Fecha_Creacion,Date)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(Codigo_Cliente,Decimal)
            If (Nombre_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Cliente")
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Nombre_Cliente,String)
            End If
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(Importe,Decimal)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(Entrega_A_Cuenta,Decimal)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(Pendiente,Decimal)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(Pedir_A_Central,Boolean)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(Pedido_A_Central,Boolean)
            If (Numero_Documento Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Numero_Documento")
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(Numero_Documento,String)
            End If
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(Hora_Encargo,Date)
            If (Telefono_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Telefono_Cliente")
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(Telefono_Cliente,String)
            End If
            If (Observaciones Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Observaciones")
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(Observaciones,String)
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
        Public Overloads Overridable Function Update(ByVal Numero As Decimal, ByVal Tipo As Decimal, ByVal Fecha_Encargo As Date, ByVal Fecha_Creacion As Date, ByVal Codigo_Cliente As Decimal, ByVal Nombre_Cliente As String, ByVal Importe As Decimal, ByVal Entrega_A_Cuenta As Decimal, ByVal Pendiente As Decimal, ByVal Pedir_A_Central As Boolean, ByVal Pedido_A_Central As Boolean, ByVal Numero_Documento As String, ByVal Hora_Encargo As Date, ByVal Telefono_Cliente As String, ByVal Observaciones As String, ByVal Original_Numero As Decimal, ByVal Original_Tipo As Decimal, ByVal Original_Fecha_Encargo As Date, ByVal Original_Fecha_Creacion As Date, ByVal Original_Codigo_Cliente As Decimal, ByVal Original_Nombre_Cliente As String, ByVal Original_Importe As Decimal, ByVal Original_Entrega_A_Cuenta As Decimal, ByVal Original_Pendiente As Decimal, ByVal Original_Pedir_A_Central As Boolean, ByVal Original_Pedido_A_Central As Boolean, ByVal Original_Numero_Documento As String, ByVal Original_Hora_Encargo As Date, ByVal Original_Telefono_Cliente As String, ByVal Original_Observaciones As String) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Numero,Decimal)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Tipo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Fecha_Encargo,Date)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Fecha_Creacion,Date)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Codigo_Cliente,Decimal)
            If (Nombre_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Nombre_Cliente,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Importe,Decimal)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Entrega_A_Cuenta,Decimal)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Pendiente,Decimal)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Pedir_A_Central,Boolean)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Pedido_A_Central,Boolean)
            If (Numero_Documento Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Numero_Documento")
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Numero_Documento,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Hora_Encargo,Date)
            If (Telefono_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Telefono_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Telefono_Cliente,String)
            End If
            If (Observaciones Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Observaciones")
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Observaciones,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_Numero,Decimal)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_Tipo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_Fecha_Encargo,Date)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_Fecha_Creacion,Date)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_Codigo_Cliente,Decimal)
            If (Original_Nombre_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_Nombre_Cliente,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_Importe,Decimal)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_Entrega_A_Cuenta,Decimal)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_Pendiente,Decimal)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_Pedir_A_Central,Boolean)
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_Pedido_A_Central,Boolean)
            If (Original_Numero_Documento Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Numero_Documento")
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_Numero_Documento,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_Hora_Encargo,Date)
            If (Original_Telefono_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Telefono_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_Telefono_Cliente,String)
            End If
            If (Original_Observaciones Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Observaciones")
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_Observaciones,String)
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
        Public Overloads Overridable Function Update(ByVal Tipo As Decimal, ByVal Fecha_Encargo As Date, ByVal Fecha_Creacion As Date, ByVal Codigo_Cliente As Decimal, ByVal Nombre_Cliente As String, ByVal Importe As Decimal, ByVal Entrega_A_Cuenta As Decimal, ByVal Pendiente As Decimal, ByVal Pedir_A_Central As Boolean, ByVal Pedido_A_Central As Boolean, ByVal Numero_Documento As String, ByVal Hora_Encargo As Date, ByVal Telefono_Cliente As String, ByVal Observaciones As String, ByVal Original_Numero As Decimal, ByVal Original_Tipo As Decimal, ByVal Original_Fecha_Encargo As Date, ByVal Original_Fecha_Creacion As Date, ByVal Original_Codigo_Cliente As Decimal, ByVal Original_Nombre_Cliente As String, ByVal Original_Importe As Decimal, ByVal Original_Entrega_A_Cuenta As Decimal, ByVal Original_Pendiente As Decimal, ByVal Original_Pedir_A_Central As Boolean, ByVal Original_Pedido_A_Central As Boolean, ByVal Original_Numero_Documento As String, ByVal Original_Hora_Encargo As Date, ByVal Original_Telefono_Cliente As String, ByVal Original_Observaciones As String) As Integer
            Return Me.Update(Original_Numero, Tipo, Fecha_Encargo, Fecha_Creacion, Codigo_Cliente, Nombre_Cliente, Importe, Entrega_A_Cuenta, Pendiente, Pedir_A_Central, Pedido_A_Central, Numero_Documento, Hora_Encargo, Telefono_Cliente, Observaciones, Original_Numero, Original_Tipo, Original_Fecha_Encargo, Original_Fecha_Creacion, Original_Codigo_Cliente, Original_Nombre_Cliente, Original_Importe, Original_Entrega_A_Cuenta, Original_Pendiente, Original_Pedir_A_Central, Original_Pedido_A_Central, Original_Numero_Documento, Original_Hora_Encargo, Original_Telefono_Cliente, Original_Observaciones)
        End Function
    End Class
    
End Namespace
