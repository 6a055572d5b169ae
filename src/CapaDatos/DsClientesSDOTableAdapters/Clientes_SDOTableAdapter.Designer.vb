Option Strict Off
Option Explicit On

Namespace DsClientesSDOTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Clientes_SDOTableAdapter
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
            tableMapping.DataSetTable = "Clientes_SDO"
            tableMapping.ColumnMappings.Add("Codigo", "Codigo")
            tableMapping.ColumnMappings.Add("Nombre", "Nombre")
            tableMapping.ColumnMappings.Add("Codigo_Calle", "Codigo_Calle")
            tableMapping.ColumnMappings.Add("Direccion", "Direccion")
            tableMapping.ColumnMappings.Add("Numero", "Numero")
            tableMapping.ColumnMappings.Add("Codigo_Postal", "Codigo_Postal")
            tableMapping.ColumnMappings.Add("Poblacion", "Poblacion")
            tableMapping.ColumnMappings.Add("Tel_Fijo", "Tel_Fijo")
            tableMapping.ColumnMappings.Add("Tel_Movil", "Tel_Movil")
            tableMapping.ColumnMappings.Add("Nif", "Nif")
            tableMapping.ColumnMappings.Add("Notas", "Notas")
            tableMapping.ColumnMappings.Add("Codigo_Calle_Envio", "Codigo_Calle_Envio")
            tableMapping.ColumnMappings.Add("Direccion_Envio", "Direccion_Envio")
            tableMapping.ColumnMappings.Add("Numero_Envio", "Numero_Envio")
            tableMapping.ColumnMappings.Add("Codigo_Postal_Envio", "Codigo_Postal_Envio")
            tableMapping.ColumnMappings.Add("Poblacion_Envio", "Poblacion_Envio")
            tableMapping.ColumnMappings.Add("Tel_Fijo_Envio", "Tel_Fijo_Envio")
            tableMapping.ColumnMappings.Add("Tel_Movil_Envio", "Tel_Movil_Envio")
            tableMapping.ColumnMappings.Add("Entrega_Cliente", "Entrega_Cliente")
            tableMapping.ColumnMappings.Add("Nota_Ultimo_Pedido1", "Nota_Ultimo_Pedido1")
            tableMapping.ColumnMappings.Add("Nota_Ultimo_Pedido2", "Nota_Ultimo_Pedido2")
            tableMapping.ColumnMappings.Add("Nota_Ultimo_Pedido3", "Nota_Ultimo_Pedido3")
            tableMapping.ColumnMappings.Add("Nota_Ultimo_Pedido4", "Nota_Ultimo_Pedido4")
            tableMapping.ColumnMappings.Add("Tipo_Ultimo_Consumo", "Tipo_Ultimo_Consumo")
            tableMapping.ColumnMappings.Add("Numero_Ultimo_Consumo", "Numero_Ultimo_Consumo")
            tableMapping.ColumnMappings.Add("Terminal_Ultimo_Consumo", "Terminal_Ultimo_Consumo")
            tableMapping.ColumnMappings.Add("Fecha_Ultimo_Consumo", "Fecha_Ultimo_Consumo")
            tableMapping.ColumnMappings.Add("Importe_Ultimo_Consumo", "Importe_Ultimo_Consumo")
            tableMapping.ColumnMappings.Add("Total_Ventas_Mes", "Total_Ventas_Mes")
            tableMapping.ColumnMappings.Add("Numero_Ventas_Mes", "Numero_Ventas_Mes")
            tableMapping.ColumnMappings.Add("Mes_Ventas", "Mes_Ventas")
            tableMapping.ColumnMappings.Add("Total_Ventas_Anyo", "Total_Ventas_Anyo")
            tableMapping.ColumnMappings.Add("Numero_Ventas_Anyo", "Numero_Ventas_Anyo")
            tableMapping.ColumnMappings.Add("Anyo_Ventas", "Anyo_Ventas")
            tableMapping.ColumnMappings.Add("Total_Ventas", "Total_Ventas")
            tableMapping.ColumnMappings.Add("Numero_Ventas", "Numero_Ventas")
            tableMapping.ColumnMappings.Add("Codigo_Pulsera", "Codigo_Pulsera")
            tableMapping.ColumnMappings.Add("Perfil_Plus", "Perfil_Plus")
            tableMapping.ColumnMappings.Add("E_Mail", "E_Mail")
            tableMapping.ColumnMappings.Add("Enviar_Documentacion_Email", "Enviar_Documentacion_Email")
            tableMapping.ColumnMappings.Add("TipoDocumento_Cliente", "TipoDocumento_Cliente")
            tableMapping.ColumnMappings.Add("Serie_Ultimo_Consumo", "Serie_Ultimo_Consumo")
            tableMapping.ColumnMappings.Add("CodigoPaisResidencia_Cliente", "CodigoPaisResidencia_Cliente")
            tableMapping.ColumnMappings.Add("Nombre_Fiscal_Largo", "Nombre_Fiscal_Largo")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [Clientes_SDO] WHERE (([Codigo] = @Original_Codigo) AND ([Nombre] = @" & _ 
                "Original_Nombre) AND ([Codigo_Calle] = @Original_Codigo_Calle) AND ([Direccion] "& _ 
                "= @Original_Direccion) AND ([Numero] = @Original_Numero) AND ([Codigo_Postal] = "& _ 
                "@Original_Codigo_Postal) AND ([Poblacion] = @Original_Poblacion) AND ([Tel_Fijo]"& _ 
                " = @Original_Tel_Fijo) AND ([Tel_Movil] = @Original_Tel_Movil) AND ([Nif] = @Ori"& _ 
                "ginal_Nif) AND ([Notas] = @Original_Notas) AND ([Codigo_Calle_Envio] = @Original"& _ 
                "_Codigo_Calle_Envio) AND ([Direccion_Envio] = @Original_Direccion_Envio) AND ([N"& _ 
                "umero_Envio] = @Original_Numero_Envio) AND ([Codigo_Postal_Envio] = @Original_Co"& _ 
                "digo_Postal_Envio) AND ([Poblacion_Envio] = @Original_Poblacion_Envio) AND ([Tel"& _ 
                "_Fijo_Envio] = @Original_Tel_Fijo_Envio) AND ([Tel_Movil_Envio] = @Original_Tel_"& _ 
                "Movil_Envio) AND ([Entrega_Cliente] = @Original_Entrega_Cliente) AND ([Nota_Ulti"& _ 
                "mo_Pedido1] = @Original_Nota_Ultimo_Pedido1) AND ([Nota_Ultimo_Pedido2] = @Origi"& _ 
                "nal_Nota_Ultimo_Pedido2) AND ([Nota_Ultimo_Pedido3] = @Original_Nota_Ultimo_Pedi"& _ 
                "do3) AND ([Nota_Ultimo_Pedido4] = @Original_Nota_Ultimo_Pedido4) AND ([Tipo_Ulti"& _ 
                "mo_Consumo] = @Original_Tipo_Ultimo_Consumo) AND ([Numero_Ultimo_Consumo] = @Ori"& _ 
                "ginal_Numero_Ultimo_Consumo) AND ([Terminal_Ultimo_Consumo] = @Original_Terminal"& _ 
                "_Ultimo_Consumo) AND ([Fecha_Ultimo_Consumo] = @Original_Fecha_Ultimo_Consumo) A"& _ 
                "ND ([Importe_Ultimo_Consumo] = @Original_Importe_Ultimo_Consumo) AND ([Total_Ven"& _ 
                "tas_Mes] = @Original_Total_Ventas_Mes) AND ([Numero_Ventas_Mes] = @Original_Nume"& _ 
                "ro_Ventas_Mes) AND ([Mes_Ventas] = @Original_Mes_Ventas) AND ([Total_Ventas_Anyo"& _ 
                "] = @Original_Total_Ventas_Anyo) AND ([Numero_Ventas_Anyo] = @Original_Numero_Ve"& _ 
                "ntas_Anyo) AND ([Anyo_Ventas] = @Original_Anyo_Ventas) AND ([Total_Ventas] = @Ori"& _ 
                "ginal_Total_Ventas) AND ([Numero_Ventas] = @Original_Numero_Ventas) AND ([Codigo"& _ 
                "_Pulsera] = @Original_Codigo_Pulsera) AND ([Perfil_Plus] = @Original_Perfil_Plus"& _ 
                ") AND ([E_Mail] = @Original_E_Mail) AND ([Enviar_Documentacion_Email] = @Origina"& _ 
                "l_Enviar_Documentacion_Email) AND ([TipoDocumento_Cliente] = @Original_TipoDocum"& _ 
                "ento_Cliente) AND ([Serie_Ultimo_Consumo] = @Original_Serie_Ultimo_Consumo) AND "& _ 
                "([CodigoPaisResidencia_Cliente] = @Original_CodigoPaisResidencia_Cliente) AND (["& _ 
                "Nombre_Fiscal_Largo] = @Original_Nombre_Fiscal_Largo))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Calle", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo_Calle", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Direccion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Direccion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Numero", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Numero", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Postal", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Postal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Poblacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Poblacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tel_Fijo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tel_Fijo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tel_Movil", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tel_Movil", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nif", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nif", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Notas", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Notas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Calle_Envio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo_Calle_Envio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Direccion_Envio", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Direccion_Envio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Numero_Envio", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Numero_Envio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Postal_Envio", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Postal_Envio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Poblacion_Envio", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Poblacion_Envio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tel_Fijo_Envio", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tel_Fijo_Envio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tel_Movil_Envio", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tel_Movil_Envio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Entrega_Cliente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Entrega_Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nota_Ultimo_Pedido1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nota_Ultimo_Pedido1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nota_Ultimo_Pedido2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nota_Ultimo_Pedido2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nota_Ultimo_Pedido3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nota_Ultimo_Pedido3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nota_Ultimo_Pedido4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nota_Ultimo_Pedido4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Ultimo_Consumo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Ultimo_Consumo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Numero_Ultimo_Consumo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 0, "Numero_Ultimo_Consumo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal_Ultimo_Consumo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal_Ultimo_Consumo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Ultimo_Consumo", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Ultimo_Consumo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe_Ultimo_Consumo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe_Ultimo_Consumo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_Ventas_Mes", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Ventas_Mes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Numero_Ventas_Mes", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Numero_Ventas_Mes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Mes_Ventas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Mes_Ventas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_Ventas_Anyo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Ventas_Anyo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Numero_Ventas_Anyo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Numero_Ventas_Anyo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Anyo_Ventas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 0, "Anyo_Ventas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_Ventas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Ventas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Numero_Ventas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Numero_Ventas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Pulsera", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Pulsera", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Perfil_Plus", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Perfil_Plus", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_E_Mail", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "E_Mail", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Enviar_Documentacion_Email", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Enviar_Documentacion_Email", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TipoDocumento_Cliente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "TipoDocumento_Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Serie_Ultimo_Consumo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie_Ultimo_Consumo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodigoPaisResidencia_Cliente", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodigoPaisResidencia_Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Fiscal_Largo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Fiscal_Largo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [Clientes_SDO] ([Codigo], [Nombre], [Codigo_Calle], [Direccion], [Num"& _ 
                "ero], [Codigo_Postal], [Poblacion], [Tel_Fijo], [Tel_Movil], [Nif], [Notas], [Co"& _ 
                "digo_Calle_Envio], [Direccion_Envio], [Numero_Envio], [Codigo_Postal_Envio], [Po"& _ 
                "blacion_Envio], [Tel_Fijo_Envio], [Tel_Movil_Envio], [Entrega_Cliente], [Nota_Ul"& _ 
                "timo_Pedido1], [Nota_Ultimo_Pedido2], [Nota_Ultimo_Pedido3], [Nota_Ultimo_Pedido"& _ 
                "4], [Tipo_Ultimo_Consumo], [Numero_Ultimo_Consumo], [Terminal_Ultimo_Consumo], ["& _ 
                "Fecha_Ultimo_Consumo], [Importe_Ultimo_Consumo], [Total_Ventas_Mes], [Numero_Vent"& _ 
                "as_Mes], [Mes_Ventas], [Total_Ventas_Anyo], [Numero_Ventas_Anyo], [Anyo_Ventas],"& _ 
                " [Total_Ventas], [Numero_Ventas], [Codigo_Pulsera], [Perfil_Plus], [E_Mail], [Env"& _ 
                "iar_Documentacion_Email], [TipoDocumento_Cliente], [Serie_Ultimo_Consumo], [Codi"& _ 
                "goPaisResidencia_Cliente], [Nombre_Fiscal_Largo]) VALUES (@Codigo, @Nombre, @Cod"& _ 
                "igo_Calle, @Direccion, @Numero, @Codigo_Postal, @Poblacion, @Tel_Fijo, @Tel_Movi"& _ 
                "l, @Nif, @Notas, @Codigo_Calle_Envio, @Direccion_Envio, @Numero_Envio, @Codigo_P"& _ 
                "ostal_Envio, @Poblacion_Envio, @Tel_Fijo_Envio, @Tel_Movil_Envio, @Entrega_Clien"& _ 
                "te, @Nota_Ultimo_Pedido1, @Nota_Ultimo_Pedido2, @Nota_Ultimo_Pedido3, @Nota_Ulti"& _ 
                "mo_Pedido4, @Tipo_Ultimo_Consumo, @Numero_Ultimo_Consumo, @Terminal_Ultimo_Consu"& _ 
                "mo, @Fecha_Ultimo_Consumo, @Importe_Ultimo_Consumo, @Total_Ventas_Mes, @Numero_V"& _ 
                "entas_Mes, @Mes_Ventas, @Total_Ventas_Anyo, @Numero_Ventas_Anyo, @Anyo_Ventas, @"& _ 
                "Total_Ventas, @Numero_Ventas, @Codigo_Pulsera, @Perfil_Plus, @E_Mail, @Enviar_Do"& _ 
                "cumentacion_Email, @TipoDocumento_Cliente, @Serie_Ultimo_Consumo, @CodigoPaisRes"& _ 
                "idencia_Cliente, @Nombre_Fiscal_Largo);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT"& _ 
                " Codigo, Nombre, Codigo_Calle, Direccion, Numero, Codigo_Postal, Poblacion, Tel_"& _ 
                "Fijo, Tel_Movil, Nif, Notas, Codigo_Calle_Envio, Direccion_Envio, Numero_Envio, "& _ 
                "Codigo_Postal_Envio, Poblacion_Envio, Tel_Fijo_Envio, Tel_Movil_Envio, Entrega_C"& _ 
                "liente, Nota_Ultimo_Pedido1, Nota_Ultimo_Pedido2, Nota_Ultimo_Pedido3, Nota_Ulti"& _ 
                "mo_Pedido4, Tipo_Ultimo_Consumo, Numero_Ultimo_Consumo, Terminal_Ultimo_Consumo,"& _ 
                " Fecha_Ultimo_Consumo, Importe_Ultimo_Consumo, Total_Ventas_Mes, Numero_Ventas_M"& _ 
                "es, Mes_Ventas, Total_Ventas_Anyo, Numero_Ventas_Anyo, Anyo_Ventas, Total_Ventas"& _ 
                ", Numero_Ventas, Codigo_Pulsera, Perfil_Plus, E_Mail, Enviar_Documentacion_Email"& _ 
                ", TipoDocumento_Cliente, Serie_Ultimo_Consumo, CodigoPaisResidencia_Cliente, Nomb"& _ 
                "re_Fiscal_Largo FROM Clientes_SDO WHERE (Codigo = @Codigo)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Calle", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo_Calle", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Direccion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Direccion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Numero", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Numero", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Postal", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Postal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Poblacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Poblacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tel_Fijo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tel_Fijo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tel_Movil", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tel_Movil", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nif", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nif", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Notas", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Notas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Calle_Envio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo_Calle_Envio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Direccion_Envio", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Direccion_Envio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Numero_Envio", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Numero_Envio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Postal_Envio", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Postal_Envio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Poblacion_Envio", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Poblacion_Envio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tel_Fijo_Envio", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tel_Fijo_Envio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tel_Movil_Envio", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tel_Movil_Envio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Entrega_Cliente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Entrega_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nota_Ultimo_Pedido1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nota_Ultimo_Pedido1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nota_Ultimo_Pedido2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nota_Ultimo_Pedido2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nota_Ultimo_Pedido3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nota_Ultimo_Pedido3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nota_Ultimo_Pedido4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nota_Ultimo_Pedido4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Ultimo_Consumo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Ultimo_Consumo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Numero_Ultimo_Consumo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 0, "Numero_Ultimo_Consumo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal_Ultimo_Consumo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal_Ultimo_Consumo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Ultimo_Consumo", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Ultimo_Consumo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe_Ultimo_Consumo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe_Ultimo_Consumo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_Ventas_Mes", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Ventas_Mes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Numero_Ventas_Mes", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Numero_Ventas_Mes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Mes_Ventas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Mes_Ventas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_Ventas_Anyo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Ventas_Anyo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Numero_Ventas_Anyo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Numero_Ventas_Anyo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Anyo_Ventas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 0, "Anyo_Ventas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_Ventas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Ventas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Numero_Ventas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Numero_Ventas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Pulsera", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Pulsera", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Perfil_Plus", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Perfil_Plus", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@E_Mail", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "E_Mail", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Enviar_Documentacion_Email", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Enviar_Documentacion_Email", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoDocumento_Cliente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "TipoDocumento_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Serie_Ultimo_Consumo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie_Ultimo_Consumo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodigoPaisResidencia_Cliente", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodigoPaisResidencia_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Fiscal_Largo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Fiscal_Largo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [Clientes_SDO] SET [Codigo] = @Codigo, [Nombre] = @Nombre, [Codigo_Calle] "& _ 
                "= @Codigo_Calle, [Direccion] = @Direccion, [Numero] = @Numero, [Codigo_Postal] = "& _ 
                "@Codigo_Postal, [Poblacion] = @Poblacion, [Tel_Fijo] = @Tel_Fijo, [Tel_Movil] = "& _ 
                "@Tel_Movil, [Nif] = @Nif, [Notas] = @Notas, [Codigo_Calle_Envio] = @Codigo_Calle"& _ 
                "_Envio, [Direccion_Envio] = @Direccion_Envio, [Numero_Envio] = @Numero_Envio, [C"& _ 
                "odigo_Postal_Envio] = @Codigo_Postal_Envio, [Poblacion_Envio] = @Poblacion_Envio"& _ 
                ", [Tel_Fijo_Envio] = @Tel_Fijo_Envio, [Tel_Movil_Envio] = @Tel_Movil_Envio, [Ent"& _ 
                "rega_Cliente] = @Entrega_Cliente, [Nota_Ultimo_Pedido1] = @Nota_Ultimo_Pedido1, "& _ 
                "[Nota_Ultimo_Pedido2] = @Nota_Ultimo_Pedido2, [Nota_Ultimo_Pedido3] = @Nota_Ulti"& _ 
                "mo_Pedido3, [Nota_Ultimo_Pedido4] = @Nota_Ultimo_Pedido4, [Tipo_Ultimo_Consumo] "& _ 
                "= @Tipo_Ultimo_Consumo, [Numero_Ultimo_Consumo] = @Numero_Ultimo_Consumo, [Termi"& _ 
                "nal_Ultimo_Consumo] = @Terminal_Ultimo_Consumo, [Fecha_Ultimo_Consumo] = @Fecha_"& _ 
                "Ultimo_Consumo, [Importe_Ultimo_Consumo] = @Importe_Ultimo_Consumo, [Total_Venta"& _ 
                "s_Mes] = @Total_Ventas_Mes, [Numero_Ventas_Mes] = @Numero_Ventas_Mes, [Mes_Venta"& _ 
                "s] = @Mes_Ventas, [Total_Ventas_Anyo] = @Total_Ventas_Anyo, [Numero_Ventas_Anyo]"& _ 
                " = @Numero_Ventas_Anyo, [Anyo_Ventas] = @Anyo_Ventas, [Total_Ventas] = @Total_Ven"& _ 
                "tas, [Numero_Ventas] = @Numero_Ventas, [Codigo_Pulsera] = @Codigo_Pulsera, [Perfi"& _ 
                "l_Plus] = @Perfil_Plus, [E_Mail] = @E_Mail, [Enviar_Documentacion_Email] = @Envia"& _ 
                "r_Documentacion_Email, [TipoDocumento_Cliente] = @TipoDocumento_Cliente, [Serie_U"& _ 
                "ltimo_Consumo] = @Serie_Ultimo_Consumo, [CodigoPaisResidencia_Cliente] = @CodigoP"& _ 
                "aisResidencia_Cliente, [Nombre_Fiscal_Largo] = @Nombre_Fiscal_Largo WHERE (([Cod"& _ 
                "igo] = @Original_Codigo) AND ([Nombre] = @Original_Nombre) AND ([Codigo_Calle] ="& _ 
                " @Original_Codigo_Calle) AND ([Direccion] = @Original_Direccion) AND ([Numero] ="& _ 
                " @Original_Numero) AND ([Codigo_Postal] = @Original_Codigo_Postal) AND ([Poblaci"& _ 
                "on] = @Original_Poblacion) AND ([Tel_Fijo] = @Original_Tel_Fijo) AND ([Tel_Movil]"& _ 
                " = @Original_Tel_Movil) AND ([Nif] = @Original_Nif) AND ([Notas] = @Original_Not"& _ 
                "as) AND ([Codigo_Calle_Envio] = @Original_Codigo_Calle_Envio) AND ([Direccion_En"& _ 
                "vio] = @Original_Direccion_Envio) AND ([Numero_Envio] = @Original_Numero_Envio) A"& _ 
                "ND ([Codigo_Postal_Envio] = @Original_Codigo_Postal_Envio) AND ([Poblacion_Envio"& _ 
                "] = @Original_Poblacion_Envio) AND ([Tel_Fijo_Envio] = @Original_Tel_Fijo_Envio)"& _ 
                " AND ([Tel_Movil_Envio] = @Original_Tel_Movil_Envio) AND ([Entrega_Cliente] = @O"& _ 
                "riginal_Entrega_Cliente) AND ([Nota_Ultimo_Pedido1] = @Original_Nota_Ultimo_Pedi"& _ 
                "do1) AND ([Nota_Ultimo_Pedido2] = @Original_Nota_Ultimo_Pedido2) AND ([Nota_Ulti"& _ 
                "mo_Pedido3] = @Original_Nota_Ultimo_Pedido3) AND ([Nota_Ultimo_Pedido4] = @Origi"& _ 
                "nal_Nota_Ultimo_Pedido4) AND ([Tipo_Ultimo_Consumo] = @Original_Tipo_Ultimo_Cons"& _ 
                "umo) AND ([Numero_Ultimo_Consumo] = @Original_Numero_Ultimo_Consumo) AND ([Termi"& _ 
                "nal_Ultimo_Consumo] = @Original_Terminal_Ultimo_Consumo) AND ([Fecha_Ultimo_Cons"& _ 
                "umo] = @Original_Fecha_Ultimo_Consumo) AND ([Importe_Ultimo_Consumo] = @Original"& _ 
                "_Importe_Ultimo_Consumo) AND ([Total_Ventas_Mes] = @Original_Total_Ventas_Mes) A"& _ 
                "ND ([Numero_Ventas_Mes] = @Original_Numero_Ventas_Mes) AND ([Mes_Ventas] = @Orig"& _ 
                "inal_Mes_Ventas) AND ([Total_Ventas_Anyo] = @Original_Total_Ventas_Anyo) AND ([N"& _ 
                "umero_Ventas_Anyo] = @Original_Numero_Ventas_Anyo) AND ([Anyo_Ventas] = @Origina"& _ 
                "l_Anyo_Ventas) AND ([Total_Ventas] = @Original_Total_Ventas) AND ([Numero_Ventas"& _ 
                "] = @Original_Numero_Ventas) AND ([Codigo_Pulsera] = @Original_Codigo_Pulsera) A"& _ 
                "ND ([Perfil_Plus] = @Original_Perfil_Plus) AND ([E_Mail] = @Original_E_Mail) AND"& _ 
                " ([Enviar_Documentacion_Email] = @Original_Enviar_Documentacion_Email) AND ([Tip"& _ 
                "oDocumento_Cliente] = @Original_TipoDocumento_Cliente) AND ([Serie_Ultimo_Consum"& _ 
                "o] = @Original_Serie_Ultimo_Consumo) AND ([CodigoPaisResidencia_Cliente] = @Orig"& _ 
                "inal_CodigoPaisResidencia_Cliente) AND ([Nombre_Fiscal_Largo] = @Original_Nombre"& _ 
                "_Fiscal_Largo));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Codigo, Nombre, Codigo_Call"& _ 
                "e, Direccion, Numero, Codigo_Postal, Poblacion, Tel_Fijo, Tel_Movil, Nif, Notas,"& _ 
                " Codigo_Calle_Envio, Direccion_Envio, Numero_Envio, Codigo_Postal_Envio, Poblaci"& _ 
                "on_Envio, Tel_Fijo_Envio, Tel_Movil_Envio, Entrega_Cliente, Nota_Ultimo_Pedido1,"& _ 
                " Nota_Ultimo_Pedido2, Nota_Ultimo_Pedido3, Nota_Ultimo_Pedido4, Tipo_Ultimo_Cons"& _ 
                "umo, Numero_Ultimo_Consumo, Terminal_Ultimo_Consumo, Fecha_Ultimo_Consumo, Impor"& _ 
                "te_Ultimo_Consumo, Total_Ventas_Mes, Numero_Ventas_Mes, Mes_Ventas, Total_Ventas"& _ 
                "_Anyo, Numero_Ventas_Anyo, Anyo_Ventas, Total_Ventas, Numero_Ventas, Codigo_Puls"& _ 
                "era, Perfil_Plus, E_Mail, Enviar_Documentacion_Email, TipoDocumento_Cliente, Seri"& _ 
                "e_Ultimo_Consumo, CodigoPaisResidencia_Cliente, Nombre_Fiscal_Largo FROM Cliente"& _ 
                "s_SDO WHERE (Codigo = @Codigo)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Calle", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo_Calle", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Direccion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Direccion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Numero", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Numero", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Postal", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Postal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Poblacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Poblacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tel_Fijo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tel_Fijo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tel_Movil", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tel_Movil", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nif", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nif", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Notas", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Notas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Calle_Envio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo_Calle_Envio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Direccion_Envio", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Direccion_Envio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Numero_Envio", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Numero_Envio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Postal_Envio", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Postal_Envio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Poblacion_Envio", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Poblacion_Envio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tel_Fijo_Envio", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tel_Fijo_Envio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tel_Movil_Envio", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tel_Movil_Envio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Entrega_Cliente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Entrega_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nota_Ultimo_Pedido1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nota_Ultimo_Pedido1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nota_Ultimo_Pedido2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nota_Ultimo_Pedido2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nota_Ultimo_Pedido3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nota_Ultimo_Pedido3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nota_Ultimo_Pedido4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nota_Ultimo_Pedido4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Ultimo_Consumo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Ultimo_Consumo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Numero_Ultimo_Consumo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 0, "Numero_Ultimo_Consumo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal_Ultimo_Consumo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal_Ultimo_Consumo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Ultimo_Consumo", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Ultimo_Consumo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe_Ultimo_Consumo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe_Ultimo_Consumo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_Ventas_Mes", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Ventas_Mes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Numero_Ventas_Mes", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Numero_Ventas_Mes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Mes_Ventas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Mes_Ventas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_Ventas_Anyo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Ventas_Anyo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Numero_Ventas_Anyo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Numero_Ventas_Anyo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Anyo_Ventas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 0, "Anyo_Ventas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_Ventas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Ventas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Numero_Ventas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Numero_Ventas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Pulsera", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Pulsera", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Perfil_Plus", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Perfil_Plus", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@E_Mail", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "E_Mail", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Enviar_Documentacion_Email", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Enviar_Documentacion_Email", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoDocumento_Cliente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "TipoDocumento_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Serie_Ultimo_Consumo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie_Ultimo_Consumo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodigoPaisResidencia_Cliente", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodigoPaisResidencia_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Fiscal_Largo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Fiscal_Largo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Calle", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo_Calle", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Direccion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Direccion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Numero", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Numero", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Postal", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Postal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Poblacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Poblacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tel_Fijo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tel_Fijo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tel_Movil", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tel_Movil", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nif", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nif", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Notas", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Notas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Calle_Envio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo_Calle_Envio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Direccion_Envio", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Direccion_Envio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Numero_Envio", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Numero_Envio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Postal_Envio", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Postal_Envio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Poblacion_Envio", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Poblacion_Envio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tel_Fijo_Envio", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tel_Fijo_Envio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tel_Movil_Envio", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tel_Movil_Envio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Entrega_Cliente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Entrega_Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nota_Ultimo_Pedido1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nota_Ultimo_Pedido1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nota_Ultimo_Pedido2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nota_Ultimo_Pedido2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nota_Ultimo_Pedido3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nota_Ultimo_Pedido3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nota_Ultimo_Pedido4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nota_Ultimo_Pedido4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Ultimo_Consumo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Ultimo_Consumo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Numero_Ultimo_Consumo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 0, "Numero_Ultimo_Consumo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal_Ultimo_Consumo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal_Ultimo_Consumo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Ultimo_Consumo", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Ultimo_Consumo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe_Ultimo_Consumo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe_Ultimo_Consumo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_Ventas_Mes", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Ventas_Mes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Numero_Ventas_Mes", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Numero_Ventas_Mes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Mes_Ventas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Mes_Ventas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_Ventas_Anyo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Ventas_Anyo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Numero_Ventas_Anyo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Numero_Ventas_Anyo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Anyo_Ventas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 0, "Anyo_Ventas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_Ventas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Ventas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Numero_Ventas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Numero_Ventas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Pulsera", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Pulsera", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Perfil_Plus", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Perfil_Plus", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_E_Mail", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "E_Mail", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Enviar_Documentacion_Email", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Enviar_Documentacion_Email", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TipoDocumento_Cliente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "TipoDocumento_Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Serie_Ultimo_Consumo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie_Ultimo_Consumo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodigoPaisResidencia_Cliente", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodigoPaisResidencia_Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Fiscal_Largo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Fiscal_Largo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT        Codigo, Nombre, Codigo_Calle, Direccion, Numero, Codigo_Postal, P"& _ 
                "oblacion, Tel_Fijo, Tel_Movil, Nif, Notas, Codigo_Calle_Envio, Direccion_Envio, "& _ 
                "Numero_Envio, Codigo_Postal_Envio, Poblacion_Envio, Tel_Fijo_Envio, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                 "& _ 
                "        Tel_Movil_Envio, Entrega_Cliente, Nota_Ultimo_Pedido1, Nota_Ultimo_Pedid"& _ 
                "o2, Nota_Ultimo_Pedido3, Nota_Ultimo_Pedido4, Tipo_Ultimo_Consumo, Numero_Ultimo"& _ 
                "_Consumo, Terminal_Ultimo_Consumo, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      "& _ 
                "   Fecha_Ultimo_Consumo, Importe_Ultimo_Consumo, Total_Ventas_Mes, Numero_Ventas_"& _ 
                "Mes, Mes_Ventas, Total_Ventas_Anyo, Numero_Ventas_Anyo, Anyo_Ventas, Total_Venta"& _ 
                "s, Numero_Ventas, Codigo_Pulsera, Perfil_Plus, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"             "& _ 
                "            E_Mail, Enviar_Documentacion_Email, TipoDocumento_Cliente, Serie_Ultimo_"& _ 
                "Consumo, CodigoPaisResidencia_Cliente, Nombre_Fiscal_Largo"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM          "& _ 
                "  Clientes_SDO"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsClientesSDO.Clientes_SDODataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsClientesSDO.Clientes_SDODataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsClientesSDO.Clientes_SDODataTable = New DsClientesSDO.Clientes_SDODataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsClientesSDO.Clientes_SDODataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsClientesSDO) As Integer
            Return Me.Adapter.Update(dataSet, "Clientes_SDO")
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
        Public Overloads Overridable Function Delete(ByVal Original_Codigo As Decimal, ByVal Original_Nombre As String, ByVal Original_Codigo_Calle As Decimal, ByVal Original_Direccion As String, ByVal Original_Numero As String, ByVal Original_Codigo_Postal As String, ByVal Original_Poblacion As String, ByVal Original_Tel_Fijo As String, ByVal Original_Tel_Movil As String, ByVal Original_Nif As String, ByVal Original_Notas As String, ByVal Original_Codigo_Calle_Envio As Decimal, ByVal Original_Direccion_Envio As String, ByVal Original_Numero_Envio As String, ByVal Original_Codigo_Postal_Envio As String, ByVal Original_Poblacion_Envio As String, ByVal Original_Tel_Fijo_Envio As String, ByVal Original_Tel_Movil_Envio As String, ByVal Original_Entrega_Cliente As Decimal, ByVal Original_Nota_Ultimo_Pedido1 As String, ByVal Original_Nota_Ultimo_Pedido2 As String, ByVal Original_Nota_Ultimo_Pedido3 As String, ByVal Original_Nota_Ultimo_Pedido4 As String, ByVal Original_Tipo_Ultimo_Consumo As Decimal, ByVal Original_Numero_Ultimo_Consumo As Decimal, ByVal Original_Terminal_Ultimo_Consumo As Decimal, ByVal Original_Fecha_Ultimo_Consumo As Date, ByVal Original_Importe_Ultimo_Consumo As Decimal, ByVal Original_Total_Ventas_Mes As Decimal, ByVal Original_Numero_Ventas_Mes As Decimal, ByVal Original_Mes_Ventas As Decimal, ByVal Original_Total_Ventas_Anyo As Decimal, ByVal Original_Numero_Ventas_Anyo As Decimal, ByVal Original_Anyo_Ventas As Decimal, ByVal Original_Total_Ventas As Decimal, ByVal Original_Numero_Ventas As Decimal, ByVal Original_Codigo_Pulsera As String, ByVal Original_Perfil_Plus As Decimal, ByVal Original_E_Mail As String, ByVal Original_Enviar_Documentacion_Email As Boolean, ByVal Original_TipoDocumento_Cliente As Decimal, ByVal Original_Serie_Ultimo_Consumo As String, ByVal Original_CodigoPaisResidencia_Cliente As Integer, ByVal Original_Nombre_Fiscal_Largo As String) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Codigo,Decimal)
            If (Original_Nombre Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Nombre,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Codigo_Calle,Decimal)
            If (Original_Direccion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Direccion")
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Direccion,String)
            End If
            If (Original_Numero Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Numero")
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Numero,String)
            End If
            If (Original_Codigo_Postal Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Codigo_Postal")
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Codigo_Postal,String)
            End If
            If (Original_Poblacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Poblacion")
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Poblacion,String)
            End If
            If (Original_Tel_Fijo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Tel_Fijo")
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Tel_Fijo,String)
            End If
            If (Original_Tel_Movil Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Tel_Movil")
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Tel_Movil,String)
            End If
            If (Original_Nif Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nif")
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Nif,String)
            End If
            If (Original_Notas Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Notas")
            Else
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Notas,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_Codigo_Calle_Envio,Decimal)
            If (Original_Direccion_Envio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Direccion_Envio")
            Else
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Direccion_Envio,String)
            End If
            If (Original_Numero_Envio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Numero_Envio")
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_Numero_Envio,String)
            End If
            If (Original_Codigo_Postal_Envio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Codigo_Postal_Envio")
            Else
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_Codigo_Postal_Envio,String)
            End If
            If (Original_Poblacion_Envio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Poblacion_Envio")
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_Poblacion_Envio,String)
            End If
            If (Original_Tel_Fijo_Envio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Tel_Fijo_Envio")
            Else
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_Tel_Fijo_Envio,String)
            End If
            If (Original_Tel_Movil_Envio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Tel_Movil_Envio")
            Else
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_Tel_Movil_Envio,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_Entrega_Cliente,Decimal)
            If (Original_Nota_Ultimo_Pedido1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nota_Ultimo_Pedido1")
            Else
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_Nota_Ultimo_Pedido1,String)
            End If
            If (Original_Nota_Ultimo_Pedido2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nota_Ultimo_Pedido2")
            Else
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_Nota_Ultimo_Pedido2,String)
            End If
            If (Original_Nota_Ultimo_Pedido3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nota_Ultimo_Pedido3")
            Else
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_Nota_Ultimo_Pedido3,String)
            End If
            If (Original_Nota_Ultimo_Pedido4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nota_Ultimo_Pedido4")
            Else
                Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_Nota_Ultimo_Pedido4,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Original_Tipo_Ultimo_Consumo,Decimal)
            Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_Numero_Ultimo_Consumo,Decimal)
            Me.Adapter.DeleteCommand.Parameters(25).Value = CType(Original_Terminal_Ultimo_Consumo,Decimal)
            Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_Fecha_Ultimo_Consumo,Date)
            Me.Adapter.DeleteCommand.Parameters(27).Value = CType(Original_Importe_Ultimo_Consumo,Decimal)
            Me.Adapter.DeleteCommand.Parameters(28).Value = CType(Original_Total_Ventas_Mes,Decimal)
            Me.Adapter.DeleteCommand.Parameters(29).Value = CType(Original_Numero_Ventas_Mes,Decimal)
            Me.Adapter.DeleteCommand.Parameters(30).Value = CType(Original_Mes_Ventas,Decimal)
            Me.Adapter.DeleteCommand.Parameters(31).Value = CType(Original_Total_Ventas_Anyo,Decimal)
            Me.Adapter.DeleteCommand.Parameters(32).Value = CType(Original_Numero_Ventas_Anyo,Decimal)
            Me.Adapter.DeleteCommand.Parameters(33).Value = CType(Original_Anyo_Ventas,Decimal)
            Me.Adapter.DeleteCommand.Parameters(34).Value = CType(Original_Total_Ventas,Decimal)
            Me.Adapter.DeleteCommand.Parameters(35).Value = CType(Original_Numero_Ventas,Decimal)
            If (Original_Codigo_Pulsera Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Codigo_Pulsera")
            Else
                Me.Adapter.DeleteCommand.Parameters(36).Value = CType(Original_Codigo_Pulsera,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(37).Value = CType(Original_Perfil_Plus,Decimal)
            If (Original_E_Mail Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_E_Mail")
            Else
                Me.Adapter.DeleteCommand.Parameters(38).Value = CType(Original_E_Mail,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(39).Value = CType(Original_Enviar_Documentacion_Email,Boolean)
            Me.Adapter.DeleteCommand.Parameters(40).Value = CType(Original_TipoDocumento_Cliente,Decimal)
            If (Original_Serie_Ultimo_Consumo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Serie_Ultimo_Consumo")
            Else
                Me.Adapter.DeleteCommand.Parameters(41).Value = CType(Original_Serie_Ultimo_Consumo,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(42).Value = CType(Original_CodigoPaisResidencia_Cliente,Integer)
            If (Original_Nombre_Fiscal_Largo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Fiscal_Largo")
            Else
                Me.Adapter.DeleteCommand.Parameters(43).Value = CType(Original_Nombre_Fiscal_Largo,String)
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
        Public Overloads Overridable Function Insert(ByVal Codigo As Decimal, ByVal Nombre As String, ByVal Codigo_Calle As Decimal, ByVal Direccion As String, ByVal Numero As String, ByVal Codigo_Postal As String, ByVal Poblacion As String, ByVal Tel_Fijo As String, ByVal Tel_Movil As String, ByVal Nif As String, ByVal Notas As String, ByVal Codigo_Calle_Envio As Decimal, ByVal Direccion_Envio As String, ByVal Numero_Envio As String, ByVal Codigo_Postal_Envio As String, ByVal Poblacion_Envio As String, ByVal Tel_Fijo_Envio As String, ByVal Tel_Movil_Envio As String, ByVal Entrega_Cliente As Decimal, ByVal Nota_Ultimo_Pedido1 As String, ByVal Nota_Ultimo_Pedido2 As String, ByVal Nota_Ultimo_Pedido3 As String, ByVal Nota_Ultimo_Pedido4 As String, ByVal Tipo_Ultimo_Consumo As Decimal, ByVal Numero_Ultimo_Consumo As Decimal, ByVal Terminal_Ultimo_Consumo As Decimal, ByVal Fecha_Ultimo_Consumo As Date, ByVal Importe_Ultimo_Consumo As Decimal, ByVal Total_Ventas_Mes As Decimal, ByVal Numero_Ventas_Mes As Decimal, ByVal Mes_Ventas As Decimal, ByVal Total_Ventas_Anyo As Decimal, ByVal Numero_Ventas_Anyo As Decimal, ByVal Anyo_Ventas As Decimal, ByVal Total_Ventas As Decimal, ByVal Numero_Ventas As Decimal, ByVal Codigo_Pulsera As String, ByVal Perfil_Plus As Decimal, ByVal E_Mail As String, ByVal Enviar_Documentacion_Email As Boolean, ByVal TipoDocumento_Cliente As Decimal, ByVal Serie_Ultimo_Consumo As String, ByVal CodigoPaisResidencia_Cliente As Integer, ByVal Nombre_Fiscal_Largo As String) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Codigo,Decimal)
            If (Nombre Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Nombre,String)
            End If
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(Codigo_Calle,Decimal)
            If (Direccion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Direccion")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Direccion,String)
            End If
            If (Numero Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Numero")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Numero,String)
            End If
            If (Codigo_Postal Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Codigo_Postal")
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Codigo_Postal,String)
            End If
            If (Poblacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Poblacion")
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(Poblacion,String)
            End If
            If (Tel_Fijo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Tel_Fijo")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(Tel_Fijo,String)
            End If
            If (Tel_Movil Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Tel_Movil")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(Tel_Movil,String)
            End If
            If (Nif Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nif")
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(Nif,String)
            End If
            If (Notas Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Notas")
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(Notas,String)
            End If
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(Codigo_Calle_Envio,Decimal)
            If (Direccion_Envio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Direccion_Envio")
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(Direccion_Envio,String)
            End If
            If (Numero_Envio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Numero_Envio")
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(Numero_Envio,String)
            End If
            If (Codigo_Postal_Envio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Codigo_Postal_Envio")
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(Codigo_Postal_Envio,String)
            End If
            If (Poblacion_Envio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Poblacion_Envio")
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(Poblacion_Envio,String)
            End If
            If (Tel_Fijo_Envio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Tel_Fijo_Envio")
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(Tel_Fijo_Envio,String)
            End If
            If (Tel_Movil_Envio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Tel_Movil_Envio")
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(Tel_Movil_Envio,String)
            End If
            Me.Adapter.InsertCommand.Parameters(18).Value = CType(Entrega_Cliente,Decimal)
            If (Nota_Ultimo_Pedido1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nota_Ultimo_Pedido1")
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(Nota_Ultimo_Pedido1,String)
            End If
            If (Nota_Ultimo_Pedido2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nota_Ultimo_Pedido2")
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(Nota_Ultimo_Pedido2,String)
            End If
            If (Nota_Ultimo_Pedido3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nota_Ultimo_Pedido3")
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(Nota_Ultimo_Pedido3,String)
            End If
            If (Nota_Ultimo_Pedido4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nota_Ultimo_Pedido4")
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(Nota_Ultimo_Pedido4,String)
            End If
            Me.Adapter.InsertCommand.Parameters(23).Value = CType(Tipo_Ultimo_Consumo,Decimal)
            Me.Adapter.InsertCommand.Parameters(24).Value = CType(Numero_Ultimo_Consumo,Decimal)
            Me.Adapter.InsertCommand.Parameters(25).Value = CType(Terminal_Ultimo_Consumo,Decimal)
            Me.Adapter.InsertCommand.Parameters(26).Value = CType(Fecha_Ultimo_Consumo,Date)
            Me.Adapter.InsertCommand.Parameters(27).Value = CType(Importe_Ultimo_Consumo,Decimal)
            Me.Adapter.InsertCommand.Parameters(28).Value = CType(Total_Ventas_Mes,Decimal)
            Me.Adapter.InsertCommand.Parameters(29).Value = CType(Numero_Ventas_Mes,Decimal)
            Me.Adapter.InsertCommand.Parameters(30).Value = CType(Mes_Ventas,Decimal)
            Me.Adapter.InsertCommand.Parameters(31).Value = CType(Total_Ventas_Anyo,Decimal)
            Me.Adapter.InsertCommand.Parameters(32).Value = CType(Numero_Ventas_Anyo,Decimal)
            Me.Adapter.InsertCommand.Parameters(33).Value = CType(Anyo_Ventas,Decimal)
            Me.Adapter.InsertCommand.Parameters(34).Value = CType(Total_Ventas,Decimal)
            Me.Adapter.InsertCommand.Parameters(35).Value = CType(Numero_Ventas,Decimal)
            If (Codigo_Pulsera Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Codigo_Pulsera")
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(Codigo_Pulsera,String)
            End If
            Me.Adapter.InsertCommand.Parameters(37).Value = CType(Perfil_Plus,Decimal)
            If (E_Mail Is Nothing) Then
                Throw New Global.System.ArgumentNullException("E_Mail")
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(E_Mail,String)
            End If
            Me.Adapter.InsertCommand.Parameters(39).Value = CType(Enviar_Documentacion_Email,Boolean)
            Me.Adapter.InsertCommand.Parameters(40).Value = CType(TipoDocumento_Cliente,Decimal)
            If (Serie_Ultimo_Consumo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Serie_Ultimo_Consumo")
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(Serie_Ultimo_Consumo,String)
            End If
            Me.Adapter.InsertCommand.Parameters(42).Value = CType(CodigoPaisResidencia_Cliente,Integer)
            If (Nombre_Fiscal_Largo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Fiscal_Largo")
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(Nombre_Fiscal_Largo,String)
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
        Public Overloads Overridable Function Update(ByVal Codigo As Decimal, ByVal Nombre As String, ByVal Codigo_Calle As Decimal, ByVal Direccion As String, ByVal Numero As String, ByVal Codigo_Postal As String, ByVal Poblacion As String, ByVal Tel_Fijo As String, ByVal Tel_Movil As String, ByVal Nif As String, ByVal Notas As String, ByVal Codigo_Calle_Envio As Decimal, ByVal Direccion_Envio As String, ByVal Numero_Envio As String, ByVal Codigo_Postal_Envio As String, ByVal Poblacion_Envio As String, ByVal Tel_Fijo_Envio As String, ByVal Tel_Movil_Envio As String, ByVal Entrega_Cliente As Decimal, ByVal Nota_Ultimo_Pedido1 As String, ByVal Nota_Ultimo_Pedido2 As String, ByVal Nota_Ultimo_Pedido3 As String, ByVal Nota_Ultimo_Pedido4 As String, ByVal Tipo_Ultimo_Consumo As Decimal, ByVal Numero_Ultimo_Consumo As Decimal, ByVal Terminal_Ultimo_Consumo As Decimal, ByVal Fecha_Ultimo_Consumo As Date, ByVal Importe_Ultimo_Consumo As Decimal, ByVal Total_Ventas_Mes As Decimal, ByVal Numero_Ventas_Mes As Decimal, ByVal Mes_Ventas As Decimal, ByVal Total_Ventas_Anyo As Decimal, ByVal Numero_Ventas_Anyo As Decimal, ByVal Anyo_Ventas As Decimal, ByVal Total_Ventas As Decimal, ByVal Numero_Ventas As Decimal, ByVal Codigo_Pulsera As String, ByVal Perfil_Plus As Decimal, ByVal E_Mail As String, ByVal Enviar_Documentacion_Email As Boolean, ByVal TipoDocumento_Cliente As Decimal, ByVal Serie_Ultimo_Consumo As String, ByVal CodigoPaisResidencia_Cliente As Integer, ByVal Nombre_Fiscal_Largo As String, ByVal Original_Codigo As Decimal, ByVal Original_Nombre As String, ByVal Original_Codigo_Calle As Decimal, ByVal Original_Direccion As String, ByVal Original_Numero As String, ByVal Original_Codigo_Postal As String, ByVal Original_Poblacion As String, ByVal Original_Tel_Fijo As String, ByVal Original_Tel_Movil As String, ByVal Original_Nif As String, ByVal Original_Notas As String, ByVal Original_Codigo_Calle_Envio As Decimal, ByVal Original_Direccion_Envio As String, ByVal Original_Numero_Envio As String, ByVal Original_Codigo_Postal_Envio As String, ByVal Original_Poblacion_Envio As String, ByVal Original_Tel_Fijo_Envio As String, ByVal Original_Tel_Movil_Envio As String, ByVal Original_Entrega_Cliente As Decimal, ByVal Original_Nota_Ultimo_Pedido1 As String, ByVal Original_Nota_Ultimo_Pedido2 As String, ByVal Original_Nota_Ultimo_Pedido3 As String, ByVal Original_Nota_Ultimo_Pedido4 As String, ByVal Original_Tipo_Ultimo_Consumo As Decimal, ByVal Original_Numero_Ultimo_Consumo As Decimal, ByVal Original_Terminal_Ultimo_Consumo As Decimal, ByVal Original_Fecha_Ultimo_Consumo As Date, ByVal Original_Importe_Ultimo_Consumo As Decimal, ByVal Original_Total_Ventas_Mes As Decimal, ByVal Original_Numero_Ventas_Mes As Decimal, ByVal Original_Mes_Ventas As Decimal, ByVal Original_Total_Ventas_Anyo As Decimal, ByVal Original_Numero_Ventas_Anyo As Decimal, ByVal Original_Anyo_Ventas As Decimal, ByVal Original_Total_Ventas As Decimal, ByVal Original_Numero_Ventas As Decimal, ByVal Original_Codigo_Pulsera As String, ByVal Original_Perfil_Plus As Decimal, ByVal Original_E_Mail As String, ByVal Original_Enviar_Documentacion_Email As Boolean, ByVal Original_TipoDocumento_Cliente As Decimal, ByVal Original_Serie_Ultimo_Consumo As String, ByVal Original_CodigoPaisResidencia_Cliente As Integer, ByVal Original_Nombre_Fiscal_Largo As String) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Codigo,Decimal)
            If (Nombre Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Nombre,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Codigo_Calle,Decimal)
            If (Direccion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Direccion")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Direccion,String)
            End If
            If (Numero Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Numero")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Numero,String)
            End If
            If (Codigo_Postal Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Codigo_Postal")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Codigo_Postal,String)
            End If
            If (Poblacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Poblacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Poblacion,String)
            End If
            If (Tel_Fijo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Tel_Fijo")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Tel_Fijo,String)
            End If
            If (Tel_Movil Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Tel_Movil")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Tel_Movil,String)
            End If
            If (Nif Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nif")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Nif,String)
            End If
            If (Notas Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Notas")
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Notas,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Codigo_Calle_Envio,Decimal)
            If (Direccion_Envio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Direccion_Envio")
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Direccion_Envio,String)
            End If
            If (Numero_Envio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Numero_Envio")
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Numero_Envio,String)
            End If
            If (Codigo_Postal_Envio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Codigo_Postal_Envio")
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Codigo_Postal_Envio,String)
            End If
            If (Poblacion_Envio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Poblacion_Envio")
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Poblacion_Envio,String)
            End If
            If (Tel_Fijo_Envio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Tel_Fijo_Envio")
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Tel_Fijo_Envio,String)
            End If
            If (Tel_Movil_Envio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Tel_Movil_Envio")
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Tel_Movil_Envio,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Entrega_Cliente,Decimal)
            If (Nota_Ultimo_Pedido1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nota_Ultimo_Pedido1")
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Nota_Ultimo_Pedido1,String)
            End If
            If (Nota_Ultimo_Pedido2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nota_Ultimo_Pedido2")
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Nota_Ultimo_Pedido2,String)
            End If
            If (Nota_Ultimo_Pedido3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nota_Ultimo_Pedido3")
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Nota_Ultimo_Pedido3,String)
            End If
            If (Nota_Ultimo_Pedido4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nota_Ultimo_Pedido4")
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Nota_Ultimo_Pedido4,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Tipo_Ultimo_Consumo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Numero_Ultimo_Consumo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Terminal_Ultimo_Consumo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Fecha_Ultimo_Consumo,Date)
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Importe_Ultimo_Consumo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Total_Ventas_Mes,Decimal)
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Numero_Ventas_Mes,Decimal)
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Mes_Ventas,Decimal)
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Total_Ventas_Anyo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Numero_Ventas_Anyo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Anyo_Ventas,Decimal)
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Total_Ventas,Decimal)
            Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Numero_Ventas,Decimal)
            If (Codigo_Pulsera Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Codigo_Pulsera")
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Codigo_Pulsera,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Perfil_Plus,Decimal)
            If (E_Mail Is Nothing) Then
                Throw New Global.System.ArgumentNullException("E_Mail")
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(E_Mail,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Enviar_Documentacion_Email,Boolean)
            Me.Adapter.UpdateCommand.Parameters(40).Value = CType(TipoDocumento_Cliente,Decimal)
            If (Serie_Ultimo_Consumo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Serie_Ultimo_Consumo")
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Serie_Ultimo_Consumo,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(42).Value = CType(CodigoPaisResidencia_Cliente,Integer)
            If (Nombre_Fiscal_Largo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Fiscal_Largo")
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Nombre_Fiscal_Largo,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Original_Codigo,Decimal)
            If (Original_Nombre Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre")
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Original_Nombre,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Original_Codigo_Calle,Decimal)
            If (Original_Direccion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Direccion")
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Original_Direccion,String)
            End If
            If (Original_Numero Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Numero")
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Original_Numero,String)
            End If
            If (Original_Codigo_Postal Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Codigo_Postal")
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Original_Codigo_Postal,String)
            End If
            If (Original_Poblacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Poblacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Original_Poblacion,String)
            End If
            If (Original_Tel_Fijo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Tel_Fijo")
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(Original_Tel_Fijo,String)
            End If
            If (Original_Tel_Movil Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Tel_Movil")
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Original_Tel_Movil,String)
            End If
            If (Original_Nif Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nif")
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(Original_Nif,String)
            End If
            If (Original_Notas Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Notas")
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Original_Notas,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(55).Value = CType(Original_Codigo_Calle_Envio,Decimal)
            If (Original_Direccion_Envio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Direccion_Envio")
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Original_Direccion_Envio,String)
            End If
            If (Original_Numero_Envio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Numero_Envio")
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(Original_Numero_Envio,String)
            End If
            If (Original_Codigo_Postal_Envio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Codigo_Postal_Envio")
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Original_Codigo_Postal_Envio,String)
            End If
            If (Original_Poblacion_Envio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Poblacion_Envio")
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(Original_Poblacion_Envio,String)
            End If
            If (Original_Tel_Fijo_Envio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Tel_Fijo_Envio")
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Original_Tel_Fijo_Envio,String)
            End If
            If (Original_Tel_Movil_Envio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Tel_Movil_Envio")
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(Original_Tel_Movil_Envio,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Original_Entrega_Cliente,Decimal)
            If (Original_Nota_Ultimo_Pedido1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nota_Ultimo_Pedido1")
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(Original_Nota_Ultimo_Pedido1,String)
            End If
            If (Original_Nota_Ultimo_Pedido2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nota_Ultimo_Pedido2")
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Original_Nota_Ultimo_Pedido2,String)
            End If
            If (Original_Nota_Ultimo_Pedido3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nota_Ultimo_Pedido3")
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(Original_Nota_Ultimo_Pedido3,String)
            End If
            If (Original_Nota_Ultimo_Pedido4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nota_Ultimo_Pedido4")
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Original_Nota_Ultimo_Pedido4,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(67).Value = CType(Original_Tipo_Ultimo_Consumo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Original_Numero_Ultimo_Consumo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(69).Value = CType(Original_Terminal_Ultimo_Consumo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Original_Fecha_Ultimo_Consumo,Date)
            Me.Adapter.UpdateCommand.Parameters(71).Value = CType(Original_Importe_Ultimo_Consumo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Original_Total_Ventas_Mes,Decimal)
            Me.Adapter.UpdateCommand.Parameters(73).Value = CType(Original_Numero_Ventas_Mes,Decimal)
            Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Original_Mes_Ventas,Decimal)
            Me.Adapter.UpdateCommand.Parameters(75).Value = CType(Original_Total_Ventas_Anyo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Original_Numero_Ventas_Anyo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(77).Value = CType(Original_Anyo_Ventas,Decimal)
            Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Original_Total_Ventas,Decimal)
            Me.Adapter.UpdateCommand.Parameters(79).Value = CType(Original_Numero_Ventas,Decimal)
            If (Original_Codigo_Pulsera Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Codigo_Pulsera")
            Else
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(Original_Codigo_Pulsera,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(81).Value = CType(Original_Perfil_Plus,Decimal)
            If (Original_E_Mail Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_E_Mail")
            Else
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Original_E_Mail,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(83).Value = CType(Original_Enviar_Documentacion_Email,Boolean)
            Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Original_TipoDocumento_Cliente,Decimal)
            If (Original_Serie_Ultimo_Consumo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Serie_Ultimo_Consumo")
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(Original_Serie_Ultimo_Consumo,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(86).Value = CType(Original_CodigoPaisResidencia_Cliente,Integer)
            If (Original_Nombre_Fiscal_Largo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Fiscal_Largo")
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(Original_Nombre_Fiscal_Largo,String)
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
        Public Overloads Overridable Function Update(ByVal Nombre As String, ByVal Codigo_Calle As Decimal, ByVal Direccion As String, ByVal Numero As String, ByVal Codigo_Postal As String, ByVal Poblacion As String, ByVal Tel_Fijo As String, ByVal Tel_Movil As String, ByVal Nif As String, ByVal Notas As String, ByVal Codigo_Calle_Envio As Decimal, ByVal Direccion_Envio As String, ByVal Numero_Envio As String, ByVal Codigo_Postal_Envio As String, ByVal Poblacion_Envio As String, ByVal Tel_Fijo_Envio As String, ByVal Tel_Movil_Envio As String, ByVal Entrega_Cliente As Decimal, ByVal Nota_Ultimo_Pedido1 As String, ByVal Nota_Ultimo_Pedido2 As String, ByVal Nota_Ultimo_Pedido3 As String, ByVal Nota_Ultimo_Pedido4 As String, ByVal Tipo_Ultimo_Consumo As Decimal, ByVal Numero_Ultimo_Consumo As Decimal, ByVal Terminal_Ultimo_Consumo As Decimal, ByVal Fecha_Ultimo_Consumo As Date, ByVal Importe_Ultimo_Consumo As Decimal, ByVal Total_Ventas_Mes As Decimal, ByVal Numero_Ventas_Mes As Decimal, ByVal Mes_Ventas As Decimal, ByVal Total_Ventas_Anyo As Decimal, ByVal Numero_Ventas_Anyo As Decimal, ByVal Anyo_Ventas As Decimal, ByVal Total_Ventas As Decimal, ByVal Numero_Ventas As Decimal, ByVal Codigo_Pulsera As String, ByVal Perfil_Plus As Decimal, ByVal E_Mail As String, ByVal Enviar_Documentacion_Email As Boolean, ByVal TipoDocumento_Cliente As Decimal, ByVal Serie_Ultimo_Consumo As String, ByVal CodigoPaisResidencia_Cliente As Integer, ByVal Nombre_Fiscal_Largo As String, ByVal Original_Codigo As Decimal, ByVal Original_Nombre As String, ByVal Original_Codigo_Calle As Decimal, ByVal Original_Direccion As String, ByVal Original_Numero As String, ByVal Original_Codigo_Postal As String, ByVal Original_Poblacion As String, ByVal Original_Tel_Fijo As String, ByVal Original_Tel_Movil As String, ByVal Original_Nif As String, ByVal Original_Notas As String, ByVal Original_Codigo_Calle_Envio As Decimal, ByVal Original_Direccion_Envio As String, ByVal Original_Numero_Envio As String, ByVal Original_Codigo_Postal_Envio As String, ByVal Original_Poblacion_Envio As String, ByVal Original_Tel_Fijo_Envio As String, ByVal Original_Tel_Movil_Envio As String, ByVal Original_Entrega_Cliente As Decimal, ByVal Original_Nota_Ultimo_Pedido1 As String, ByVal Original_Nota_Ultimo_Pedido2 As String, ByVal Original_Nota_Ultimo_Pedido3 As String, ByVal Original_Nota_Ultimo_Pedido4 As String, ByVal Original_Tipo_Ultimo_Consumo As Decimal, ByVal Original_Numero_Ultimo_Consumo As Decimal, ByVal Original_Terminal_Ultimo_Consumo As Decimal, ByVal Original_Fecha_Ultimo_Consumo As Date, ByVal Original_Importe_Ultimo_Consumo As Decimal, ByVal Original_Total_Ventas_Mes As Decimal, ByVal Original_Numero_Ventas_Mes As Decimal, ByVal Original_Mes_Ventas As Decimal, ByVal Original_Total_Ventas_Anyo As Decimal, ByVal Original_Numero_Ventas_Anyo As Decimal, ByVal Original_Anyo_Ventas As Decimal, ByVal Original_Total_Ventas As Decimal, ByVal Original_Numero_Ventas As Decimal, ByVal Original_Codigo_Pulsera As String, ByVal Original_Perfil_Plus As Decimal, ByVal Original_E_Mail As String, ByVal Original_Enviar_Documentacion_Email As Boolean, ByVal Original_TipoDocumento_Cliente As Decimal, ByVal Original_Serie_Ultimo_Consumo As String, ByVal Original_CodigoPaisResidencia_Cliente As Integer, ByVal Original_Nombre_Fiscal_Largo As String) As Integer
            Return Me.Update(Original_Codigo, Nombre, Codigo_Calle, Direccion, Numero, Codigo_Postal, Poblacion, Tel_Fijo, Tel_Movil, Nif, Notas, Codigo_Calle_Envio, Direccion_Envio, Numero_Envio, Codigo_Postal_Envio, Poblacion_Envio, Tel_Fijo_Envio, Tel_Movil_Envio, Entrega_Cliente, Nota_Ultimo_Pedido1, Nota_Ultimo_Pedido2, Nota_Ultimo_Pedido3, Nota_Ultimo_Pedido4, Tipo_Ultimo_Consumo, Numero_Ultimo_Consumo, Terminal_Ultimo_Consumo, Fecha_Ultimo_Consumo, Importe_Ultimo_Consumo, Total_Ventas_Mes, Numero_Ventas_Mes, Mes_Ventas, Total_Ventas_Anyo, Numero_Ventas_Anyo, Anyo_Ventas, Total_Ventas, Numero_Ventas, Codigo_Pulsera, Perfil_Plus, E_Mail, Enviar_Documentacion_Email, TipoDocumento_Cliente, Serie_Ultimo_Consumo, CodigoPaisResidencia_Cliente, Nombre_Fiscal_Largo, Original_Codigo, Original_Nombre, Original_Codigo_Calle, Original_Direccion, Original_Numero, Original_Codigo_Postal, Original_Poblacion, Original_Tel_Fijo, Original_Tel_Movil, Original_Nif, Original_Notas, Original_Codigo_Calle_Envio, Original_Direccion_Envio, Original_Numero_Envio, Original_Codigo_Postal_Envio, Original_Poblacion_Envio, Original_Tel_Fijo_Envio, Original_Tel_Movil_Envio, Original_Entrega_Cliente, Original_Nota_Ultimo_Pedido1, Original_Nota_Ultimo_Pedido2, Original_Nota_Ultimo_Pedido3, Original_Nota_Ultimo_Pedido4, Original_Tipo_Ultimo_Consumo, Original_Numero_Ultimo_Consumo, Original_Terminal_Ultimo_Consumo, Original_Fecha_Ultimo_Consumo, Original_Importe_Ultimo_Consumo, Original_Total_Ventas_Mes, Original_Numero_Ventas_Mes, Original_Mes_Ventas, Original_Total_Ventas_Anyo, Original_Numero_Ventas_Anyo, Original_Anyo_Ventas, Original_Total_Ventas, Original_Numero_Ventas, Original_Codigo_Pulsera, Original_Perfil_Plus, Original_E_Mail, Original_Enviar_Documentacion_Email, Original_TipoDocumento_Cliente, Original_Serie_Ultimo_Consumo, Original_CodigoPaisResidencia_Cliente, Original_Nombre_Fiscal_Largo)
        End Function
    End Class
    
End Namespace
