Option Strict Off
Option Explicit On

Namespace DsPedidosProgramadosTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class PedidosProgramadosVenta_CabeceraTableAdapter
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
            tableMapping.DataSetTable = "PedidosProgramadosVenta_Cabecera"
            tableMapping.ColumnMappings.Add("Serie", "Serie")
            tableMapping.ColumnMappings.Add("Num_Pedido", "Num_Pedido")
            tableMapping.ColumnMappings.Add("Codigo_Cliente", "Codigo_Cliente")
            tableMapping.ColumnMappings.Add("Forma_Pago", "Forma_Pago")
            tableMapping.ColumnMappings.Add("Cod_Iva1", "Cod_Iva1")
            tableMapping.ColumnMappings.Add("Porcen_Iva1", "Porcen_Iva1")
            tableMapping.ColumnMappings.Add("Porcen_Rec1", "Porcen_Rec1")
            tableMapping.ColumnMappings.Add("Base1", "Base1")
            tableMapping.ColumnMappings.Add("Impor_Iva1", "Impor_Iva1")
            tableMapping.ColumnMappings.Add("Impor_Rec1", "Impor_Rec1")
            tableMapping.ColumnMappings.Add("Cod_Iva2", "Cod_Iva2")
            tableMapping.ColumnMappings.Add("Porcen_Iva2", "Porcen_Iva2")
            tableMapping.ColumnMappings.Add("Porcen_Rec2", "Porcen_Rec2")
            tableMapping.ColumnMappings.Add("Base2", "Base2")
            tableMapping.ColumnMappings.Add("Impor_Iva2", "Impor_Iva2")
            tableMapping.ColumnMappings.Add("Impor_Rec2", "Impor_Rec2")
            tableMapping.ColumnMappings.Add("Cod_Iva3", "Cod_Iva3")
            tableMapping.ColumnMappings.Add("Porcen_Iva3", "Porcen_Iva3")
            tableMapping.ColumnMappings.Add("Porcen_Rec3", "Porcen_Rec3")
            tableMapping.ColumnMappings.Add("Base3", "Base3")
            tableMapping.ColumnMappings.Add("Impor_Iva3", "Impor_Iva3")
            tableMapping.ColumnMappings.Add("Impor_Rec3", "Impor_Rec3")
            tableMapping.ColumnMappings.Add("Cod_Iva4", "Cod_Iva4")
            tableMapping.ColumnMappings.Add("Porcen_Iva4", "Porcen_Iva4")
            tableMapping.ColumnMappings.Add("Porcen_Rec4", "Porcen_Rec4")
            tableMapping.ColumnMappings.Add("Base4", "Base4")
            tableMapping.ColumnMappings.Add("Impor_Iva4", "Impor_Iva4")
            tableMapping.ColumnMappings.Add("Impor_Rec4", "Impor_Rec4")
            tableMapping.ColumnMappings.Add("Cod_Iva5", "Cod_Iva5")
            tableMapping.ColumnMappings.Add("Porcen_Iva5", "Porcen_Iva5")
            tableMapping.ColumnMappings.Add("Porcen_Rec5", "Porcen_Rec5")
            tableMapping.ColumnMappings.Add("Base5", "Base5")
            tableMapping.ColumnMappings.Add("Impor_Iva5", "Impor_Iva5")
            tableMapping.ColumnMappings.Add("Impor_Rec5", "Impor_Rec5")
            tableMapping.ColumnMappings.Add("Total_Bases", "Total_Bases")
            tableMapping.ColumnMappings.Add("Total_Ivas", "Total_Ivas")
            tableMapping.ColumnMappings.Add("Total_Rec", "Total_Rec")
            tableMapping.ColumnMappings.Add("Total_Pedido", "Total_Pedido")
            tableMapping.ColumnMappings.Add("Delegacion", "Delegacion")
            tableMapping.ColumnMappings.Add("Nombre_Cliente", "Nombre_Cliente")
            tableMapping.ColumnMappings.Add("Direccion1_Cliente", "Direccion1_Cliente")
            tableMapping.ColumnMappings.Add("Direccion2_Cliente", "Direccion2_Cliente")
            tableMapping.ColumnMappings.Add("CP_Cliente", "CP_Cliente")
            tableMapping.ColumnMappings.Add("Poblacion_Cliente", "Poblacion_Cliente")
            tableMapping.ColumnMappings.Add("Provincia_Cliente", "Provincia_Cliente")
            tableMapping.ColumnMappings.Add("Nombre_Delegacion", "Nombre_Delegacion")
            tableMapping.ColumnMappings.Add("Direccion1_Delegacion", "Direccion1_Delegacion")
            tableMapping.ColumnMappings.Add("Direccion2_Delegacion", "Direccion2_Delegacion")
            tableMapping.ColumnMappings.Add("CP_Delegacion", "CP_Delegacion")
            tableMapping.ColumnMappings.Add("Poblacion_Delegacion", "Poblacion_Delegacion")
            tableMapping.ColumnMappings.Add("Provincia_Delegacion", "Provincia_Delegacion")
            tableMapping.ColumnMappings.Add("EMail_Delegacion", "EMail_Delegacion")
            tableMapping.ColumnMappings.Add("Pedido_Desactivado", "Pedido_Desactivado")
            tableMapping.ColumnMappings.Add("Lunes", "Lunes")
            tableMapping.ColumnMappings.Add("Martes", "Martes")
            tableMapping.ColumnMappings.Add("Miercoles", "Miercoles")
            tableMapping.ColumnMappings.Add("Jueves", "Jueves")
            tableMapping.ColumnMappings.Add("Viernes", "Viernes")
            tableMapping.ColumnMappings.Add("Sabado", "Sabado")
            tableMapping.ColumnMappings.Add("Domingo", "Domingo")
            tableMapping.ColumnMappings.Add("Todos_Los_Dias", "Todos_Los_Dias")
            tableMapping.ColumnMappings.Add("Representante", "Representante")
            tableMapping.ColumnMappings.Add("Nombre_Representante", "Nombre_Representante")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [PedidosProgramadosVenta_Cabecera] WHERE (([Serie] = @Original_Serie)"& _ 
                " AND ([Num_Pedido] = @Original_Num_Pedido) AND ([Codigo_Cliente] = @Original_Cod"& _ 
                "igo_Cliente) AND ([Forma_Pago] = @Original_Forma_Pago) AND ([Cod_Iva1] = @Origin"& _ 
                "al_Cod_Iva1) AND ([Porcen_Iva1] = @Original_Porcen_Iva1) AND ([Porcen_Rec1] = @Or"& _ 
                "iginal_Porcen_Rec1) AND ([Base1] = @Original_Base1) AND ([Impor_Iva1] = @Original"& _ 
                "_Impor_Iva1) AND ([Impor_Rec1] = @Original_Impor_Rec1) AND ([Cod_Iva2] = @Origina"& _ 
                "l_Cod_Iva2) AND ([Porcen_Iva2] = @Original_Porcen_Iva2) AND ([Porcen_Rec2] = @Ori"& _ 
                "ginal_Porcen_Rec2) AND ([Base2] = @Original_Base2) AND ([Impor_Iva2] = @Original_"& _ 
                "Impor_Iva2) AND ([Impor_Rec2] = @Original_Impor_Rec2) AND ([Cod_Iva3] = @Original"& _ 
                "_Cod_Iva3) AND ([Porcen_Iva3] = @Original_Porcen_Iva3) AND ([Porcen_Rec3] = @Orig"& _ 
                "inal_Porcen_Rec3) AND ([Base3] = @Original_Base3) AND ([Impor_Iva3] = @Original_I"& _ 
                "mpor_Iva3) AND ([Impor_Rec3] = @Original_Impor_Rec3) AND ([Cod_Iva4] = @Original_"& _ 
                "Cod_Iva4) AND ([Porcen_Iva4] = @Original_Porcen_Iva4) AND ([Porcen_Rec4] = @Origi"& _ 
                "nal_Porcen_Rec4) AND ([Base4] = @Original_Base4) AND ([Impor_Iva4] = @Original_Im"& _ 
                "por_Iva4) AND ([Impor_Rec4] = @Original_Impor_Rec4) AND ([Cod_Iva5] = @Original_C"& _ 
                "od_Iva5) AND ([Porcen_Iva5] = @Original_Porcen_Iva5) AND ([Porcen_Rec5] = @Origin"& _ 
                "al_Porcen_Rec5) AND ([Base5] = @Original_Base5) AND ([Impor_Iva5] = @Original_Imp"& _ 
                "or_Iva5) AND ([Impor_Rec5] = @Original_Impor_Rec5) AND ([Total_Bases] = @Original"& _ 
                "_Total_Bases) AND ([Total_Ivas] = @Original_Total_Ivas) AND ([Total_Rec] = @Origi"& _ 
                "nal_Total_Rec) AND ([Total_Pedido] = @Original_Total_Pedido) AND ([Delegacion] = "& _ 
                "@Original_Delegacion) AND ([Nombre_Cliente] = @Original_Nombre_Cliente) AND ([Dir"& _ 
                "eccion1_Cliente] = @Original_Direccion1_Cliente) AND ([Direccion2_Cliente] = @Ori"& _ 
                "ginal_Direccion2_Cliente) AND ([CP_Cliente] = @Original_CP_Cliente) AND ([Poblaci"& _ 
                "on_Cliente] = @Original_Poblacion_Cliente) AND ([Provincia_Cliente] = @Original_P"& _ 
                "rovincia_Cliente) AND ([Nombre_Delegacion] = @Original_Nombre_Delegacion) AND ([D"& _ 
                "ireccion1_Delegacion] = @Original_Direccion1_Delegacion) AND ([Direccion2_Delegac"& _ 
                "ion] = @Original_Direccion2_Delegacion) AND ([CP_Delegacion] = @Original_CP_Delega"& _ 
                "cion) AND ([Poblacion_Delegacion] = @Original_Poblacion_Delegacion) AND ([Provinc"& _ 
                "ia_Delegacion] = @Original_Provincia_Delegacion) AND ([EMail_Delegacion] = @Origin"& _ 
                "al_EMail_Delegacion) AND ([Pedido_Desactivado] = @Original_Pedido_Desactivado) AN"& _ 
                "D ([Lunes] = @Original_Lunes) AND ([Martes] = @Original_Martes) AND ([Miercoles]"& _ 
                " = @Original_Miercoles) AND ([Jueves] = @Original_Jueves) AND ([Viernes] = @Origi"& _ 
                "nal_Viernes) AND ([Sabado] = @Original_Sabado) AND ([Domingo] = @Original_Domingo"& _ 
                ") AND ([Todos_Los_Dias] = @Original_Todos_Los_Dias) AND ([Nombre_Representante] "& _ 
                "= @Original_Nombre_Representante) AND ([Representante] = @Original_Representante)"& _ 
                ")"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Serie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Pedido", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Num_Pedido", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Cliente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo_Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Forma_Pago", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Forma_Pago", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cod_Iva1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Cod_Iva1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Porcen_Iva1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Iva1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Porcen_Rec1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Rec1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Base1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Base1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Impor_Iva1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Impor_Iva1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Impor_Rec1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Impor_Rec1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cod_Iva2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Cod_Iva2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Porcen_Iva2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Iva2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Porcen_Rec2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Rec2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Base2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Base2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Impor_Iva2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Impor_Iva2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Impor_Rec2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Impor_Rec2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cod_Iva3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Cod_Iva3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Porcen_Iva3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Iva3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Porcen_Rec3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Rec3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Base3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Base3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Impor_Iva3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Impor_Iva3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Impor_Rec3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Impor_Rec3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cod_Iva4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Cod_Iva4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Porcen_Iva4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Iva4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Porcen_Rec4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Rec4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Base4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Base4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Impor_Iva4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Impor_Iva4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Impor_Rec4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Impor_Rec4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cod_Iva5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Cod_Iva5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Porcen_Iva5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Iva5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Porcen_Rec5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Rec5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Base5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Base5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Impor_Iva5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Impor_Iva5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Impor_Rec5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Impor_Rec5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_Bases", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Bases", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_Ivas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Ivas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_Rec", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Rec", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_Pedido", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Pedido", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Delegacion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Delegacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Direccion1_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Direccion1_Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Direccion2_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Direccion2_Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CP_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CP_Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Poblacion_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Poblacion_Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Provincia_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Provincia_Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Delegacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Delegacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Direccion1_Delegacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Direccion1_Delegacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Direccion2_Delegacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Direccion2_Delegacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CP_Delegacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CP_Delegacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Poblacion_Delegacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Poblacion_Delegacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Provincia_Delegacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Provincia_Delegacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EMail_Delegacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EMail_Delegacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pedido_Desactivado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pedido_Desactivado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Lunes", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Lunes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Martes", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Martes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Miercoles", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Miercoles", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Jueves", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Jueves", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Viernes", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Viernes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Sabado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Sabado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Domingo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Domingo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Todos_Los_Dias", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Todos_Los_Dias", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Representante", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Representante", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Representante", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 0, "Representante", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [PedidosProgramadosVenta_Cabecera] ([Serie], [Num_Pedido], [Codigo_Cl"& _ 
                "iente], [Forma_Pago], [Cod_Iva1], [Porcen_Iva1], [Porcen_Rec1], [Base1], [Impor_"& _ 
                "Iva1], [Impor_Rec1], [Cod_Iva2], [Porcen_Iva2], [Porcen_Rec2], [Base2], [Impor_I"& _ 
                "va2], [Impor_Rec2], [Cod_Iva3], [Porcen_Iva3], [Porcen_Rec3], [Base3], [Impor_Iv"& _ 
                "a3], [Impor_Rec3], [Cod_Iva4], [Porcen_Iva4], [Porcen_Rec4], [Base4], [Impor_Iva"& _ 
                "4], [Impor_Rec4], [Cod_Iva5], [Porcen_Iva5], [Porcen_Rec5], [Base5], [Impor_Iva5]"& _ 
                ", [Impor_Rec5], [Total_Bases], [Total_Ivas], [Total_Rec], [Total_Pedido], [Deleg"& _ 
                "acion], [Nombre_Cliente], [Direccion1_Cliente], [Direccion2_Cliente], [CP_Cliente"& _ 
                "], [Poblacion_Cliente], [Provincia_Cliente], [Nombre_Delegacion], [Direccion1_De"& _ 
                "legacion], [Direccion2_Delegacion], [CP_Delegacion], [Poblacion_Delegacion], [Pro"& _ 
                "vincia_Delegacion], [EMail_Delegacion], [Pedido_Desactivado], [Lunes], [Martes],"& _ 
                " [Miercoles], [Jueves], [Viernes], [Sabado], [Domingo], [Todos_Los_Dias], [Nombre"& _ 
                "_Representante], [Representante]) VALUES (@Serie, @Num_Pedido, @Codigo_Cliente, "& _ 
                "@Forma_Pago, @Cod_Iva1, @Porcen_Iva1, @Porcen_Rec1, @Base1, @Impor_Iva1, @Impor_"& _ 
                "Rec1, @Cod_Iva2, @Porcen_Iva2, @Porcen_Rec2, @Base2, @Impor_Iva2, @Impor_Rec2, @C"& _ 
                "od_Iva3, @Porcen_Iva3, @Porcen_Rec3, @Base3, @Impor_Iva3, @Impor_Rec3, @Cod_Iva4,"& _ 
                " @Porcen_Iva4, @Porcen_Rec4, @Base4, @Impor_Iva4, @Impor_Rec4, @Cod_Iva5, @Porcen"& _ 
                "_Iva5, @Porcen_Rec5, @Base5, @Impor_Iva5, @Impor_Rec5, @Total_Bases, @Total_Ivas,"& _ 
                " @Total_Rec, @Total_Pedido, @Delegacion, @Nombre_Cliente, @Direccion1_Cliente, @"& _ 
                "Direccion2_Cliente, @CP_Cliente, @Poblacion_Cliente, @Provincia_Cliente, @Nombre_"& _ 
                "Delegacion, @Direccion1_Delegacion, @Direccion2_Delegacion, @CP_Delegacion, @Pobl"& _ 
                "acion_Delegacion, @Provincia_Delegacion, @EMail_Delegacion, @Pedido_Desactivado, "& _ 
                "@Lunes, @Martes, @Miercoles, @Jueves, @Viernes, @Sabado, @Domingo, @Todos_Los_Di"& _ 
                "as, @Nombre_Representante, @Representante);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Serie, Num_P"& _ 
                "edido, Codigo_Cliente, Forma_Pago, Cod_Iva1, Porcen_Iva1, Porcen_Rec1, Base1, Im"& _ 
                "por_Iva1, Impor_Rec1, Cod_Iva2, Porcen_Iva2, Porcen_Rec2, Base2, Impor_Iva2, Imp"& _ 
                "or_Rec2, Cod_Iva3, Porcen_Iva3, Porcen_Rec3, Base3, Impor_Iva3, Impor_Rec3, Cod_I"& _ 
                "va4, Porcen_Iva4, Porcen_Rec4, Base4, Impor_Iva4, Impor_Rec4, Cod_Iva5, Porcen_Iv"& _ 
                "a5, Porcen_Rec5, Base5, Impor_Iva5, Impor_Rec5, Total_Bases, Total_Ivas, Total_Re"& _ 
                "c, Total_Pedido, Delegacion, Nombre_Cliente, Direccion1_Cliente, Direccion2_Clien"& _ 
                "te, CP_Cliente, Poblacion_Cliente, Provincia_Cliente, Nombre_Delegacion, Direccio"& _ 
                "n1_Delegacion, Direccion2_Delegacion, CP_Delegacion, Poblacion_Delegacion, Provin"& _ 
                "cia_Delegacion, EMail_Delegacion, Pedido_Desactivado, Lunes, Martes, Miercoles, J"& _ 
                "ueves, Viernes, Sabado, Domingo, Todos_Los_Dias, Nombre_Representante, Represent"& _ 
                "ante FROM PedidosProgramadosVenta_Cabecera WHERE (Num_Pedido = @Num_Pedido) AND ("& _ 
                "Serie = @Serie)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Serie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Pedido", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Num_Pedido", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Cliente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Forma_Pago", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Forma_Pago", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cod_Iva1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Cod_Iva1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Porcen_Iva1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Iva1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Porcen_Rec1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Rec1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Base1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Base1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Impor_Iva1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Impor_Iva1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Impor_Rec1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Impor_Rec1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cod_Iva2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Cod_Iva2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Porcen_Iva2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Iva2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Porcen_Rec2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Rec2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Base2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Base2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Impor_Iva2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Impor_Iva2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Impor_Rec2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Impor_Rec2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cod_Iva3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Cod_Iva3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Porcen_Iva3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Iva3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Porcen_Rec3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Rec3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Base3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Base3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Impor_Iva3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Impor_Iva3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Impor_Rec3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Impor_Rec3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cod_Iva4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Cod_Iva4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Porcen_Iva4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Iva4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Porcen_Rec4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Rec4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Base4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Base4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Impor_Iva4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Impor_Iva4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Impor_Rec4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Impor_Rec4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cod_Iva5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Cod_Iva5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Porcen_Iva5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Iva5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Porcen_Rec5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Rec5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Base5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Base5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Impor_Iva5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Impor_Iva5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Impor_Rec5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Impor_Rec5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_Bases", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Bases", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_Ivas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Ivas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_Rec", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Rec", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_Pedido", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Pedido", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Delegacion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Delegacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Direccion1_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Direccion1_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Direccion2_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Direccion2_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CP_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CP_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Poblacion_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Poblacion_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Provincia_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Provincia_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Delegacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Delegacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Direccion1_Delegacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Direccion1_Delegacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Direccion2_Delegacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Direccion2_Delegacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CP_Delegacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CP_Delegacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Poblacion_Delegacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Poblacion_Delegacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Provincia_Delegacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Provincia_Delegacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EMail_Delegacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EMail_Delegacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pedido_Desactivado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pedido_Desactivado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Lunes", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Lunes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Martes", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Martes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Miercoles", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Miercoles", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Jueves", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Jueves", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Viernes", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Viernes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Sabado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Sabado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Domingo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Domingo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Todos_Los_Dias", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Todos_Los_Dias", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Representante", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Representante", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Representante", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 0, "Representante", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [PedidosProgramadosVenta_Cabecera] SET [Serie] = @Serie, [Num_Pedido] = @N"& _ 
                "um_Pedido, [Codigo_Cliente] = @Codigo_Cliente, [Forma_Pago] = @Forma_Pago, [Cod_"& _ 
                "Iva1] = @Cod_Iva1, [Porcen_Iva1] = @Porcen_Iva1, [Porcen_Rec1] = @Porcen_Rec1, [B"& _ 
                "ase1] = @Base1, [Impor_Iva1] = @Impor_Iva1, [Impor_Rec1] = @Impor_Rec1, [Cod_Iva2"& _ 
                "] = @Cod_Iva2, [Porcen_Iva2] = @Porcen_Iva2, [Porcen_Rec2] = @Porcen_Rec2, [Base2"& _ 
                "] = @Base2, [Impor_Iva2] = @Impor_Iva2, [Impor_Rec2] = @Impor_Rec2, [Cod_Iva3] = "& _ 
                "@Cod_Iva3, [Porcen_Iva3] = @Porcen_Iva3, [Porcen_Rec3] = @Porcen_Rec3, [Base3] = "& _ 
                "@Base3, [Impor_Iva3] = @Impor_Iva3, [Impor_Rec3] = @Impor_Rec3, [Cod_Iva4] = @Cod"& _ 
                "_Iva4, [Porcen_Iva4] = @Porcen_Iva4, [Porcen_Rec4] = @Porcen_Rec4, [Base4] = @Bas"& _ 
                "e4, [Impor_Iva4] = @Impor_Iva4, [Impor_Rec4] = @Impor_Rec4, [Cod_Iva5] = @Cod_Iva"& _ 
                "5, [Porcen_Iva5] = @Porcen_Iva5, [Porcen_Rec5] = @Porcen_Rec5, [Base5] = @Base5, "& _ 
                "[Impor_Iva5] = @Impor_Iva5, [Impor_Rec5] = @Impor_Rec5, [Total_Bases] = @Total_Ba"& _ 
                "ses, [Total_Ivas] = @Total_Ivas, [Total_Rec] = @Total_Rec, [Total_Pedido] = @Tota"& _ 
                "l_Pedido, [Delegacion] = @Delegacion, [Nombre_Cliente] = @Nombre_Cliente, [Direcc"& _ 
                "ion1_Cliente] = @Direccion1_Cliente, [Direccion2_Cliente] = @Direccion2_Cliente, "& _ 
                "[CP_Cliente] = @CP_Cliente, [Poblacion_Cliente] = @Poblacion_Cliente, [Provincia_"& _ 
                "Cliente] = @Provincia_Cliente, [Nombre_Delegacion] = @Nombre_Delegacion, [Direccio"& _ 
                "n1_Delegacion] = @Direccion1_Delegacion, [Direccion2_Delegacion] = @Direccion2_De"& _ 
                "legacion, [CP_Delegacion] = @CP_Delegacion, [Poblacion_Delegacion] = @Poblacion_D"& _ 
                "elegacion, [Provincia_Delegacion] = @Provincia_Delegacion, [EMail_Delegacion] = @"& _ 
                "EMail_Delegacion, [Pedido_Desactivado] = @Pedido_Desactivado, [Lunes] = @Lunes, ["& _ 
                "Martes] = @Martes, [Miercoles] = @Miercoles, [Jueves] = @Jueves, [Viernes] = @Vie"& _ 
                "rnes, [Sabado] = @Sabado, [Domingo] = @Domingo, [Todos_Los_Dias] = @Todos_Los_Dia"& _ 
                "s, [Nombre_Representante] = @Nombre_Representante, [Representante] = @Representan"& _ 
                "te WHERE (([Serie] = @Original_Serie) AND ([Num_Pedido] = @Original_Num_Pedido) A"& _ 
                "ND ([Codigo_Cliente] = @Original_Codigo_Cliente) AND ([Forma_Pago] = @Original_Fo"& _ 
                "rma_Pago) AND ([Cod_Iva1] = @Original_Cod_Iva1) AND ([Porcen_Iva1] = @Original_Po"& _ 
                "rcen_Iva1) AND ([Porcen_Rec1] = @Original_Porcen_Rec1) AND ([Base1] = @Original_B"& _ 
                "ase1) AND ([Impor_Iva1] = @Original_Impor_Iva1) AND ([Impor_Rec1] = @Original_Imp"& _ 
                "or_Rec1) AND ([Cod_Iva2] = @Original_Cod_Iva2) AND ([Porcen_Iva2] = @Original_Por"& _ 
                "cen_Iva2) AND ([Porcen_Rec2] = @Original_Porcen_Rec2) AND ([Base2] = @Original_Ba"& _ 
                "se2) AND ([Impor_Iva2] = @Original_Impor_Iva2) AND ([Impor_Rec2] = @Original_Impo"& _ 
                "r_Rec2) AND ([Cod_Iva3] = @Original_Cod_Iva3) AND ([Porcen_Iva3] = @Original_Porce"& _ 
                "n_Iva3) AND ([Porcen_Rec3] = @Original_Porcen_Rec3) AND ([Base3] = @Original_Base"& _ 
                "3) AND ([Impor_Iva3] = @Original_Impor_Iva3) AND ([Impor_Rec3] = @Original_Impor_"& _ 
                "Rec3) AND ([Cod_Iva4] = @Original_Cod_Iva4) AND ([Porcen_Iva4] = @Original_Porcen"& _ 
                "_Iva4) AND ([Porcen_Rec4] = @Original_Porcen_Rec4) AND ([Base4] = @Original_Base4"& _ 
                ") AND ([Impor_Iva4] = @Original_Impor_Iva4) AND ([Impor_Rec4] = @Original_Impor_R"& _ 
                "ec4) AND ([Cod_Iva5] = @Original_Cod_Iva5) AND ([Porcen_Iva5] = @Original_Porcen_"& _ 
                "Iva5) AND ([Porcen_Rec5] = @Original_Porcen_Rec5) AND ([Base5] = @Original_Base5)"& _ 
                " AND ([Impor_Iva5] = @Original_Impor_Iva5) AND ([Impor_Rec5] = @Original_Impor_Re"& _ 
                "c5) AND ([Total_Bases] = @Original_Total_Bases) AND ([Total_Ivas] = @Original_Tot"& _ 
                "al_Ivas) AND ([Total_Rec] = @Original_Total_Rec) AND ([Total_Pedido] = @Original_"& _ 
                "Total_Pedido) AND ([Delegacion] = @Original_Delegacion) AND ([Nombre_Cliente] = @"& _ 
                "Original_Nombre_Cliente) AND ([Direccion1_Cliente] = @Original_Direccion1_Cliente"& _ 
                ") AND ([Direccion2_Cliente] = @Original_Direccion2_Cliente) AND ([CP_Cliente] = @"& _ 
                "Original_CP_Cliente) AND ([Poblacion_Cliente] = @Original_Poblacion_Cliente) AND "& _ 
                "([Provincia_Cliente] = @Original_Provincia_Cliente) AND ([Nombre_Delegacion] = @O"& _ 
                "riginal_Nombre_Delegacion) AND ([Direccion1_Delegacion] = @Original_Direccion1_De"& _ 
                "legacion) AND ([Direccion2_Delegacion] = @Original_Direccion2_Delegacion) AND ([C"& _ 
                "P_Delegacion] = @Original_CP_Delegacion) AND ([Poblacion_Delegacion] = @Original_"& _ 
                "Poblacion_Delegacion) AND ([Provincia_Delegacion] = @Original_Provincia_Delegacio"& _ 
                "n) AND ([EMail_Delegacion] = @Original_EMail_Delegacion) AND ([Pedido_Desactivado"& _ 
                "] = @Original_Pedido_Desactivado) AND ([Lunes] = @Original_Lunes) AND ([Martes] "& _ 
                "= @Original_Martes) AND ([Miercoles] = @Original_Miercoles) AND ([Jueves] = @Orig"& _ 
                "inal_Jueves) AND ([Viernes] = @Original_Viernes) AND ([Sabado] = @Original_Sabado"& _ 
                ") AND ([Domingo] = @Original_Domingo) AND ([Todos_Los_Dias] = @Original_Todos_Lo"& _ 
                "s_Dias) AND ([Nombre_Representante] = @Original_Nombre_Representante) AND ([Repr"& _ 
                "esentante] = @Original_Representante));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Serie, Num_Pedido, Cod"& _ 
                "igo_Cliente, Forma_Pago, Cod_Iva1, Porcen_Iva1, Porcen_Rec1, Base1, Impor_Iva1, "& _ 
                "Impor_Rec1, Cod_Iva2, Porcen_Iva2, Porcen_Rec2, Base2, Impor_Iva2, Impor_Rec2, C"& _ 
                "od_Iva3, Porcen_Iva3, Porcen_Rec3, Base3, Impor_Iva3, Impor_Rec3, Cod_Iva4, Porce"& _ 
                "n_Iva4, Porcen_Rec4, Base4, Impor_Iva4, Impor_Rec4, Cod_Iva5, Porcen_Iva5, Porcen"& _ 
                "_Rec5, Base5, Impor_Iva5, Impor_Rec5, Total_Bases, Total_Ivas, Total_Rec, Total_P"& _ 
                "edido, Delegacion, Nombre_Cliente, Direccion1_Cliente, Direccion2_Cliente, CP_Cli"& _ 
                "ente, Poblacion_Cliente, Provincia_Cliente, Nombre_Delegacion, Direccion1_Delegac"& _ 
                "ion, Direccion2_Delegacion, CP_Delegacion, Poblacion_Delegacion, Provincia_Delegac"& _ 
                "ion, EMail_Delegacion, Pedido_Desactivado, Lunes, Martes, Miercoles, Jueves, Vier"& _ 
                "nes, Sabado, Domingo, Todos_Los_Dias, Nombre_Representante, Representante FROM Pe"& _ 
                "didosProgramadosVenta_Cabecera WHERE (Num_Pedido = @Num_Pedido) AND (Serie = @Ser"& _ 
                "ie)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Serie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Pedido", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Num_Pedido", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Cliente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Forma_Pago", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Forma_Pago", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cod_Iva1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Cod_Iva1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Porcen_Iva1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Iva1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Porcen_Rec1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Rec1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Base1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Base1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Impor_Iva1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Impor_Iva1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Impor_Rec1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Impor_Rec1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cod_Iva2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Cod_Iva2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Porcen_Iva2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Iva2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Porcen_Rec2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Rec2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Base2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Base2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Impor_Iva2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Impor_Iva2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Impor_Rec2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Impor_Rec2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cod_Iva3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Cod_Iva3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Porcen_Iva3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Iva3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Porcen_Rec3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Rec3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Base3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Base3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Impor_Iva3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Impor_Iva3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Impor_Rec3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Impor_Rec3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cod_Iva4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Cod_Iva4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Porcen_Iva4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Iva4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Porcen_Rec4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Rec4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Base4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Base4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Impor_Iva4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Impor_Iva4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Impor_Rec4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Impor_Rec4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cod_Iva5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Cod_Iva5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Porcen_Iva5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Iva5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Porcen_Rec5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Rec5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Base5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Base5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Impor_Iva5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Impor_Iva5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Impor_Rec5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Impor_Rec5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_Bases", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Bases", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_Ivas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Ivas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_Rec", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Rec", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_Pedido", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Pedido", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Delegacion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Delegacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Direccion1_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Direccion1_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Direccion2_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Direccion2_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CP_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CP_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Poblacion_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Poblacion_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Provincia_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Provincia_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Delegacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Delegacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Direccion1_Delegacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Direccion1_Delegacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Direccion2_Delegacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Direccion2_Delegacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CP_Delegacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CP_Delegacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Poblacion_Delegacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Poblacion_Delegacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Provincia_Delegacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Provincia_Delegacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EMail_Delegacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EMail_Delegacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pedido_Desactivado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pedido_Desactivado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Lunes", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Lunes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Martes", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Martes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Miercoles", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Miercoles", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Jueves", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Jueves", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Viernes", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Viernes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Sabado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Sabado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Domingo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Domingo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Todos_Los_Dias", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Todos_Los_Dias", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Representante", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Representante", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Representante", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 0, "Representante", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Serie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Pedido", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Num_Pedido", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Cliente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo_Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Forma_Pago", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Forma_Pago", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cod_Iva1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Cod_Iva1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Porcen_Iva1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Iva1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Porcen_Rec1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Rec1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Base1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Base1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Impor_Iva1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Impor_Iva1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Impor_Rec1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Impor_Rec1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cod_Iva2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Cod_Iva2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Porcen_Iva2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Iva2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Porcen_Rec2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Rec2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Base2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Base2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Impor_Iva2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Impor_Iva2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Impor_Rec2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Impor_Rec2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cod_Iva3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Cod_Iva3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Porcen_Iva3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Iva3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Porcen_Rec3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Rec3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Base3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Base3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Impor_Iva3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Impor_Iva3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Impor_Rec3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Impor_Rec3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cod_Iva4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Cod_Iva4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Porcen_Iva4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Iva4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Porcen_Rec4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Rec4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Base4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Base4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Impor_Iva4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Impor_Iva4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Impor_Rec4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Impor_Rec4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cod_Iva5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Cod_Iva5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Porcen_Iva5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Iva5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Porcen_Rec5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Rec5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Base5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Base5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Impor_Iva5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Impor_Iva5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Impor_Rec5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Impor_Rec5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_Bases", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Bases", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_Ivas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Ivas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_Rec", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Rec", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_Pedido", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Pedido", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Delegacion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Delegacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Direccion1_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Direccion1_Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Direccion2_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Direccion2_Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CP_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CP_Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Poblacion_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Poblacion_Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Provincia_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Provincia_Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Delegacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Delegacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Direccion1_Delegacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Direccion1_Delegacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Direccion2_Delegacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Direccion2_Delegacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CP_Delegacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CP_Delegacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Poblacion_Delegacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Poblacion_Delegacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Provincia_Delegacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Provincia_Delegacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EMail_Delegacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EMail_Delegacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pedido_Desactivado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pedido_Desactivado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Lunes", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Lunes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Martes", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Martes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Miercoles", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Miercoles", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Jueves", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Jueves", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Viernes", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Viernes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Sabado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Sabado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Domingo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Domingo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Todos_Los_Dias", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Todos_Los_Dias", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Representante", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Representante", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Representante", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 0, "Representante", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.CapaDatos_Gestion.My.MySettings.Default.CapaDatos_GestionConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT Serie, Num_Pedido, Codigo_Cliente, Forma_Pago, Cod_Iva1, Porcen_Iva1, Porce"& _ 
                "n_Rec1, Base1, Impor_Iva1, Impor_Rec1, Cod_Iva2, Porcen_Iva2, Porcen_Rec2, Base2"& _ 
                ", Impor_Iva2, Impor_Rec2, Cod_Iva3, Porcen_Iva3, Porcen_Rec3, Base3, Impor_Iva3, "& _ 
                "Impor_Rec3, Cod_Iva4, Porcen_Iva4, Porcen_Rec4, Base4, Impor_Iva4, Impor_Rec4, Co"& _ 
                "d_Iva5, Porcen_Iva5, Porcen_Rec5, Base5, Impor_Iva5, Impor_Rec5, Total_Bases, Tot"& _ 
                "al_Ivas, Total_Rec, Total_Pedido, Delegacion, Nombre_Cliente, Direccion1_Cliente,"& _ 
                " Direccion2_Cliente, CP_Cliente, Poblacion_Cliente, Provincia_Cliente, Nombre_Del"& _ 
                "egacion, Direccion1_Delegacion, Direccion2_Delegacion, CP_Delegacion, Poblacion_D"& _ 
                "elegacion, Provincia_Delegacion, EMail_Delegacion, Pedido_Desactivado, Lunes, Mar"& _ 
                "tes, Miercoles, Jueves, Viernes, Sabado, Domingo, Todos_Los_Dias, Nombre_Represen"& _ 
                "tante, Representante FROM PedidosProgramadosVenta_Cabecera"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsPedidosProgramados.PedidosProgramadosVenta_CabeceraDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsPedidosProgramados.PedidosProgramadosVenta_CabeceraDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsPedidosProgramados.PedidosProgramadosVenta_CabeceraDataTable = New DsPedidosProgramados.PedidosProgramadosVenta_CabeceraDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsPedidosProgramados.PedidosProgramadosVenta_CabeceraDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsPedidosProgramados) As Integer
            Return Me.Adapter.Update(dataSet, "PedidosProgramadosVenta_Cabecera")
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
        Public Overloads Overridable Function Delete( _
                    ByVal Original_Serie As String,  _
                    ByVal Original_Num_Pedido As Decimal,  _
                    ByVal Original_Codigo_Cliente As Decimal,  _
                    ByVal Original_Forma_Pago As Decimal,  _
                    ByVal Original_Cod_Iva1 As Decimal,  _
                    ByVal Original_Porcen_Iva1 As Decimal,  _
                    ByVal Original_Porcen_Rec1 As Decimal,  _
                    ByVal Original_Base1 As Decimal,  _
                    ByVal Original_Impor_Iva1 As Decimal,  _
                    ByVal Original_Impor_Rec1 As Decimal,  _
                    ByVal Original_Cod_Iva2 As Decimal,  _
                    ByVal Original_Porcen_Iva2 As Decimal,  _
                    ByVal Original_Porcen_Rec2 As Decimal,  _
                    ByVal Original_Base2 As Decimal,  _
                    ByVal Original_Impor_Iva2 As Decimal,  _
                    ByVal Original_Impor_Rec2 As Decimal,  _
                    ByVal Original_Cod_Iva3 As Decimal,  _
                    ByVal Original_Porcen_Iva3 As Decimal,  _
                    ByVal Original_Porcen_Rec3 As Decimal,  _
                    ByVal Original_Base3 As Decimal,  _
                    ByVal Original_Impor_Iva3 As Decimal,  _
                    ByVal Original_Impor_Rec3 As Decimal,  _
                    ByVal Original_Cod_Iva4 As Decimal,  _
                    ByVal Original_Porcen_Iva4 As Decimal,  _
                    ByVal Original_Porcen_Rec4 As Decimal,  _
                    ByVal Original_Base4 As Decimal,  _
                    ByVal Original_Impor_Iva4 As Decimal,  _
                    ByVal Original_Impor_Rec4 As Decimal,  _
                    ByVal Original_Cod_Iva5 As Decimal,  _
                    ByVal Original_Porcen_Iva5 As Decimal,  _
                    ByVal Original_Porcen_Rec5 As Decimal,  _
                    ByVal Original_Base5 As Decimal,  _
                    ByVal Original_Impor_Iva5 As Decimal,  _
                    ByVal Original_Impor_Rec5 As Decimal,  _
                    ByVal Original_Total_Bases As Decimal,  _
                    ByVal Original_Total_Ivas As Decimal,  _
                    ByVal Original_Total_Rec As Decimal,  _
                    ByVal Original_Total_Pedido As Decimal,  _
                    ByVal Original_Delegacion As Decimal,  _
                    ByVal Original_Nombre_Cliente As String,  _
                    ByVal Original_Direccion1_Cliente As String,  _
                    ByVal Original_Direccion2_Cliente As String,  _
                    ByVal Original_CP_Cliente As String,  _
                    ByVal Original_Poblacion_Cliente As String,  _
                    ByVal Original_Provincia_Cliente As String,  _
                    ByVal Original_Nombre_Delegacion As String,  _
                    ByVal Original_Direccion1_Delegacion As String,  _
                    ByVal Original_Direccion2_Delegacion As String,  _
                    ByVal Original_CP_Delegacion As String,  _
                    ByVal Original_Poblacion_Delegacion As String,  _
                    ByVal Original_Provincia_Delegacion As String,  _
                    ByVal Original_EMail_Delegacion As String,  _
                    ByVal Original_Pedido_Desactivado As Boolean,  _
                    ByVal Original_Lunes As Boolean,  _
                    ByVal Original_Martes As Boolean,  _
                    ByVal Original_Miercoles As Boolean,  _
                    ByVal Original_Jueves As Boolean,  _
                    ByVal Original_Viernes As Boolean,  _
                    ByVal Original_Sabado As Boolean,  _
                    ByVal Original_Domingo As Boolean,  _
                    ByVal Original_Todos_Los_Dias As Boolean,  _
                    ByVal Original_Nombre_Representante As String,  _
                    ByVal Original_Representante As Decimal) As Integer
            If (Original_Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Serie")
            Else
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Serie,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Num_Pedido,Decimal)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Codigo_Cliente,Decimal)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Forma_Pago,Decimal)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Cod_Iva1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Porcen_Iva1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Porcen_Rec1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Base1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Impor_Iva1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Impor_Rec1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Cod_Iva2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_Porcen_Iva2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Porcen_Rec2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_Base2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_Impor_Iva2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_Impor_Rec2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_Cod_Iva3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_Porcen_Iva3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_Porcen_Rec3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_Base3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_Impor_Iva3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_Impor_Rec3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_Cod_Iva4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Original_Porcen_Iva4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_Porcen_Rec4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(25).Value = CType(Original_Base4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_Impor_Iva4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(27).Value = CType(Original_Impor_Rec4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(28).Value = CType(Original_Cod_Iva5,Decimal)
            Me.Adapter.DeleteCommand.Parameters(29).Value = CType(Original_Porcen_Iva5,Decimal)
            Me.Adapter.DeleteCommand.Parameters(30).Value = CType(Original_Porcen_Rec5,Decimal)
            Me.Adapter.DeleteCommand.Parameters(31).Value = CType(Original_Base5,Decimal)
            Me.Adapter.DeleteCommand.Parameters(32).Value = CType(Original_Impor_Iva5,Decimal)
            Me.Adapter.DeleteCommand.Parameters(33).Value = CType(Original_Impor_Rec5,Decimal)
            Me.Adapter.DeleteCommand.Parameters(34).Value = CType(Original_Total_Bases,Decimal)
            Me.Adapter.DeleteCommand.Parameters(35).Value = CType(Original_Total_Ivas,Decimal)
            Me.Adapter.DeleteCommand.Parameters(36).Value = CType(Original_Total_Rec,Decimal)
            Me.Adapter.DeleteCommand.Parameters(37).Value = CType(Original_Total_Pedido,Decimal)
            Me.Adapter.DeleteCommand.Parameters(38).Value = CType(Original_Delegacion,Decimal)
            If (Original_Nombre_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Cliente")
            Else
                Me.Adapter.DeleteCommand.Parameters(39).Value = CType(Original_Nombre_Cliente,String)
            End If
            If (Original_Direccion1_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Direccion1_Cliente")
            Else
                Me.Adapter.DeleteCommand.Parameters(40).Value = CType(Original_Direccion1_Cliente,String)
            End If
            If (Original_Direccion2_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Direccion2_Cliente")
            Else
                Me.Adapter.DeleteCommand.Parameters(41).Value = CType(Original_Direccion2_Cliente,String)
            End If
            If (Original_CP_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CP_Cliente")
            Else
                Me.Adapter.DeleteCommand.Parameters(42).Value = CType(Original_CP_Cliente,String)
            End If
            If (Original_Poblacion_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Poblacion_Cliente")
            Else
                Me.Adapter.DeleteCommand.Parameters(43).Value = CType(Original_Poblacion_Cliente,String)
            End If
            If (Original_Provincia_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Provincia_Cliente")
            Else
                Me.Adapter.DeleteCommand.Parameters(44).Value = CType(Original_Provincia_Cliente,String)
            End If
            If (Original_Nombre_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Delegacion")
            Else
                Me.Adapter.DeleteCommand.Parameters(45).Value = CType(Original_Nombre_Delegacion,String)
            End If
            If (Original_Direccion1_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Direccion1_Delegacion")
            Else
                Me.Adapter.DeleteCommand.Parameters(46).Value = CType(Original_Direccion1_Delegacion,String)
            End If
            If (Original_Direccion2_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Direccion2_Delegacion")
            Else
                Me.Adapter.DeleteCommand.Parameters(47).Value = CType(Original_Direccion2_Delegacion,String)
            End If
            If (Original_CP_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CP_Delegacion")
            Else
                Me.Adapter.DeleteCommand.Parameters(48).Value = CType(Original_CP_Delegacion,String)
            End If
            If (Original_Poblacion_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Poblacion_Delegacion")
            Else
                Me.Adapter.DeleteCommand.Parameters(49).Value = CType(Original_Poblacion_Delegacion,String)
            End If
            If (Original_Provincia_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Provincia_Delegacion")
            Else
                Me.Adapter.DeleteCommand.Parameters(50).Value = CType(Original_Provincia_Delegacion,String)
            End If
            If (Original_EMail_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_EMail_Delegacion")
            Else
                Me.Adapter.DeleteCommand.Parameters(51).Value = CType(Original_EMail_Delegacion,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(52).Value = CType(Original_Pedido_Desactivado,Boolean)
            Me.Adapter.DeleteCommand.Parameters(53).Value = CType(Original_Lunes,Boolean)
            Me.Adapter.DeleteCommand.Parameters(54).Value = CType(Original_Martes,Boolean)
            Me.Adapter.DeleteCommand.Parameters(55).Value = CType(Original_Miercoles,Boolean)
            Me.Adapter.DeleteCommand.Parameters(56).Value = CType(Original_Jueves,Boolean)
            Me.Adapter.DeleteCommand.Parameters(57).Value = CType(Original_Viernes,Boolean)
            Me.Adapter.DeleteCommand.Parameters(58).Value = CType(Original_Sabado,Boolean)
            Me.Adapter.DeleteCommand.Parameters(59).Value = CType(Original_Domingo,Boolean)
            Me.Adapter.DeleteCommand.Parameters(60).Value = CType(Original_Todos_Los_Dias,Boolean)
            If (Original_Nombre_Representante Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Representante")
            Else
                Me.Adapter.DeleteCommand.Parameters(61).Value = CType(Original_Nombre_Representante,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(62).Value = CType(Original_Representante,Decimal)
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
        Public Overloads Overridable Function Insert( _
                    ByVal Serie As String,  _
                    ByVal Num_Pedido As Decimal,  _
                    ByVal Codigo_Cliente As Decimal,  _
                    ByVal Forma_Pago As Decimal,  _
                    ByVal Cod_Iva1 As Decimal,  _
                    ByVal Porcen_Iva1 As Decimal,  _
                    ByVal Porcen_Rec1 As Decimal,  _
                    ByVal Base1 As Decimal,  _
                    ByVal Impor_Iva1 As Decimal,  _
                    ByVal Impor_Rec1 As Decimal,  _
                    ByVal Cod_Iva2 As Decimal,  _
                    ByVal Porcen_Iva2 As Decimal,  _
                    ByVal Porcen_Rec2 As Decimal,  _
                    ByVal Base2 As Decimal,  _
                    ByVal Impor_Iva2 As Decimal,  _
                    ByVal Impor_Rec2 As Decimal,  _
                    ByVal Cod_Iva3 As Decimal,  _
                    ByVal Porcen_Iva3 As Decimal,  _
                    ByVal Porcen_Rec3 As Decimal,  _
                    ByVal Base3 As Decimal,  _
                    ByVal Impor_Iva3 As Decimal,  _
                    ByVal Impor_Rec3 As Decimal,  _
                    ByVal Cod_Iva4 As Decimal,  _
                    ByVal Porcen_Iva4 As Decimal,  _
                    ByVal Porcen_Rec4 As Decimal,  _
                    ByVal Base4 As Decimal,  _
                    ByVal Impor_Iva4 As Decimal,  _
                    ByVal Impor_Rec4 As Decimal,  _
                    ByVal Cod_Iva5 As Decimal,  _
                    ByVal Porcen_Iva5 As Decimal,  _
                    ByVal Porcen_Rec5 As Decimal,  _
                    ByVal Base5 As Decimal,  _
                    ByVal Impor_Iva5 As Decimal,  _
                    ByVal Impor_Rec5 As Decimal,  _
                    ByVal Total_Bases As Decimal,  _
                    ByVal Total_Ivas As Decimal,  _
                    ByVal Total_Rec As Decimal,  _
                    ByVal Total_Pedido As Decimal,  _
                    ByVal Delegacion As Decimal,  _
                    ByVal Nombre_Cliente As String,  _
                    ByVal Direccion1_Cliente As String,  _
                    ByVal Direccion2_Cliente As String,  _
                    ByVal CP_Cliente As String,  _
                    ByVal Poblacion_Cliente As String,  _
                    ByVal Provincia_Cliente As String,  _
                    ByVal Nombre_Delegacion As String,  _
                    ByVal Direccion1_Delegacion As String,  _
                    ByVal Direccion2_Delegacion As String,  _
                    ByVal CP_Delegacion As String,  _
                    ByVal Poblacion_Delegacion As String,  _
                    ByVal Provincia_Delegacion As String,  _
                    ByVal EMail_Delegacion As String,  _
                    ByVal Pedido_Desactivado As Boolean,  _
                    ByVal Lunes As Boolean,  _
                    ByVal Martes As Boolean,  _
                    ByVal Miercoles As Boolean,  _
                    ByVal Jueves As Boolean,  _
                    ByVal Viernes As Boolean,  _
                    ByVal Sabado As Boolean,  _
                    ByVal Domingo As Boolean,  _
                    ByVal Todos_Los_Dias As Boolean,  _
                    ByVal Nombre_Representante As String,  _
                    ByVal Representante As Decimal) As Integer
            If (Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Serie")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(Serie,String)
            End If
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(Num_Pedido,Decimal)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(Codigo_Cliente,Decimal)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(Forma_Pago,Decimal)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(Cod_Iva1,Decimal)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(Porcen_Iva1,Decimal)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(Porcen_Rec1,Decimal)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(Base1,Decimal)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(Impor_Iva1,Decimal)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(Impor_Rec1,Decimal)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(Cod_Iva2,Decimal)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(Porcen_Iva2,Decimal)
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(Porcen_Rec2,Decimal)
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(Base2,Decimal)
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(Impor_Iva2,Decimal)
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(Impor_Rec2,Decimal)
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(Cod_Iva3,Decimal)
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(Porcen_Iva3,Decimal)
            Me.Adapter.InsertCommand.Parameters(18).Value = CType(Porcen_Rec3,Decimal)
            Me.Adapter.InsertCommand.Parameters(19).Value = CType(Base3,Decimal)
            Me.Adapter.InsertCommand.Parameters(20).Value = CType(Impor_Iva3,Decimal)
            Me.Adapter.InsertCommand.Parameters(21).Value = CType(Impor_Rec3,Decimal)
            Me.Adapter.InsertCommand.Parameters(22).Value = CType(Cod_Iva4,Decimal)
            Me.Adapter.InsertCommand.Parameters(23).Value = CType(Porcen_Iva4,Decimal)
            Me.Adapter.InsertCommand.Parameters(24).Value = CType(Porcen_Rec4,Decimal)
            Me.Adapter.InsertCommand.Parameters(25).Value = CType(Base4,Decimal)
            Me.Adapter.InsertCommand.Parameters(26).Value = CType(Impor_Iva4,Decimal)
            Me.Adapter.InsertCommand.Parameters(27).Value = CType(Impor_Rec4,Decimal)
            Me.Adapter.InsertCommand.Parameters(28).Value = CType(Cod_Iva5,Decimal)
            Me.Adapter.InsertCommand.Parameters(29).Value = CType(Porcen_Iva5,Decimal)
            Me.Adapter.InsertCommand.Parameters(30).Value = CType(Porcen_Rec5,Decimal)
            Me.Adapter.InsertCommand.Parameters(31).Value = CType(Base5,Decimal)
            Me.Adapter.InsertCommand.Parameters(32).Value = CType(Impor_Iva5,Decimal)
            Me.Adapter.InsertCommand.Parameters(33).Value = CType(Impor_Rec5,Decimal)
            Me.Adapter.InsertCommand.Parameters(34).Value = CType(Total_Bases,Decimal)
            Me.Adapter.InsertCommand.Parameters(35).Value = CType(Total_Ivas,Decimal)
            Me.Adapter.InsertCommand.Parameters(36).Value = CType(Total_Rec,Decimal)
            Me.Adapter.InsertCommand.Parameters(37).Value = CType(Total_Pedido,Decimal)
            Me.Adapter.InsertCommand.Parameters(38).Value = CType(Delegacion,Decimal)
            If (Nombre_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Cliente")
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(Nombre_Cliente,String)
            End If
            If (Direccion1_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Direccion1_Cliente")
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(Direccion1_Cliente,String)
            End If
            If (Direccion2_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Direccion2_Cliente")
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(Direccion2_Cliente,String)
            End If
            If (CP_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CP_Cliente")
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(CP_Cliente,String)
            End If
            If (Poblacion_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Poblacion_Cliente")
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(Poblacion_Cliente,String)
            End If
            If (Provincia_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Provincia_Cliente")
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(Provincia_Cliente,String)
            End If
            If (Nombre_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Delegacion")
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(Nombre_Delegacion,String)
            End If
            If (Direccion1_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Direccion1_Delegacion")
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(Direccion1_Delegacion,String)
            End If
            If (Direccion2_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Direccion2_Delegacion")
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(Direccion2_Delegacion,String)
            End If
            If (CP_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CP_Delegacion")
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(CP_Delegacion,String)
            End If
            If (Poblacion_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Poblacion_Delegacion")
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(Poblacion_Delegacion,String)
            End If
            If (Provincia_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Provincia_Delegacion")
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(Provincia_Delegacion,String)
            End If
            If (EMail_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EMail_Delegacion")
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(EMail_Delegacion,String)
            End If
            Me.Adapter.InsertCommand.Parameters(52).Value = CType(Pedido_Desactivado,Boolean)
            Me.Adapter.InsertCommand.Parameters(53).Value = CType(Lunes,Boolean)
            Me.Adapter.InsertCommand.Parameters(54).Value = CType(Martes,Boolean)
            Me.Adapter.InsertCommand.Parameters(55).Value = CType(Miercoles,Boolean)
            Me.Adapter.InsertCommand.Parameters(56).Value = CType(Jueves,Boolean)
            Me.Adapter.InsertCommand.Parameters(57).Value = CType(Viernes,Boolean)
            Me.Adapter.InsertCommand.Parameters(58).Value = CType(Sabado,Boolean)
            Me.Adapter.InsertCommand.Parameters(59).Value = CType(Domingo,Boolean)
            Me.Adapter.InsertCommand.Parameters(60).Value = CType(Todos_Los_Dias,Boolean)
            If (Nombre_Representante Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Representante")
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(Nombre_Representante,String)
            End If
            Me.Adapter.InsertCommand.Parameters(62).Value = CType(Representante,Decimal)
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
        Public Overloads Overridable Function Update( _
                    ByVal Serie As String,  _
                    ByVal Num_Pedido As Decimal,  _
                    ByVal Codigo_Cliente As Decimal,  _
                    ByVal Forma_Pago As Decimal,  _
                    ByVal Cod_Iva1 As Decimal,  _
                    ByVal Porcen_Iva1 As Decimal,  _
                    ByVal Porcen_Rec1 As Decimal,  _
                    ByVal Base1 As Decimal,  _
                    ByVal Impor_Iva1 As Decimal,  _
                    ByVal Impor_Rec1 As Decimal,  _
                    ByVal Cod_Iva2 As Decimal,  _
                    ByVal Porcen_Iva2 As Decimal,  _
                    ByVal Porcen_Rec2 As Decimal,  _
                    ByVal Base2 As Decimal,  _
                    ByVal Impor_Iva2 As Decimal,  _
                    ByVal Impor_Rec2 As Decimal,  _
                    ByVal Cod_Iva3 As Decimal,  _
                    ByVal Porcen_Iva3 As Decimal,  _
                    ByVal Porcen_Rec3 As Decimal,  _
                    ByVal Base3 As Decimal,  _
                    ByVal Impor_Iva3 As Decimal,  _
                    ByVal Impor_Rec3 As Decimal,  _
                    ByVal Cod_Iva4 As Decimal,  _
                    ByVal Porcen_Iva4 As Decimal,  _
                    ByVal Porcen_Rec4 As Decimal,  _
                    ByVal Base4 As Decimal,  _
                    ByVal Impor_Iva4 As Decimal,  _
                    ByVal Impor_Rec4 As Decimal,  _
                    ByVal Cod_Iva5 As Decimal,  _
                    ByVal Porcen_Iva5 As Decimal,  _
                    ByVal Porcen_Rec5 As Decimal,  _
                    ByVal Base5 As Decimal,  _
                    ByVal Impor_Iva5 As Decimal,  _
                    ByVal Impor_Rec5 As Decimal,  _
                    ByVal Total_Bases As Decimal,  _
                    ByVal Total_Ivas As Decimal,  _
                    ByVal Total_Rec As Decimal,  _
                    ByVal Total_Pedido As Decimal,  _
                    ByVal Delegacion As Decimal,  _
                    ByVal Nombre_Cliente As String,  _
                    ByVal Direccion1_Cliente As String,  _
                    ByVal Direccion2_Cliente As String,  _
                    ByVal CP_Cliente As String,  _
                    ByVal Poblacion_Cliente As String,  _
                    ByVal Provincia_Cliente As String,  _
                    ByVal Nombre_Delegacion As String,  _
                    ByVal Direccion1_Delegacion As String,  _
                    ByVal Direccion2_Delegacion As String,  _
                    ByVal CP_Delegacion As String,  _
                    ByVal Poblacion_Delegacion As String,  _
                    ByVal Provincia_Delegacion As String,  _
                    ByVal EMail_Delegacion As String,  _
                    ByVal Pedido_Desactivado As Boolean,  _
                    ByVal Lunes As Boolean,  _
                    ByVal Martes As Boolean,  _
                    ByVal Miercoles As Boolean,  _
                    ByVal Jueves As Boolean,  _
                    ByVal Viernes As Boolean,  _
                    ByVal Sabado As Boolean,  _
                    ByVal Domingo As Boolean,  _
                    ByVal Todos_Los_Dias As Boolean,  _
                    ByVal Nombre_Representante As String,  _
                    ByVal Representante As Decimal,  _
                    ByVal Original_Serie As String,  _
                    ByVal Original_Num_Pedido As Decimal,  _
                    ByVal Original_Codigo_Cliente As Decimal,  _
                    ByVal Original_Forma_Pago As Decimal,  _
                    ByVal Original_Cod_Iva1 As Decimal,  _
                    ByVal Original_Porcen_Iva1 As Decimal,  _
                    ByVal Original_Porcen_Rec1 As Decimal,  _
                    ByVal Original_Base1 As Decimal,  _
                    ByVal Original_Impor_Iva1 As Decimal,  _
                    ByVal Original_Impor_Rec1 As Decimal,  _
                    ByVal Original_Cod_Iva2 As Decimal,  _
                    ByVal Original_Porcen_Iva2 As Decimal,  _
                    ByVal Original_Porcen_Rec2 As Decimal,  _
                    ByVal Original_Base2 As Decimal,  _
                    ByVal Original_Impor_Iva2 As Decimal,  _
                    ByVal Original_Impor_Rec2 As Decimal,  _
                    ByVal Original_Cod_Iva3 As Decimal,  _
                    ByVal Original_Porcen_Iva3 As Decimal,  _
                    ByVal Original_Porcen_Rec3 As Decimal,  _
                    ByVal Original_Base3 As Decimal,  _
                    ByVal Original_Impor_Iva3 As Decimal,  _
                    ByVal Original_Impor_Rec3 As Decimal,  _
                    ByVal Original_Cod_Iva4 As Decimal,  _
                    ByVal Original_Porcen_Iva4 As Decimal,  _
                    ByVal Original_Porcen_Rec4 As Decimal,  _
                    ByVal Original_Base4 As Decimal,  _
                    ByVal Original_Impor_Iva4 As Decimal,  _
                    ByVal Original_Impor_Rec4 As Decimal,  _
                    ByVal Original_Cod_Iva5 As Decimal,  _
                    ByVal Original_Porcen_Iva5 As Decimal,  _
                    ByVal Original_Porcen_Rec5 As Decimal,  _
                    ByVal Original_Base5 As Decimal,  _
                    ByVal Original_Impor_Iva5 As Decimal,  _
                    ByVal Original_Impor_Rec5 As Decimal,  _
                    ByVal Original_Total_Bases As Decimal,  _
                    ByVal Original_Total_Ivas As Decimal,  _
                    ByVal Original_Total_Rec As Decimal,  _
                    ByVal Original_Total_Pedido As Decimal,  _
                    ByVal Original_Delegacion As Decimal,  _
                    ByVal Original_Nombre_Cliente As String,  _
                    ByVal Original_Direccion1_Cliente As String,  _
                    ByVal Original_Direccion2_Cliente As String,  _
                    ByVal Original_CP_Cliente As String,  _
                    ByVal Original_Poblacion_Cliente As String,  _
                    ByVal Original_Provincia_Cliente As String,  _
                    ByVal Original_Nombre_Delegacion As String,  _
                    ByVal Original_Direccion1_Delegacion As String,  _
                    ByVal Original_Direccion2_Delegacion As String,  _
                    ByVal Original_CP_Delegacion As String,  _
                    ByVal Original_Poblacion_Delegacion As String,  _
                    ByVal Original_Provincia_Delegacion As String,  _
                    ByVal Original_EMail_Delegacion As String,  _
                    ByVal Original_Pedido_Desactivado As Boolean,  _
                    ByVal Original_Lunes As Boolean,  _
                    ByVal Original_Martes As Boolean,  _
                    ByVal Original_Miercoles As Boolean,  _
                    ByVal Original_Jueves As Boolean,  _
                    ByVal Original_Viernes As Boolean,  _
                    ByVal Original_Sabado As Boolean,  _
                    ByVal Original_Domingo As Boolean,  _
                    ByVal Original_Todos_Los_Dias As Boolean,  _
                    ByVal Original_Nombre_Representante As String,  _
                    ByVal Original_Representante As Decimal) As Integer
            If (Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Serie")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Serie,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Num_Pedido,Decimal)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Codigo_Cliente,Decimal)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Forma_Pago,Decimal)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Cod_Iva1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Porcen_Iva1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Porcen_Rec1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Base1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Impor_Iva1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Impor_Rec1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Cod_Iva2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Porcen_Iva2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Porcen_Rec2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Base2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Impor_Iva2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Impor_Rec2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Cod_Iva3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Porcen_Iva3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Porcen_Rec3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Base3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Impor_Iva3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Impor_Rec3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Cod_Iva4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Porcen_Iva4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Porcen_Rec4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Base4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Impor_Iva4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Impor_Rec4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Cod_Iva5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Porcen_Iva5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Porcen_Rec5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Base5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Impor_Iva5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Impor_Rec5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Total_Bases,Decimal)
            Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Total_Ivas,Decimal)
            Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Total_Rec,Decimal)
            Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Total_Pedido,Decimal)
            Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Delegacion,Decimal)
            If (Nombre_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Nombre_Cliente,String)
            End If
            If (Direccion1_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Direccion1_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Direccion1_Cliente,String)
            End If
            If (Direccion2_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Direccion2_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Direccion2_Cliente,String)
            End If
            If (CP_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CP_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(CP_Cliente,String)
            End If
            If (Poblacion_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Poblacion_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Poblacion_Cliente,String)
            End If
            If (Provincia_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Provincia_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Provincia_Cliente,String)
            End If
            If (Nombre_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Delegacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Nombre_Delegacion,String)
            End If
            If (Direccion1_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Direccion1_Delegacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Direccion1_Delegacion,String)
            End If
            If (Direccion2_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Direccion2_Delegacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Direccion2_Delegacion,String)
            End If
            If (CP_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CP_Delegacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(CP_Delegacion,String)
            End If
            If (Poblacion_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Poblacion_Delegacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Poblacion_Delegacion,String)
            End If
            If (Provincia_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Provincia_Delegacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Provincia_Delegacion,String)
            End If
            If (EMail_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EMail_Delegacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(EMail_Delegacion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Pedido_Desactivado,Boolean)
            Me.Adapter.UpdateCommand.Parameters(53).Value = CType(Lunes,Boolean)
            Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Martes,Boolean)
            Me.Adapter.UpdateCommand.Parameters(55).Value = CType(Miercoles,Boolean)
            Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Jueves,Boolean)
            Me.Adapter.UpdateCommand.Parameters(57).Value = CType(Viernes,Boolean)
            Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Sabado,Boolean)
            Me.Adapter.UpdateCommand.Parameters(59).Value = CType(Domingo,Boolean)
            Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Todos_Los_Dias,Boolean)
            If (Nombre_Representante Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Representante")
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(Nombre_Representante,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Representante,Decimal)
            If (Original_Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Serie")
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(Original_Serie,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Original_Num_Pedido,Decimal)
            Me.Adapter.UpdateCommand.Parameters(65).Value = CType(Original_Codigo_Cliente,Decimal)
            Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Original_Forma_Pago,Decimal)
            Me.Adapter.UpdateCommand.Parameters(67).Value = CType(Original_Cod_Iva1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Original_Porcen_Iva1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(69).Value = CType(Original_Porcen_Rec1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Original_Base1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(71).Value = CType(Original_Impor_Iva1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Original_Impor_Rec1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(73).Value = CType(Original_Cod_Iva2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Original_Porcen_Iva2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(75).Value = CType(Original_Porcen_Rec2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Original_Base2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(77).Value = CType(Original_Impor_Iva2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Original_Impor_Rec2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(79).Value = CType(Original_Cod_Iva3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(80).Value = CType(Original_Porcen_Iva3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(81).Value = CType(Original_Porcen_Rec3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Original_Base3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(83).Value = CType(Original_Impor_Iva3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Original_Impor_Rec3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(85).Value = CType(Original_Cod_Iva4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(86).Value = CType(Original_Porcen_Iva4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(87).Value = CType(Original_Porcen_Rec4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(88).Value = CType(Original_Base4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(89).Value = CType(Original_Impor_Iva4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(90).Value = CType(Original_Impor_Rec4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(91).Value = CType(Original_Cod_Iva5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(92).Value = CType(Original_Porcen_Iva5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(93).Value = CType(Original_Porcen_Rec5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(94).Value = CType(Original_Base5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(95).Value = CType(Original_Impor_Iva5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(96).Value = CType(Original_Impor_Rec5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(97).Value = CType(Original_Total_Bases,Decimal)
            Me.Adapter.UpdateCommand.Parameters(98).Value = CType(Original_Total_Ivas,Decimal)
            Me.Adapter.UpdateCommand.Parameters(99).Value = CType(Original_Total_Rec,Decimal)
            Me.Adapter.UpdateCommand.Parameters(100).Value = CType(Original_Total_Pedido,Decimal)
            Me.Adapter.UpdateCommand.Parameters(101).Value = CType(Original_Delegacion,Decimal)
            If (Original_Nombre_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(Original_Nombre_Cliente,String)
            End If
            If (Original_Direccion1_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Direccion1_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(Original_Direccion1_Cliente,String)
            End If
            If (Original_Direccion2_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Direccion2_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(Original_Direccion2_Cliente,String)
            End If
            If (Original_CP_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CP_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(Original_CP_Cliente,String)
            End If
            If (Original_Poblacion_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Poblacion_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(Original_Poblacion_Cliente,String)
            End If
            If (Original_Provincia_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Provincia_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(Original_Provincia_Cliente,String)
            End If
            If (Original_Nombre_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Delegacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(Original_Nombre_Delegacion,String)
            End If
            If (Original_Direccion1_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Direccion1_Delegacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(Original_Direccion1_Delegacion,String)
            End If
            If (Original_Direccion2_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Direccion2_Delegacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(Original_Direccion2_Delegacion,String)
            End If
            If (Original_CP_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CP_Delegacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(Original_CP_Delegacion,String)
            End If
            If (Original_Poblacion_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Poblacion_Delegacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(Original_Poblacion_Delegacion,String)
            End If
            If (Original_Provincia_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Provincia_Delegacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(Original_Provincia_Delegacion,String)
            End If
            If (Original_EMail_Delegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_EMail_Delegacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(Original_EMail_Delegacion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(115).Value = CType(Original_Pedido_Desactivado,Boolean)
            Me.Adapter.UpdateCommand.Parameters(116).Value = CType(Original_Lunes,Boolean)
            Me.Adapter.UpdateCommand.Parameters(117).Value = CType(Original_Martes,Boolean)
            Me.Adapter.UpdateCommand.Parameters(118).Value = CType(Original_Miercoles,Boolean)
            Me.Adapter.UpdateCommand.Parameters(119).Value = CType(Original_Jueves,Boolean)
            Me.Adapter.UpdateCommand.Parameters(120).Value = CType(Original_Viernes,Boolean)
            Me.Adapter.UpdateCommand.Parameters(121).Value = CType(Original_Sabado,Boolean)
            Me.Adapter.UpdateCommand.Parameters(122).Value = CType(Original_Domingo,Boolean)
            Me.Adapter.UpdateCommand.Parameters(123).Value = CType(Original_Todos_Los_Dias,Boolean)
            If (Original_Nombre_Representante Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Representante")
            Else
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(Original_Nombre_Representante,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(125).Value = CType(Original_Representante,Decimal)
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
        Public Overloads Overridable Function Update( _
                    ByVal Codigo_Cliente As Decimal,  _
                    ByVal Forma_Pago As Decimal,  _
                    ByVal Cod_Iva1 As Decimal,  _
                    ByVal Porcen_Iva1 As Decimal,  _
                    ByVal Porcen_Rec1 As Decimal,  _
                    ByVal Base1 As Decimal,  _
                    ByVal Impor_Iva1 As Decimal,  _
                    ByVal Impor_Rec1 As Decimal,  _
                    ByVal Cod_Iva2 As Decimal,  _
                    ByVal Porcen_Iva2 As Decimal,  _
                    ByVal Porcen_Rec2 As Decimal,  _
                    ByVal Base2 As Decimal,  _
                    ByVal Impor_Iva2 As Decimal,  _
                    ByVal Impor_Rec2 As Decimal,  _
                    ByVal Cod_Iva3 As Decimal,  _
                    ByVal Porcen_Iva3 As Decimal,  _
                    ByVal Porcen_Rec3 As Decimal,  _
                    ByVal Base3 As Decimal,  _
                    ByVal Impor_Iva3 As Decimal,  _
                    ByVal Impor_Rec3 As Decimal,  _
                    ByVal Cod_Iva4 As Decimal,  _
                    ByVal Porcen_Iva4 As Decimal,  _
                    ByVal Porcen_Rec4 As Decimal,  _
                    ByVal Base4 As Decimal,  _
                    ByVal Impor_Iva4 As Decimal,  _
                    ByVal Impor_Rec4 As Decimal,  _
                    ByVal Cod_Iva5 As Decimal,  _
                    ByVal Porcen_Iva5 As Decimal,  _
                    ByVal Porcen_Rec5 As Decimal,  _
                    ByVal Base5 As Decimal,  _
                    ByVal Impor_Iva5 As Decimal,  _
                    ByVal Impor_Rec5 As Decimal,  _
                    ByVal Total_Bases As Decimal,  _
                    ByVal Total_Ivas As Decimal,  _
                    ByVal Total_Rec As Decimal,  _
                    ByVal Total_Pedido As Decimal,  _
                    ByVal Delegacion As Decimal,  _
                    ByVal Nombre_Cliente As String,  _
                    ByVal Direccion1_Cliente As String,  _
                    ByVal Direccion2_Cliente As String,  _
                    ByVal CP_Cliente As String,  _
                    ByVal Poblacion_Cliente As String,  _
                    ByVal Provincia_Cliente As String,  _
                    ByVal Nombre_Delegacion As String,  _
                    ByVal Direccion1_Delegacion As String,  _
                    ByVal Direccion2_Delegacion As String,  _
                    ByVal CP_Delegacion As String,  _
                    ByVal Poblacion_Delegacion As String,  _
                    ByVal Provincia_Delegacion As String,  _
                    ByVal EMail_Delegacion As String,  _
                    ByVal Pedido_Desactivado As Boolean,  _
                    ByVal Lunes As Boolean,  _
                    ByVal Martes As Boolean,  _
                    ByVal Miercoles As Boolean,  _
                    ByVal Jueves As Boolean,  _
                    ByVal Viernes As Boolean,  _
                    ByVal Sabado As Boolean,  _
                    ByVal Domingo As Boolean,  _
                    ByVal Todos_Los_Dias As Boolean,  _
                    ByVal Nombre_Representante As String,  _
                    ByVal Representante As Decimal,  _
                    ByVal Original_Serie As String,  _
                    ByVal Original_Num_Pedido As Decimal,  _
                    ByVal Original_Codigo_Cliente As Decimal,  _
                    ByVal Original_Forma_Pago As Decimal,  _
                    ByVal Original_Cod_Iva1 As Decimal,  _
                    ByVal Original_Porcen_Iva1 As Decimal,  _
                    ByVal Original_Porcen_Rec1 As Decimal,  _
                    ByVal Original_Base1 As Decimal,  _
                    ByVal Original_Impor_Iva1 As Decimal,  _
                    ByVal Original_Impor_Rec1 As Decimal,  _
                    ByVal Original_Cod_Iva2 As Decimal,  _
                    ByVal Original_Porcen_Iva2 As Decimal,  _
                    ByVal Original_Porcen_Rec2 As Decimal,  _
                    ByVal Original_Base2 As Decimal,  _
                    ByVal Original_Impor_Iva2 As Decimal,  _
                    ByVal Original_Impor_Rec2 As Decimal,  _
                    ByVal Original_Cod_Iva3 As Decimal,  _
                    ByVal Original_Porcen_Iva3 As Decimal,  _
                    ByVal Original_Porcen_Rec3 As Decimal,  _
                    ByVal Original_Base3 As Decimal,  _
                    ByVal Original_Impor_Iva3 As Decimal,  _
                    ByVal Original_Impor_Rec3 As Decimal,  _
                    ByVal Original_Cod_Iva4 As Decimal,  _
                    ByVal Original_Porcen_Iva4 As Decimal,  _
                    ByVal Original_Porcen_Rec4 As Decimal,  _
                    ByVal Original_Base4 As Decimal,  _
                    ByVal Original_Impor_Iva4 As Decimal,  _
                    ByVal Original_Impor_Rec4 As Decimal,  _
                    ByVal Original_Cod_Iva5 As Decimal,  _
                    ByVal Original_Porcen_Iva5 As Decimal,  _
                    ByVal Original_Porcen_Rec5 As Decimal,  _
                    ByVal Original_Base5 As Decimal,  _
                    ByVal Original_Impor_Iva5 As Decimal,  _
                    ByVal Original_Impor_Rec5 As Decimal,  _
                    ByVal Original_Total_Bases As Decimal,  _
                    ByVal Original_Total_Ivas As Decimal,  _
                    ByVal Original_Total_Rec As Decimal,  _
                    ByVal Original_Total_Pedido As Decimal,  _
                    ByVal Original_Delegacion As Decimal,  _
                    ByVal Original_Nombre_Cliente As String,  _
                    ByVal Original_Direccion1_Cliente As String,  _
                    ByVal Original_Direccion2_Cliente As String,  _
                    ByVal Original_CP_Cliente As String,  _
                    ByVal Original_Poblacion_Cliente As String,  _
                    ByVal Original_Provincia_Cliente As String,  _
                    ByVal Original_Nombre_Delegacion As String,  _
                    ByVal Original_Direccion1_Delegacion As String,  _
                    ByVal Original_Direccion2_Delegacion As String,  _
                    ByVal Original_CP_Delegacion As String,  _
                    ByVal Original_Poblacion_Delegacion As String,  _
                    ByVal Original_Provincia_Delegacion As String,  _
                    ByVal Original_EMail_Delegacion As String,  _
                    ByVal Original_Pedido_Desactivado As Boolean,  _
                    ByVal Original_Lunes As Boolean,  _
                    ByVal Original_Martes As Boolean,  _
                    ByVal Original_Miercoles As Boolean,  _
                    ByVal Original_Jueves As Boolean,  _
                    ByVal Original_Viernes As Boolean,  _
                    ByVal Original_Sabado As Boolean,  _
                    ByVal Original_Domingo As Boolean,  _
                    ByVal Original_Todos_Los_Dias As Boolean,  _
                    ByVal Original_Nombre_Representante As String,  _
                    ByVal Original_Representante As Decimal) As Integer
            Return Me.Update(Original_Serie, Original_Num_Pedido, Codigo_Cliente, Forma_Pago, Cod_Iva1, Porcen_Iva1, Porcen_Rec1, Base1, Impor_Iva1, Impor_Rec1, Cod_Iva2, Porcen_Iva2, Porcen_Rec2, Base2, Impor_Iva2, Impor_Rec2, Cod_Iva3, Porcen_Iva3, Porcen_Rec3, Base3, Impor_Iva3, Impor_Rec3, Cod_Iva4, Porcen_Iva4, Porcen_Rec4, Base4, Impor_Iva4, Impor_Rec4, Cod_Iva5, Porcen_Iva5, Porcen_Rec5, Base5, Impor_Iva5, Impor_Rec5, Total_Bases, Total_Ivas, Total_Rec, Total_Pedido, Delegacion, Nombre_Cliente, Direccion1_Cliente, Direccion2_Cliente, CP_Cliente, Poblacion_Cliente, Provincia_Cliente, Nombre_Delegacion, Direccion1_Delegacion, Direccion2_Delegacion, CP_Delegacion, Poblacion_Delegacion, Provincia_Delegacion, EMail_Delegacion, Pedido_Desactivado, Lunes, Martes, Miercoles, Jueves, Viernes, Sabado, Domingo, Todos_Los_Dias, Nombre_Representante, Representante, Original_Serie, Original_Num_Pedido, Original_Codigo_Cliente, Original_Forma_Pago, Original_Cod_Iva1, Original_Porcen_Iva1, Original_Porcen_Rec1, Original_Base1, Original_Impor_Iva1, Original_Impor_Rec1, Original_Cod_Iva2, Original_Porcen_Iva2, Original_Porcen_Rec2, Original_Base2, Original_Impor_Iva2, Original_Impor_Rec2, Original_Cod_Iva3, Original_Porcen_Iva3, Original_Porcen_Rec3, Original_Base3, Original_Impor_Iva3, Original_Impor_Rec3, Original_Cod_Iva4, Original_Porcen_Iva4, Original_Porcen_Rec4, Original_Base4, Original_Impor_Iva4, Original_Impor_Rec4, Original_Cod_Iva5, Original_Porcen_Iva5, Original_Porcen_Rec5, Original_Base5, Original_Impor_Iva5, Original_Impor_Rec5, Original_Total_Bases, Original_Total_Ivas, Original_Total_Rec, Original_Total_Pedido, Original_Delegacion, Original_Nombre_Cliente, Original_Direccion1_Cliente, Original_Direccion2_Cliente, Original_CP_Cliente, Original_Poblacion_Cliente, Original_Provincia_Cliente, Original_Nombre_Delegacion, Original_Direccion1_Delegacion, Original_Direccion2_Delegacion, Original_CP_Delegacion, Original_Poblacion_Delegacion, Original_Provincia_Delegacion, Original_EMail_Delegacion, Original_Pedido_Desactivado, Original_Lunes, Original_Martes, Original_Miercoles, Original_Jueves, Original_Viernes, Original_Sabado, Original_Domingo, Original_Todos_Los_Dias, Original_Nombre_Representante, Original_Representante)
        End Function
    End Class
    
End Namespace
