Option Strict Off
Option Explicit On

Namespace DsConfigFidelizacionTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Config_FidelizacionTableAdapter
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
            tableMapping.DataSetTable = "Config_Fidelizacion"
            tableMapping.ColumnMappings.Add("Codigo", "Codigo")
            tableMapping.ColumnMappings.Add("Por_Cada_x_Euros", "Por_Cada_x_Euros")
            tableMapping.ColumnMappings.Add("Regalar_x_Puntos", "Regalar_x_Puntos")
            tableMapping.ColumnMappings.Add("Puntos_Minimos", "Puntos_Minimos")
            tableMapping.ColumnMappings.Add("Puntos_Extras", "Puntos_Extras")
            tableMapping.ColumnMappings.Add("Importe_Superior_a", "Importe_Superior_a")
            tableMapping.ColumnMappings.Add("DarPuntos_CompraMinima", "DarPuntos_CompraMinima")
            tableMapping.ColumnMappings.Add("Son_XX_Puntos", "Son_XX_Puntos")
            tableMapping.ColumnMappings.Add("Emitir_Comprobante_Pago", "Emitir_Comprobante_Pago")
            tableMapping.ColumnMappings.Add("Cada_Centimo", "Cada_Centimo")
            tableMapping.ColumnMappings.Add("Conexion", "Conexion")
            tableMapping.ColumnMappings.Add("Servidor", "Servidor")
            tableMapping.ColumnMappings.Add("InstanciaSQL", "InstanciaSQL")
            tableMapping.ColumnMappings.Add("Usuario", "Usuario")
            tableMapping.ColumnMappings.Add("Password", "Password")
            tableMapping.ColumnMappings.Add("Activar_Conexion", "Activar_Conexion")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [Config_Fidelizacion] WHERE (([Codigo] = @Original_Codigo) AND ([Por"& _ 
                "_Cada_x_Euros] = @Original_Por_Cada_x_Euros) AND ([Regalar_x_Puntos] = @Origina"& _ 
                "l_Regalar_x_Puntos) AND ([Puntos_Minimos] = @Original_Puntos_Minimos) AND ([Pun"& _ 
                "tos_Extras] = @Original_Puntos_Extras) AND ([Importe_Superior_a] = @Original_Im"& _ 
                "porte_Superior_a) AND ([DarPuntos_CompraMinima] = @Original_DarPuntos_CompraMini"& _ 
                "ma) AND ([Emitir_Comprobante_Pago] = @Original_Emitir_Comprobante_Pago) AND ([S"& _ 
                "on_XX_Puntos] = @Original_Son_XX_Puntos) AND ([Cada_Centimo] = @Original_Cada_Ce"& _ 
                "ntimo) AND ([Conexion] = @Original_Conexion) AND ([InstanciaSQL] = @Original_Ins"& _ 
                "tanciaSQL) AND ([Password] = @Original_Password) AND ([Servidor] = @Original_Ser"& _ 
                "vidor) AND ([Usuario] = @Original_Usuario) AND ([Activar_Conexion] = @Original_A"& _ 
                "ctivar_Conexion))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Codigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Por_Cada_x_Euros", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 7, 2, "Por_Cada_x_Euros", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Regalar_x_Puntos", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 7, 2, "Regalar_x_Puntos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Puntos_Minimos", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 7, 2, "Puntos_Minimos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Puntos_Extras", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 7, 2, "Puntos_Extras", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe_Superior_a", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 7, 2, "Importe_Superior_a", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DarPuntos_CompraMinima", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 7, 2, "DarPuntos_CompraMinima", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Emitir_Comprobante_Pago", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Emitir_Comprobante_Pago", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Son_XX_Puntos", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 7, 2, "Son_XX_Puntos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cada_Centimo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 7, 0, "Cada_Centimo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Conexion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Conexion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InstanciaSQL", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InstanciaSQL", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Password", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Password", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Servidor", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Servidor", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Usuario", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Usuario", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Activar_Conexion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Conexion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [Config_Fidelizacion] ([Codigo], [Por_Cada_x_Euros], [Regalar_x_Punt"& _ 
                "os], [Puntos_Minimos], [Puntos_Extras], [Importe_Superior_a], [DarPuntos_CompraM"& _ 
                "inima], [Emitir_Comprobante_Pago], [Son_XX_Puntos], [Cada_Centimo], [Conexion], "& _ 
                "[InstanciaSQL], [Password], [Servidor], [Usuario], [Activar_Conexion]) VALUES (@"& _ 
                "Codigo, @Por_Cada_x_Euros, @Regalar_x_Puntos, @Puntos_Minimos, @Puntos_Extras, @"& _ 
                "Importe_Superior_a, @DarPuntos_CompraMinima, @Emitir_Comprobante_Pago, @Son_XX_P"& _ 
                "untos, @Cada_Centimo, @Conexion, @InstanciaSQL, @Password, @Servidor, @Usuario, "& _ 
                "@Activar_Conexion);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Codigo, Por_Cada_x_Euros, Regalar_x_Puntos, Puntos_Mini"& _ 
                "mos, Puntos_Extras, Importe_Superior_a, DarPuntos_CompraMinima, Emitir_Comprobant"& _ 
                "e_Pago, Son_XX_Puntos, Cada_Centimo, Conexion, InstanciaSQL, Password, Servidor,"& _ 
                " Usuario, Activar_Conexion FROM Config_Fidelizacion WHERE (Codigo = @Codigo)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Por_Cada_x_Euros", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 7, 2, "Por_Cada_x_Euros", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Regalar_x_Puntos", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 7, 2, "Regalar_x_Puntos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Puntos_Minimos", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 7, 2, "Puntos_Minimos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Puntos_Extras", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 7, 2, "Puntos_Extras", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe_Superior_a", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 7, 2, "Importe_Superior_a", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DarPuntos_CompraMinima", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 7, 2, "DarPuntos_CompraMinima", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Emitir_Comprobante_Pago", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Emitir_Comprobante_Pago", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Son_XX_Puntos", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 7, 2, "Son_XX_Puntos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cada_Centimo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 7, 0, "Cada_Centimo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Conexion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Conexion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InstanciaSQL", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InstanciaSQL", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Password", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Password", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Servidor", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Servidor", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Usuario", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Usuario", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Activar_Conexion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Conexion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [Config_Fidelizacion] SET [Codigo] = @Codigo, [Por_Cada_x_Euros] = @Por_C"& _ 
                "ada_x_Euros, [Regalar_x_Puntos] = @Regalar_x_Puntos, [Puntos_Minimos] = @Puntos"& _ 
                "_Minimos, [Puntos_Extras] = @Puntos_Extras, [Importe_Superior_a] = @Importe_Supe"& _ 
                "rior_a, [DarPuntos_CompraMinima] = @DarPuntos_CompraMinima, [Emitir_Comprobante_"& _ 
                "Pago] = @Emitir_Comprobante_Pago, [Son_XX_Puntos] = @Son_XX_Puntos, [Cada_Centim"& _ 
                "o] = @Cada_Centimo, [Conexion] = @Conexion, [InstanciaSQL] = @InstanciaSQL, [Pas"& _ 
                "sword] = @Password, [Servidor] = @Servidor, [Usuario] = @Usuario, [Activar_Conex"& _ 
                "ion] = @Activar_Conexion WHERE (([Codigo] = @Original_Codigo) AND ([Por_Cada_x_E"& _ 
                "uros] = @Original_Por_Cada_x_Euros) AND ([Regalar_x_Puntos] = @Original_Regalar_"& _ 
                "x_Puntos) AND ([Puntos_Minimos] = @Original_Puntos_Minimos) AND ([Puntos_Extras]"& _ 
                " = @Original_Puntos_Extras) AND ([Importe_Superior_a] = @Original_Importe_Superi"& _ 
                "or_a) AND ([DarPuntos_CompraMinima] = @Original_DarPuntos_CompraMinima) AND ([Em"& _ 
                "itir_Comprobante_Pago] = @Original_Emitir_Comprobante_Pago) AND ([Son_XX_Puntos]"& _ 
                " = @Original_Son_XX_Puntos) AND ([Cada_Centimo] = @Original_Cada_Centimo) AND (["& _ 
                "Conexion] = @Original_Conexion) AND ([InstanciaSQL] = @Original_InstanciaSQL) AN"& _ 
                "D ([Password] = @Original_Password) AND ([Servidor] = @Original_Servidor) AND (["& _ 
                "Usuario] = @Original_Usuario) AND ([Activar_Conexion] = @Original_Activar_Conexi"& _ 
                "on));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Codigo, Por_Cada_x_Euros, Regalar_x_Puntos, Puntos_Mini"& _ 
                "mos, Puntos_Extras, Importe_Superior_a, DarPuntos_CompraMinima, Emitir_Comprobant"& _ 
                "e_Pago, Son_XX_Puntos, Cada_Centimo, Conexion, InstanciaSQL, Password, Servidor,"& _ 
                " Usuario, Activar_Conexion FROM Config_Fidelizacion WHERE (Codigo = @Codigo)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Por_Cada_x_Euros", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 7, 2, "Por_Cada_x_Euros", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Regalar_x_Puntos", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 7, 2, "Regalar_x_Puntos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Puntos_Minimos", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 7, 2, "Puntos_Minimos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Puntos_Extras", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 7, 2, "Puntos_Extras", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe_Superior_a", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 7, 2, "Importe_Superior_a", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DarPuntos_CompraMinima", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 7, 2, "DarPuntos_CompraMinima", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Emitir_Comprobante_Pago", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Emitir_Comprobante_Pago", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Son_XX_Puntos", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 7, 2, "Son_XX_Puntos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cada_Centimo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 7, 0, "Cada_Centimo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Conexion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Conexion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InstanciaSQL", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InstanciaSQL", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Password", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Password", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Servidor", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Servidor", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Usuario", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Usuario", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Activar_Conexion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Conexion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Codigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Por_Cada_x_Euros", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 7, 2, "Por_Cada_x_Euros", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Regalar_x_Puntos", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 7, 2, "Regalar_x_Puntos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Puntos_Minimos", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 7, 2, "Puntos_Minimos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Puntos_Extras", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 7, 2, "Puntos_Extras", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe_Superior_a", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 7, 2, "Importe_Superior_a", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DarPuntos_CompraMinima", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 7, 2, "DarPuntos_CompraMinima", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Emitir_Comprobante_Pago", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Emitir_Comprobante_Pago", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Son_XX_Puntos", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 7, 2, "Son_XX_Puntos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cada_Centimo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 7, 0, "Cada_Centimo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Conexion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Conexion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InstanciaSQL", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InstanciaSQL", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Password", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Password", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Servidor", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Servidor", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Usuario", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Usuario", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Activar_Conexion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Conexion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT Codigo, Por_Cada_x_Euros, Regalar_x_Puntos, Puntos_Minimos, Puntos_Extras"& _ 
                ", Importe_Superior_a, DarPuntos_CompraMinima, Emitir_Comprobante_Pago, Son_XX_Pu"& _ 
                "ntos, Cada_Centimo, Conexion, InstanciaSQL, Password, Servidor, Usuario, Activar"& _ 
                "_Conexion FROM Config_Fidelizacion"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsConfigFidelizacion.Config_FidelizacionDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsConfigFidelizacion.Config_FidelizacionDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsConfigFidelizacion.Config_FidelizacionDataTable = New DsConfigFidelizacion.Config_FidelizacionDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsConfigFidelizacion.Config_FidelizacionDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsConfigFidelizacion) As Integer
            Return Me.Adapter.Update(dataSet, "Config_Fidelizacion")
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
        Public Overloads Overridable Function Delete(ByVal Original_Codigo As Decimal, ByVal Original_Por_Cada_x_Euros As Decimal, ByVal Original_Regalar_x_Puntos As Decimal, ByVal Original_Puntos_Minimos As Decimal, ByVal Original_Puntos_Extras As Decimal, ByVal Original_Importe_Superior_a As Decimal, ByVal Original_DarPuntos_CompraMinima As Decimal, ByVal Original_Emitir_Comprobante_Pago As Boolean, ByVal Original_Son_XX_Puntos As Decimal, ByVal Original_Cada_Centimo As Decimal, ByVal Original_Conexion As String, ByVal Original_InstanciaSQL As String, ByVal Original_Password As String, ByVal Original_Servidor As String, ByVal Original_Usuario As String, ByVal Original_Activar_Conexion As Boolean) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Codigo,Decimal)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Por_Cada_x_Euros,Decimal)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Regalar_x_Puntos,Decimal)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Puntos_Minimos,Decimal)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Puntos_Extras,Decimal)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Importe_Superior_a,Decimal)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_DarPuntos_CompraMinima,Decimal)
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Emitir_Comprobante_Pago,Boolean)
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Son_XX_Puntos,Decimal)
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Cada_Centimo,Decimal)
            If (Original_Conexion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Conexion")
            Else
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Conexion,String)
            End If
            If (Original_InstanciaSQL Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_InstanciaSQL")
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_InstanciaSQL,String)
            End If
            If (Original_Password Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Password")
            Else
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Password,String)
            End If
            If (Original_Servidor Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Servidor")
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_Servidor,String)
            End If
            If (Original_Usuario Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Usuario")
            Else
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_Usuario,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_Activar_Conexion,Boolean)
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
        Public Overloads Overridable Function Insert(ByVal Codigo As Decimal, ByVal Por_Cada_x_Euros As Decimal, ByVal Regalar_x_Puntos As Decimal, ByVal Puntos_Minimos As Decimal, ByVal Puntos_Extras As Decimal, ByVal Importe_Superior_a As Decimal, ByVal DarPuntos_CompraMinima As Decimal, ByVal Emitir_Comprobante_Pago As Boolean, ByVal Son_XX_Puntos As Decimal, ByVal Cada_Centimo As Decimal, ByVal Conexion As String, ByVal InstanciaSQL As String, ByVal Password As String, ByVal Servidor As String, ByVal Usuario As String, ByVal Activar_Conexion As Boolean) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Codigo,Decimal)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(Por_Cada_x_Euros,Decimal)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(Regalar_x_Puntos,Decimal)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(Puntos_Minimos,Decimal)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(Puntos_Extras,Decimal)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(Importe_Superior_a,Decimal)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(DarPuntos_CompraMinima,Decimal)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(Emitir_Comprobante_Pago,Boolean)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(Son_XX_Puntos,Decimal)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(Cada_Centimo,Decimal)
            If (Conexion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Conexion")
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(Conexion,String)
            End If
            If (InstanciaSQL Is Nothing) Then
                Throw New Global.System.ArgumentNullException("InstanciaSQL")
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(InstanciaSQL,String)
            End If
            If (Password Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Password")
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(Password,String)
            End If
            If (Servidor Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Servidor")
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(Servidor,String)
            End If
            If (Usuario Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Usuario")
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(Usuario,String)
            End If
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(Activar_Conexion,Boolean)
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
        Public Overloads Overridable Function Update(ByVal Codigo As Decimal, ByVal Por_Cada_x_Euros As Decimal, ByVal Regalar_x_Puntos As Decimal, ByVal Puntos_Minimos As Decimal, ByVal Puntos_Extras As Decimal, ByVal Importe_Superior_a As Decimal, ByVal DarPuntos_CompraMinima As Decimal, ByVal Emitir_Comprobante_Pago As Boolean, ByVal Son_XX_Puntos As Decimal, ByVal Cada_Centimo As Decimal, ByVal Conexion As String, ByVal InstanciaSQL As String, ByVal Password As String, ByVal Servidor As String, ByVal Usuario As String, ByVal Activar_Conexion As Boolean, ByVal Original_Codigo As Decimal, ByVal Original_Por_Cada_x_Euros As Decimal, ByVal Original_Regalar_x_Puntos As Decimal, ByVal Original_Puntos_Minimos As Decimal, ByVal Original_Puntos_Extras As Decimal, ByVal Original_Importe_Superior_a As Decimal, ByVal Original_DarPuntos_CompraMinima As Decimal, ByVal Original_Emitir_Comprobante_Pago As Boolean, ByVal Original_Son_XX_Puntos As Decimal, ByVal Original_Cada_Centimo As Decimal, ByVal Original_Conexion As String, ByVal Original_InstanciaSQL As String, ByVal Original_Password As String, ByVal Original_Servidor As String, ByVal Original_Usuario As String, ByVal Original_Activar_Conexion As Boolean) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Codigo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Por_Cada_x_Euros,Decimal)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Regalar_x_Puntos,Decimal)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Puntos_Minimos,Decimal)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Puntos_Extras,Decimal)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Importe_Superior_a,Decimal)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(DarPuntos_CompraMinima,Decimal)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Emitir_Comprobante_Pago,Boolean)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Son_XX_Puntos,Decimal)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Cada_Centimo,Decimal)
            If (Conexion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Conexion")
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Conexion,String)
            End If
            If (InstanciaSQL Is Nothing) Then
                Throw New Global.System.ArgumentNullException("InstanciaSQL")
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(InstanciaSQL,String)
            End If
            If (Password Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Password")
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Password,String)
            End If
            If (Servidor Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Servidor")
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Servidor,String)
            End If
            If (Usuario Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Usuario")
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Usuario,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Activar_Conexion,Boolean)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_Codigo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_Por_Cada_x_Euros,Decimal)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_Regalar_x_Puntos,Decimal)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_Puntos_Minimos,Decimal)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_Puntos_Extras,Decimal)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_Importe_Superior_a,Decimal)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_DarPuntos_CompraMinima,Decimal)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_Emitir_Comprobante_Pago,Boolean)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_Son_XX_Puntos,Decimal)
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_Cada_Centimo,Decimal)
            If (Original_Conexion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Conexion")
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_Conexion,String)
            End If
            If (Original_InstanciaSQL Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_InstanciaSQL")
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_InstanciaSQL,String)
            End If
            If (Original_Password Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Password")
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_Password,String)
            End If
            If (Original_Servidor Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Servidor")
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_Servidor,String)
            End If
            If (Original_Usuario Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Usuario")
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Original_Usuario,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Original_Activar_Conexion,Boolean)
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
        Public Overloads Overridable Function Update(ByVal Por_Cada_x_Euros As Decimal, ByVal Regalar_x_Puntos As Decimal, ByVal Puntos_Minimos As Decimal, ByVal Puntos_Extras As Decimal, ByVal Importe_Superior_a As Decimal, ByVal DarPuntos_CompraMinima As Decimal, ByVal Emitir_Comprobante_Pago As Boolean, ByVal Son_XX_Puntos As Decimal, ByVal Cada_Centimo As Decimal, ByVal Conexion As String, ByVal InstanciaSQL As String, ByVal Password As String, ByVal Servidor As String, ByVal Usuario As String, ByVal Activar_Conexion As Boolean, ByVal Original_Codigo As Decimal, ByVal Original_Por_Cada_x_Euros As Decimal, ByVal Original_Regalar_x_Puntos As Decimal, ByVal Original_Puntos_Minimos As Decimal, ByVal Original_Puntos_Extras As Decimal, ByVal Original_Importe_Superior_a As Decimal, ByVal Original_DarPuntos_CompraMinima As Decimal, ByVal Original_Emitir_Comprobante_Pago As Boolean, ByVal Original_Son_XX_Puntos As Decimal, ByVal Original_Cada_Centimo As Decimal, ByVal Original_Conexion As String, ByVal Original_InstanciaSQL As String, ByVal Original_Password As String, ByVal Original_Servidor As String, ByVal Original_Usuario As String, ByVal Original_Activar_Conexion As Boolean) As Integer
            Return Me.Update(Original_Codigo, Por_Cada_x_Euros, Regalar_x_Puntos, Puntos_Minimos, Puntos_Extras, Importe_Superior_a, DarPuntos_CompraMinima, Emitir_Comprobante_Pago, Son_XX_Puntos, Cada_Centimo, Conexion, InstanciaSQL, Password, Servidor, Usuario, Activar_Conexion, Original_Codigo, Original_Por_Cada_x_Euros, Original_Regalar_x_Puntos, Original_Puntos_Minimos, Original_Puntos_Extras, Original_Importe_Superior_a, Original_DarPuntos_CompraMinima, Original_Emitir_Comprobante_Pago, Original_Son_XX_Puntos, Original_Cada_Centimo, Original_Conexion, Original_InstanciaSQL, Original_Password, Original_Servidor, Original_Usuario, Original_Activar_Conexion)
        End Function
    End Class
    
End Namespace
