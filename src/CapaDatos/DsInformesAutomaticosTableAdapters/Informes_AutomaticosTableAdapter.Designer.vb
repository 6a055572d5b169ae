Option Strict Off
Option Explicit On

Namespace DsInformesAutomaticosTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Informes_AutomaticosTableAdapter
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
            tableMapping.DataSetTable = "Informes_Automaticos"
            tableMapping.ColumnMappings.Add("Codigo", "Codigo")
            tableMapping.ColumnMappings.Add("Apuntes_Caja", "Apuntes_Caja")
            tableMapping.ColumnMappings.Add("Tickets_Barra", "Tickets_Barra")
            tableMapping.ColumnMappings.Add("Tickets_Mesas", "Tickets_Mesas")
            tableMapping.ColumnMappings.Add("Facturas_Albaranes", "Facturas_Albaranes")
            tableMapping.ColumnMappings.Add("Total_Ventas", "Total_Ventas")
            tableMapping.ColumnMappings.Add("Departamentos_Venta", "Departamentos_Venta")
            tableMapping.ColumnMappings.Add("Departamentos_Personal", "Departamentos_Personal")
            tableMapping.ColumnMappings.Add("Departamentos_General", "Departamentos_General")
            tableMapping.ColumnMappings.Add("Articulos_Venta", "Articulos_Venta")
            tableMapping.ColumnMappings.Add("Articulos_Personal", "Articulos_Personal")
            tableMapping.ColumnMappings.Add("Articulos_General", "Articulos_General")
            tableMapping.ColumnMappings.Add("Arti_Depar_Venta", "Arti_Depar_Venta")
            tableMapping.ColumnMappings.Add("Arti_Depar_Personal", "Arti_Depar_Personal")
            tableMapping.ColumnMappings.Add("Arti_Depar_General", "Arti_Depar_General")
            tableMapping.ColumnMappings.Add("Comisiones", "Comisiones")
            tableMapping.ColumnMappings.Add("Comisiones_Articulos", "Comisiones_Articulos")
            tableMapping.ColumnMappings.Add("ABC_Articulos", "ABC_Articulos")
            tableMapping.ColumnMappings.Add("Articulos_Empleados", "Articulos_Empleados")
            tableMapping.ColumnMappings.Add("Empleados", "Empleados")
            tableMapping.ColumnMappings.Add("Combinados", "Combinados")
            tableMapping.ColumnMappings.Add("Arqueo_Caja", "Arqueo_Caja")
            tableMapping.ColumnMappings.Add("Abonos", "Abonos")
            tableMapping.ColumnMappings.Add("Anulaciones", "Anulaciones")
            tableMapping.ColumnMappings.Add("Anulaciones_Mesas", "Anulaciones_Mesas")
            tableMapping.ColumnMappings.Add("Mesas_Salones", "Mesas_Salones")
            tableMapping.ColumnMappings.Add("Invitaciones_Mesas", "Invitaciones_Mesas")
            tableMapping.ColumnMappings.Add("Invitaciones", "Invitaciones")
            tableMapping.ColumnMappings.Add("Personal", "Personal")
            tableMapping.ColumnMappings.Add("Propinas", "Propinas")
            tableMapping.ColumnMappings.Add("Menus", "Menus")
            tableMapping.ColumnMappings.Add("FastFood", "FastFood")
            tableMapping.ColumnMappings.Add("Suplementos", "Suplementos")
            tableMapping.ColumnMappings.Add("Documentos_Empleados", "Documentos_Empleados")
            tableMapping.ColumnMappings.Add("Horas", "Horas")
            tableMapping.ColumnMappings.Add("Cajon", "Cajon")
            tableMapping.ColumnMappings.Add("Caja_Por_Conceptos", "Caja_Por_Conceptos")
            tableMapping.ColumnMappings.Add("Facturas_Rectificativas", "Facturas_Rectificativas")
            tableMapping.ColumnMappings.Add("Resumen_Diario", "Resumen_Diario")
            tableMapping.ColumnMappings.Add("Albaranes", "Albaranes")
            tableMapping.ColumnMappings.Add("Caja_Fra_Detallado", "Caja_Fra_Detallado")
            tableMapping.ColumnMappings.Add("Abonos_Documentos", "Abonos_Documentos")
            tableMapping.ColumnMappings.Add("Descuentos", "Descuentos")
            tableMapping.ColumnMappings.Add("Descuentos_Articulos", "Descuentos_Articulos")
            tableMapping.ColumnMappings.Add("Articulos_Horas", "Articulos_Horas")
            tableMapping.ColumnMappings.Add("Detalle_Horas", "Detalle_Horas")
            tableMapping.ColumnMappings.Add("Agrupacion_Articulos", "Agrupacion_Articulos")
            tableMapping.ColumnMappings.Add("Documentos_Pendientes", "Documentos_Pendientes")
            tableMapping.ColumnMappings.Add("Documentos_Empleados_Resumido", "Documentos_Empleados_Resumido")
            tableMapping.ColumnMappings.Add("Entradas", "Entradas")
            tableMapping.ColumnMappings.Add("Consumiciones", "Consumiciones")
            tableMapping.ColumnMappings.Add("Plus_Productos_Servicios", "Plus_Productos_Servicios")
            tableMapping.ColumnMappings.Add("Detalle_PlusTyc", "Detalle_PlusTyc")
            tableMapping.ColumnMappings.Add("Seguimiento_Articulos", "Seguimiento_Articulos")
            tableMapping.ColumnMappings.Add("Desglose_Articulos", "Desglose_Articulos")
            tableMapping.ColumnMappings.Add("Aperturas_Cajon_Detallado", "Aperturas_Cajon_Detallado")
            tableMapping.ColumnMappings.Add("TotalVentas", "TotalVentas")
            tableMapping.ColumnMappings.Add("CajaTerminales", "CajaTerminales")
            tableMapping.ColumnMappings.Add("Proporciones", "Proporciones")
            tableMapping.ColumnMappings.Add("Margenes", "Margenes")
            tableMapping.ColumnMappings.Add("Articulos_Salones", "Articulos_Salones")
            tableMapping.ColumnMappings.Add("Liquidacion", "Liquidacion")
            tableMapping.ColumnMappings.Add("Repartidores", "Repartidores")
            tableMapping.ColumnMappings.Add("CallesZonas", "CallesZonas")
            tableMapping.ColumnMappings.Add("InvitacionesMotivos", "InvitacionesMotivos")
            tableMapping.ColumnMappings.Add("InvitacionesMotivosAgrupado", "InvitacionesMotivosAgrupado")
            tableMapping.ColumnMappings.Add("Productos_Servicios", "Productos_Servicios")
            tableMapping.ColumnMappings.Add("Departamentos_Empleados", "Departamentos_Empleados")
            tableMapping.ColumnMappings.Add("Packs", "Packs")
            tableMapping.ColumnMappings.Add("DiferenciaPrecio", "DiferenciaPrecio")
            tableMapping.ColumnMappings.Add("Comisiones_Repartidor", "Comisiones_Repartidor")
            tableMapping.ColumnMappings.Add("Comisiones_Articulos_Repartidor", "Comisiones_Articulos_Repartidor")
            tableMapping.ColumnMappings.Add("Traspasos", "Traspasos")
            tableMapping.ColumnMappings.Add("Traspasos_Mesas", "Traspasos_Mesas")
            tableMapping.ColumnMappings.Add("LineasDetalladas_CajonAut", "LineasDetalladas_CajonAut")
            tableMapping.ColumnMappings.Add("ArqueoCaja_ConCajon", "ArqueoCaja_ConCajon")
            tableMapping.ColumnMappings.Add("Empleados_Cierres", "Empleados_Cierres")
            tableMapping.ColumnMappings.Add("DocumentosConComprobante", "DocumentosConComprobante")
            tableMapping.ColumnMappings.Add("Opciones", "Opciones")
            tableMapping.ColumnMappings.Add("NuevosInformes", "NuevosInformes")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [Informes_Automaticos] WHERE (([Codigo] = @Original_Codigo) AND ([Apuntes_Caja] = @Original_Apuntes_Caja) AND "& _ 
                "([Tickets_Barra] = @Original_Tickets_Barra) AND ([Tickets_Mesas] = @Original_Tickets_Mesas) AND "& _ 
                "([Facturas_Albaranes] = @Original_Facturas_Albaranes) AND ([Total_Ventas] = @Original_Total_Ventas) AND "& _ 
                "([Departamentos_Venta] = @Original_Departamentos_Venta) AND ([Departamentos_Personal] = @Original_Departamentos_Personal) AND "& _ 
                "([Departamentos_General] = @Original_Departamentos_General) AND ([Articulos_Venta] = @Original_Articulos_Venta) AND "& _ 
                "([Articulos_Personal] = @Original_Articulos_Personal) AND ([Articulos_General] = @Original_Articulos_General) AND "& _ 
                "([Arti_Depar_Venta] = @Original_Arti_Depar_Venta) AND ([Arti_Depar_Personal] = @Original_Arti_Depar_Personal) AND "& _ 
                "([Arti_Depar_General] = @Original_Arti_Depar_General) AND ([Comisiones] = @Original_Comisiones) AND "& _ 
                "([Comisiones_Articulos] = @Original_Comisiones_Articulos) AND ([ABC_Articulos] = @Original_ABC_Articulos) AND "& _ 
                "([Articulos_Empleados] = @Original_Articulos_Empleados) AND ([Empleados] = @Original_Empleados) AND "& _ 
                "([Combinados] = @Original_Combinados) AND ([Arqueo_Caja] = @Original_Arqueo_Caja) AND "& _ 
                "([Abonos] = @Original_Abonos) AND ([Anulaciones] = @Original_Anulaciones) AND "& _ 
                "([Anulaciones_Mesas] = @Original_Anulaciones_Mesas) AND ([Mesas_Salones] = @Original_Mesas_Salones) AND "& _ 
                "([Invitaciones_Mesas] = @Original_Invitaciones_Mesas) AND ([Invitaciones] = @Original_Invitaciones) AND "& _ 
                "([Personal] = @Original_Personal) AND ([Propinas] = @Original_Propinas) AND "& _ 
                "([Menus] = @Original_Menus) AND ([FastFood] = @Original_FastFood) AND "& _ 
                "([Suplementos] = @Original_Suplementos) AND ([Documentos_Empleados] = @Original_Documentos_Empleados) AND "& _ 
                "([Horas] = @Original_Horas) AND ([Cajon] = @Original_Cajon) AND "& _ 
                "([Caja_Por_Conceptos] = @Original_Caja_Por_Conceptos) AND ([Facturas_Rectificativas] = @Original_Facturas_Rectificativas) AND "& _ 
                "([Resumen_Diario] = @Original_Resumen_Diario) AND ([Albaranes] = @Original_Albaranes) AND "& _ 
                "([Caja_Fra_Detallado] = @Original_Caja_Fra_Detallado) AND ([Abonos_Documentos] = @Original_Abonos_Documentos) AND "& _ 
                "([Descuentos] = @Original_Descuentos) AND ([Descuentos_Articulos] = @Original_Descuentos_Articulos) AND "& _ 
                "([Articulos_Horas] = @Original_Articulos_Horas) AND ([Detalle_Horas] = @Original_Detalle_Horas) AND "& _ 
                "([Agrupacion_Articulos] = @Original_Agrupacion_Articulos) AND ([Documentos_Pendientes] = @Original_Documentos_Pendientes) AND "& _ 
                "([Documentos_Empleados_Resumido] = @Original_Documentos_Empleados_Resumido) AND ([Entradas] = @Original_Entradas) AND "& _ 
                "([Consumiciones] = @Original_Consumiciones) AND ([Plus_Productos_Servicios] = @Original_Plus_Productos_Servicios) AND "& _ 
                "([Detalle_PlusTyc] = @Original_Detalle_PlusTyc) AND ([Seguimiento_Articulos] = @Original_Seguimiento_Articulos) AND "& _ 
                "([Desglose_Articulos] = @Original_Desglose_Articulos) AND ([Aperturas_Cajon_Detallado] = @Original_Aperturas_Cajon_Detallado) AND "& _ 
                "([TotalVentas] = @Original_TotalVentas) AND ([CajaTerminales] = @Original_CajaTerminales) AND "& _ 
                "([Articulos_Salones] = @Original_Articulos_Salones) AND ([CallesZonas] = @Original_CallesZonas) AND "& _ 
                "([Liquidacion] = @Original_Liquidacion) AND ([Margenes] = @Original_Margenes) AND "& _ 
                "([Proporciones] = @Original_Proporciones) AND ([Repartidores] = @Original_Repartidores) AND "& _ 
                "([InvitacionesMotivos] = @Original_InvitacionesMotivos) AND ([InvitacionesMotivosAgrupado] = @Original_InvitacionesMotivosAgrupado) AND "& _ 
                "([Productos_Servicios] = @Original_Productos_Servicios) AND ([Departamentos_Empleados] = @Original_Departamentos_Empleados) AND "& _ 
                "([Packs] = @Original_Packs) AND ([DiferenciaPrecio] = @Original_DiferenciaPrecio) AND "& _ 
                "([Comisiones_Repartidor] = @Original_Comisiones_Repartidor) AND ([Comisiones_Articulos_Repartidor] = @Original_Comisiones_Articulos_Repartidor) AND "& _ 
                "([Traspasos] = @Original_Traspasos) AND ([Traspasos_Mesas] = @Original_Traspasos_Mesas) AND "& _ 
                "([LineasDetalladas_CajonAut] = @Original_LineasDetalladas_CajonAut) AND ([ArqueoCaja_ConCajon] = @Original_ArqueoCaja_ConCajon) AND "& _ 
                "([Empleados_Cierres] = @Original_Empleados_Cierres) AND ([DocumentosConComprobante] = @Original_DocumentosConComprobante) AND "& _ 
                "([Opciones] = @Original_Opciones) AND ([NuevosInformes] = @Original_NuevosInformes))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Codigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Apuntes_Caja", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Apuntes_Caja", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tickets_Barra", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tickets_Barra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tickets_Mesas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tickets_Mesas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Facturas_Albaranes", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Facturas_Albaranes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_Ventas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Total_Ventas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Departamentos_Venta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Departamentos_Venta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Departamentos_Personal", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Departamentos_Personal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Departamentos_General", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Departamentos_General", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Articulos_Venta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulos_Venta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Articulos_Personal", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulos_Personal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Articulos_General", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulos_General", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Arti_Depar_Venta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Arti_Depar_Venta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Arti_Depar_Personal", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Arti_Depar_Personal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Arti_Depar_General", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Arti_Depar_General", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Comisiones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comisiones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Comisiones_Articulos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comisiones_Articulos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ABC_Articulos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ABC_Articulos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Articulos_Empleados", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulos_Empleados", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Empleados", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Empleados", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Combinados", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Combinados", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Arqueo_Caja", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Arqueo_Caja", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Abonos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Abonos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Anulaciones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Anulaciones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Anulaciones_Mesas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Anulaciones_Mesas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Mesas_Salones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Mesas_Salones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Invitaciones_Mesas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Invitaciones_Mesas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Invitaciones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Invitaciones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Personal", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Personal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Propinas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Propinas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Menus", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Menus", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FastFood", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FastFood", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Suplementos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Suplementos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Documentos_Empleados", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Documentos_Empleados", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Horas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Horas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cajon", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cajon", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Caja_Por_Conceptos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Caja_Por_Conceptos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Facturas_Rectificativas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Facturas_Rectificativas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Resumen_Diario", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Resumen_Diario", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Albaranes", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Albaranes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Caja_Fra_Detallado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Caja_Fra_Detallado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Abonos_Documentos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Abonos_Documentos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descuentos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descuentos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descuentos_Articulos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descuentos_Articulos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Articulos_Horas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulos_Horas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Detalle_Horas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Detalle_Horas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Agrupacion_Articulos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Agrupacion_Articulos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Documentos_Pendientes", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Documentos_Pendientes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Documentos_Empleados_Resumido", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Documentos_Empleados_Resumido", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Entradas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Entradas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Consumiciones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Consumiciones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Plus_Productos_Servicios", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Plus_Productos_Servicios", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Detalle_PlusTyc", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Detalle_PlusTyc", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Seguimiento_Articulos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Seguimiento_Articulos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Desglose_Articulos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desglose_Articulos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Aperturas_Cajon_Detallado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Aperturas_Cajon_Detallado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TotalVentas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TotalVentas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CajaTerminales", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CajaTerminales", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Articulos_Salones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulos_Salones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CallesZonas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CallesZonas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Liquidacion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Liquidacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Margenes", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Margenes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Proporciones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Proporciones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Repartidores", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Repartidores", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InvitacionesMotivos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InvitacionesMotivos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InvitacionesMotivosAgrupado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InvitacionesMotivosAgrupado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Productos_Servicios", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Productos_Servicios", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Departamentos_Empleados", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Departamentos_Empleados", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Packs", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Packs", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DiferenciaPrecio", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DiferenciaPrecio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Comisiones_Repartidor", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comisiones_Repartidor", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Comisiones_Articulos_Repartidor", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comisiones_Articulos_Repartidor", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Traspasos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Traspasos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Traspasos_Mesas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Traspasos_Mesas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LineasDetalladas_CajonAut", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LineasDetalladas_CajonAut", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ArqueoCaja_ConCajon", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ArqueoCaja_ConCajon", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Empleados_Cierres", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Empleados_Cierres", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DocumentosConComprobante", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DocumentosConComprobante", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opciones", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opciones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NuevosInformes", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NuevosInformes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [Informes_Automaticos] SET [Codigo] = @Codigo, [Apuntes_Caja] = @Apuntes_Caja, [Tickets_Barra] = @Tickets_Barra, "& _ 
                "[Tickets_Mesas] = @Tickets_Mesas, [Facturas_Albaranes] = @Facturas_Albaranes, [Total_Ventas] = @Total_Ventas, "& _ 
                "[Departamentos_Venta] = @Departamentos_Venta, [Departamentos_Personal] = @Departamentos_Personal, [Departamentos_General] = @Departamentos_General, "& _ 
                "[Articulos_Venta] = @Articulos_Venta, [Articulos_Personal] = @Articulos_Personal, [Articulos_General] = @Articulos_General, "& _ 
                "[Arti_Depar_Venta] = @Arti_Depar_Venta, [Arti_Depar_Personal] = @Arti_Depar_Personal, [Arti_Depar_General] = @Arti_Depar_General, "& _ 
                "[Comisiones] = @Comisiones, [Comisiones_Articulos] = @Comisiones_Articulos, [ABC_Articulos] = @ABC_Articulos, "& _ 
                "[Articulos_Empleados] = @Articulos_Empleados, [Empleados] = @Empleados, [Combinados] = @Combinados, "& _ 
                "[Arqueo_Caja] = @Arqueo_Caja, [Abonos] = @Abonos, [Anulaciones] = @Anulaciones, [Anulaciones_Mesas] = @Anulaciones_Mesas, "& _ 
                "[Mesas_Salones] = @Mesas_Salones, [Invitaciones_Mesas] = @Invitaciones_Mesas, [Invitaciones] = @Invitaciones, "& _ 
                "[Personal] = @Personal, [Propinas] = @Propinas, [Menus] = @Menus, [FastFood] = @FastFood, [Suplementos] = @Suplementos, "& _ 
                "[Documentos_Empleados] = @Documentos_Empleados, [Horas] = @Horas, [Cajon] = @Cajon, [Caja_Por_Conceptos] = @Caja_Por_Conceptos, "& _ 
                "[Facturas_Rectificativas] = @Facturas_Rectificativas, [Resumen_Diario] = @Resumen_Diario, [Albaranes] = @Albaranes, "& _ 
                "[Caja_Fra_Detallado] = @Caja_Fra_Detallado, [Abonos_Documentos] = @Abonos_Documentos, [Descuentos] = @Descuentos, "& _ 
                "[Descuentos_Articulos] = @Descuentos_Articulos, [Articulos_Horas] = @Articulos_Horas, [Detalle_Horas] = @Detalle_Horas, "& _ 
                "[Agrupacion_Articulos] = @Agrupacion_Articulos, [Documentos_Pendientes] = @Documentos_Pendientes, "& _ 
                "[Documentos_Empleados_Resumido] = @Documentos_Empleados_Resumido, [Entradas] = @Entradas, [Consumiciones] = @Consumiciones, "& _ 
                "[Plus_Productos_Servicios] = @Plus_Productos_Servicios, [Detalle_PlusTyc] = @Detalle_PlusTyc, [Seguimiento_Articulos] = @Seguimiento_Articulos, "& _ 
                "[Desglose_Articulos] = @Desglose_Articulos, [Aperturas_Cajon_Detallado] = @Aperturas_Cajon_Detallado, [TotalVentas] = @TotalVentas, "& _ 
                "[CajaTerminales] = @CajaTerminales, [Articulos_Salones] = @Articulos_Salones, [CallesZonas] = @CallesZonas, "& _ 
                "[Liquidacion] = @Liquidacion, [Margenes] = @Margenes, [Proporciones] = @Proporciones, [Repartidores] = @Repartidores, "& _ 
                "[InvitacionesMotivos] = @InvitacionesMotivos, [InvitacionesMotivosAgrupado] = @InvitacionesMotivosAgrupado, "& _ 
                "[Productos_Servicios] = @Productos_Servicios, [Departamentos_Empleados] = @Departamentos_Empleados, [Packs] = @Packs, "& _ 
                "[DiferenciaPrecio] = @DiferenciaPrecio, [Comisiones_Repartidor] = @Comisiones_Repartidor, "& _ 
                "[Comisiones_Articulos_Repartidor] = @Comisiones_Articulos_Repartidor, [Traspasos] = @Traspasos, [Traspasos_Mesas] = @Traspasos_Mesas, "& _ 
                "[LineasDetalladas_CajonAut] = @LineasDetalladas_CajonAut, [ArqueoCaja_ConCajon] = @ArqueoCaja_ConCajon, "& _ 
                "[Empleados_Cierres] = @Empleados_Cierres, [DocumentosConComprobante] = @DocumentosConComprobante, [Opciones] = @Opciones, "& _ 
                "[NuevosInformes] = @NuevosInformes WHERE (([Codigo] = @Original_Codigo) AND ([Apuntes_Caja] = @Original_Apuntes_Caja) AND "& _ 
                "([Tickets_Barra] = @Original_Tickets_Barra) AND ([Tickets_Mesas] = @Original_Tickets_Mesas) AND "& _ 
                "([Facturas_Albaranes] = @Original_Facturas_Albaranes) AND ([Total_Ventas] = @Original_Total_Ventas) AND "& _ 
                "([Departamentos_Venta] = @Original_Departamentos_Venta) AND ([Departamentos_Personal] = @Original_Departamentos_Personal) AND "& _ 
                "([Departamentos_General] = @Original_Departamentos_General) AND ([Articulos_Venta] = @Original_Articulos_Venta) AND "& _ 
                "([Articulos_Personal] = @Original_Articulos_Personal) AND ([Articulos_General] = @Original_Articulos_General) AND "& _ 
                "([Arti_Depar_Venta] = @Original_Arti_Depar_Venta) AND ([Arti_Depar_Personal] = @Original_Arti_Depar_Personal) AND "& _ 
                "([Arti_Depar_General] = @Original_Arti_Depar_General) AND ([Comisiones] = @Original_Comisiones) AND "& _ 
                "([Comisiones_Articulos] = @Original_Comisiones_Articulos) AND ([ABC_Articulos] = @Original_ABC_Articulos) AND "& _ 
                "([Articulos_Empleados] = @Original_Articulos_Empleados) AND ([Empleados] = @Original_Empleados) AND "& _ 
                "([Combinados] = @Original_Combinados) AND ([Arqueo_Caja] = @Original_Arqueo_Caja) AND "& _ 
                "([Abonos] = @Original_Abonos) AND ([Anulaciones] = @Original_Anulaciones) AND "& _ 
                "([Anulaciones_Mesas] = @Original_Anulaciones_Mesas) AND ([Mesas_Salones] = @Original_Mesas_Salones) AND "& _ 
                "([Invitaciones_Mesas] = @Original_Invitaciones_Mesas) AND ([Invitaciones] = @Original_Invitaciones) AND "& _ 
                "([Personal] = @Original_Personal) AND ([Propinas] = @Original_Propinas) AND "& _ 
                "([Menus] = @Original_Menus) AND ([FastFood] = @Original_FastFood) AND "& _ 
                "([Suplementos] = @Original_Suplementos) AND ([Documentos_Empleados] = @Original_Documentos_Empleados) AND "& _ 
                "([Horas] = @Original_Horas) AND ([Cajon] = @Original_Cajon) AND "& _ 
                "([Caja_Por_Conceptos] = @Original_Caja_Por_Conceptos) AND ([Facturas_Rectificativas] = @Original_Facturas_Rectificativas) AND "& _ 
                "([Resumen_Diario] = @Original_Resumen_Diario) AND ([Albaranes] = @Original_Albaranes) AND "& _ 
                "([Caja_Fra_Detallado] = @Original_Caja_Fra_Detallado) AND ([Abonos_Documentos] = @Original_Abonos_Documentos) AND "& _ 
                "([Descuentos] = @Original_Descuentos) AND ([Descuentos_Articulos] = @Original_Descuentos_Articulos) AND "& _ 
                "([Articulos_Horas] = @Original_Articulos_Horas) AND ([Detalle_Horas] = @Original_Detalle_Horas) AND "& _ 
                "([Agrupacion_Articulos] = @Original_Agrupacion_Articulos) AND ([Documentos_Pendientes] = @Original_Documentos_Pendientes) AND "& _ 
                "([Documentos_Empleados_Resumido] = @Original_Documentos_Empleados_Resumido) AND ([Entradas] = @Original_Entradas) AND "& _ 
                "([Consumiciones] = @Original_Consumiciones) AND ([Plus_Productos_Servicios] = @Original_Plus_Productos_Servicios) AND "& _ 
                "([Detalle_PlusTyc] = @Original_Detalle_PlusTyc) AND ([Seguimiento_Articulos] = @Original_Seguimiento_Articulos) AND "& _ 
                "([Desglose_Articulos] = @Original_Desglose_Articulos) AND ([Aperturas_Cajon_Detallado] = @Original_Aperturas_Cajon_Detallado) AND "& _ 
                "([TotalVentas] = @Original_TotalVentas) AND ([CajaTerminales] = @Original_CajaTerminales) AND "& _ 
                "([Articulos_Salones] = @Original_Articulos_Salones) AND ([CallesZonas] = @Original_CallesZonas) AND "& _ 
                "([Liquidacion] = @Original_Liquidacion) AND ([Margenes] = @Original_Margenes) AND "& _ 
                "([Proporciones] = @Original_Proporciones) AND ([Repartidores] = @Original_Repartidores) AND "& _ 
                "([InvitacionesMotivos] = @Original_InvitacionesMotivos) AND ([InvitacionesMotivosAgrupado] = @Original_InvitacionesMotivosAgrupado) AND "& _ 
                "([Productos_Servicios] = @Original_Productos_Servicios) AND ([Departamentos_Empleados] = @Original_Departamentos_Empleados) AND "& _ 
                "([Packs] = @Original_Packs) AND ([DiferenciaPrecio] = @Original_DiferenciaPrecio) AND "& _ 
                "([Comisiones_Repartidor] = @Original_Comisiones_Repartidor) AND ([Comisiones_Articulos_Repartidor] = @Original_Comisiones_Articulos_Repartidor) AND "& _ 
                "([Traspasos] = @Original_Traspasos) AND ([Traspasos_Mesas] = @Original_Traspasos_Mesas) AND "& _ 
                "([LineasDetalladas_CajonAut] = @Original_LineasDetalladas_CajonAut) AND ([ArqueoCaja_ConCajon] = @Original_ArqueoCaja_ConCajon) AND "& _ 
                "([Empleados_Cierres] = @Original_Empleados_Cierres) AND ([DocumentosConComprobante] = @Original_DocumentosConComprobante) AND "& _ 
                "([Opciones] = @Original_Opciones) AND ([NuevosInformes] = @Original_NuevosInformes));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Codigo, Apuntes_Caja, "& _ 
                "Tickets_Barra, Tickets_Mesas, Facturas_Albaranes, Total_Ventas, Departamentos_Venta, Departamentos_Personal, Departamentos_General, "& _ 
                "Articulos_Venta, Articulos_Personal, Articulos_General, Arti_Depar_Venta, Arti_Depar_Personal, Arti_Depar_General, "& _ 
                "Comisiones, Comisiones_Articulos, ABC_Articulos, Articulos_Empleados, Empleados, Combinados, Arqueo_Caja, Abonos, "& _ 
                "Anulaciones, Anulaciones_Mesas, Mesas_Salones, Invitaciones_Mesas, Invitaciones, Personal, Propinas, Menus, FastFood, "& _ 
                "Suplementos, Documentos_Empleados, Horas, Cajon, Caja_Por_Conceptos, Facturas_Rectificativas, Resumen_Diario, Albaranes, "& _ 
                "Caja_Fra_Detallado, Abonos_Documentos, Descuentos, Descuentos_Articulos, Articulos_Horas, Detalle_Horas, Agrupacion_Articulos, "& _ 
                "Documentos_Pendientes, Documentos_Empleados_Resumido, Entradas, Consumiciones, Plus_Productos_Servicios, Detalle_PlusTyc, "& _ 
                "Seguimiento_Articulos, Desglose_Articulos, Aperturas_Cajon_Detallado, TotalVentas, CajaTerminales, Articulos_Salones, "& _ 
                "CallesZonas, Liquidacion, Margenes, Proporciones, Repartidores, InvitacionesMotivos, InvitacionesMotivosAgrupado, "& _ 
                "Productos_Servicios, Departamentos_Empleados, Packs, DiferenciaPrecio, Comisiones_Repartidor, Comisiones_Articulos_Repartidor, "& _ 
                "Traspasos, Traspasos_Mesas, LineasDetalladas_CajonAut, ArqueoCaja_ConCajon, Empleados_Cierres, DocumentosConComprobante, "& _ 
                "Opciones, NuevosInformes FROM Informes_Automaticos WHERE (Codigo = @Codigo)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Apuntes_Caja", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Apuntes_Caja", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tickets_Barra", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tickets_Barra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tickets_Mesas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tickets_Mesas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Facturas_Albaranes", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Facturas_Albaranes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_Ventas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Total_Ventas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Departamentos_Venta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Departamentos_Venta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Departamentos_Personal", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Departamentos_Personal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Departamentos_General", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Departamentos_General", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Articulos_Venta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulos_Venta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Articulos_Personal", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulos_Personal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Articulos_General", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulos_General", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Arti_Depar_Venta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Arti_Depar_Venta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Arti_Depar_Personal", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Arti_Depar_Personal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Arti_Depar_General", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Arti_Depar_General", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comisiones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comisiones", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comisiones_Articulos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comisiones_Articulos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ABC_Articulos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ABC_Articulos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Articulos_Empleados", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulos_Empleados", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Empleados", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Empleados", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Combinados", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Combinados", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Arqueo_Caja", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Arqueo_Caja", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Abonos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Abonos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Anulaciones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Anulaciones", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Anulaciones_Mesas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Anulaciones_Mesas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Mesas_Salones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Mesas_Salones", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Invitaciones_Mesas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Invitaciones_Mesas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Invitaciones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Invitaciones", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Personal", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Personal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Propinas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Propinas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Menus", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Menus", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FastFood", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FastFood", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Suplementos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Suplementos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Documentos_Empleados", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Documentos_Empleados", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Horas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Horas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cajon", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cajon", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Caja_Por_Conceptos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Caja_Por_Conceptos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Facturas_Rectificativas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Facturas_Rectificativas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Resumen_Diario", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Resumen_Diario", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Albaranes", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Albaranes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Caja_Fra_Detallado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Caja_Fra_Detallado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Abonos_Documentos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Abonos_Documentos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descuentos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descuentos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descuentos_Articulos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descuentos_Articulos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Articulos_Horas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulos_Horas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Detalle_Horas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Detalle_Horas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Agrupacion_Articulos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Agrupacion_Articulos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Documentos_Pendientes", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Documentos_Pendientes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Documentos_Empleados_Resumido", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Documentos_Empleados_Resumido", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Entradas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Entradas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Consumiciones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Consumiciones", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Plus_Productos_Servicios", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Plus_Productos_Servicios", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Detalle_PlusTyc", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Detalle_PlusTyc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Seguimiento_Articulos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Seguimiento_Articulos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Desglose_Articulos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desglose_Articulos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Aperturas_Cajon_Detallado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Aperturas_Cajon_Detallado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TotalVentas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TotalVentas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CajaTerminales", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CajaTerminales", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Articulos_Salones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulos_Salones", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CallesZonas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CallesZonas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Liquidacion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Liquidacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Margenes", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Margenes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Proporciones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Proporciones", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Repartidores", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Repartidores", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InvitacionesMotivos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InvitacionesMotivos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InvitacionesMotivosAgrupado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InvitacionesMotivosAgrupado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Productos_Servicios", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Productos_Servicios", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Departamentos_Empleados", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Departamentos_Empleados", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Packs", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Packs", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DiferenciaPrecio", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DiferenciaPrecio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comisiones_Repartidor", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comisiones_Repartidor", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comisiones_Articulos_Repartidor", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comisiones_Articulos_Repartidor", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Traspasos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Traspasos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Traspasos_Mesas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Traspasos_Mesas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LineasDetalladas_CajonAut", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LineasDetalladas_CajonAut", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ArqueoCaja_ConCajon", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ArqueoCaja_ConCajon", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Empleados_Cierres", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Empleados_Cierres", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DocumentosConComprobante", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DocumentosConComprobante", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opciones", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opciones", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NuevosInformes", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NuevosInformes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Codigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Apuntes_Caja", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Apuntes_Caja", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tickets_Barra", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tickets_Barra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tickets_Mesas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tickets_Mesas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Facturas_Albaranes", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Facturas_Albaranes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_Ventas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Total_Ventas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Departamentos_Venta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Departamentos_Venta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Departamentos_Personal", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Departamentos_Personal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Departamentos_General", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Departamentos_General", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Articulos_Venta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulos_Venta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Articulos_Personal", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulos_Personal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Articulos_General", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulos_General", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Arti_Depar_Venta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Arti_Depar_Venta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Arti_Depar_Personal", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Arti_Depar_Personal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Arti_Depar_General", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Arti_Depar_General", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Comisiones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comisiones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Comisiones_Articulos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comisiones_Articulos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ABC_Articulos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ABC_Articulos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Articulos_Empleados", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulos_Empleados", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Empleados", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Empleados", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Combinados", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Combinados", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Arqueo_Caja", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Arqueo_Caja", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Abonos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Abonos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Anulaciones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Anulaciones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Anulaciones_Mesas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Anulaciones_Mesas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Mesas_Salones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Mesas_Salones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Invitaciones_Mesas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Invitaciones_Mesas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Invitaciones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Invitaciones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Personal", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Personal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Propinas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Propinas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Menus", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Menus", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FastFood", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FastFood", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Suplementos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Suplementos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Documentos_Empleados", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Documentos_Empleados", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Horas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Horas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cajon", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cajon", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Caja_Por_Conceptos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Caja_Por_Conceptos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Facturas_Rectificativas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Facturas_Rectificativas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Resumen_Diario", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Resumen_Diario", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Albaranes", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Albaranes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Caja_Fra_Detallado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Caja_Fra_Detallado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Abonos_Documentos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Abonos_Documentos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descuentos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descuentos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descuentos_Articulos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descuentos_Articulos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Articulos_Horas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulos_Horas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Detalle_Horas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Detalle_Horas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Agrupacion_Articulos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Agrupacion_Articulos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Documentos_Pendientes", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Documentos_Pendientes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Documentos_Empleados_Resumido", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Documentos_Empleados_Resumido", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Entradas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Entradas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Consumiciones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Consumiciones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Plus_Productos_Servicios", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Plus_Productos_Servicios", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Detalle_PlusTyc", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Detalle_PlusTyc", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Seguimiento_Articulos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Seguimiento_Articulos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Desglose_Articulos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desglose_Articulos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Aperturas_Cajon_Detallado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Aperturas_Cajon_Detallado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TotalVentas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TotalVentas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CajaTerminales", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CajaTerminales", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Articulos_Salones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulos_Salones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CallesZonas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CallesZonas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Liquidacion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Liquidacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Margenes", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Margenes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Proporciones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Proporciones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Repartidores", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Repartidores", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InvitacionesMotivos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InvitacionesMotivos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InvitacionesMotivosAgrupado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InvitacionesMotivosAgrupado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Productos_Servicios", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Productos_Servicios", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Departamentos_Empleados", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Departamentos_Empleados", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Packs", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Packs", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DiferenciaPrecio", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DiferenciaPrecio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Comisiones_Repartidor", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comisiones_Repartidor", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Comisiones_Articulos_Repartidor", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comisiones_Articulos_Repartidor", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Traspasos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Traspasos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Traspasos_Mesas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Traspasos_Mesas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LineasDetalladas_CajonAut", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LineasDetalladas_CajonAut", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ArqueoCaja_ConCajon", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ArqueoCaja_ConCajon", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Empleados_Cierres", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Empleados_Cierres", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DocumentosConComprobante", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DocumentosConComprobante", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opciones", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opciones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NuevosInformes", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NuevosInformes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT        Codigo, Apuntes_Caja, Tickets_Barra, Tickets_Mesas, Facturas_Albaranes, Total_Ventas, Departamentos_Venta, "& _ 
                "Departamentos_Personal, Departamentos_General, Articulos_Venta, Articulos_Personal, Articulos_General, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         Arti_Depar_Venta, Arti_Depar_Personal, Arti_Depar_General, Comisiones, Comisiones_Articulos, ABC_Articulos, "& _ 
                "Articulos_Empleados, Empleados, Combinados, Arqueo_Caja, Abonos, Anulaciones, Anulaciones_Mesas, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         Mesas_Salones, Invitaciones_Mesas, Invitaciones, Personal, Propinas, Menus, FastFood, Suplementos, "& _ 
                "Documentos_Empleados, Horas, Cajon, Caja_Por_Conceptos, Facturas_Rectificativas, Resumen_Diario, Albaranes, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         Caja_Fra_Detallado, Abonos_Documentos, Descuentos, Descuentos_Articulos, Articulos_Horas, Detalle_Horas, "& _ 
                "Agrupacion_Articulos, Documentos_Pendientes, Documentos_Empleados_Resumido, Entradas, Consumiciones, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         Plus_Productos_Servicios, Detalle_PlusTyc, Seguimiento_Articulos, Desglose_Articulos, Aperturas_Cajon_Detallado, "& _ 
                "TotalVentas, CajaTerminales, Articulos_Salones, CallesZonas, Liquidacion, Margenes, Proporciones, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         Repartidores, InvitacionesMotivos, InvitacionesMotivosAgrupado, Productos_Servicios, Departamentos_Empleados, "& _ 
                "Packs, DiferenciaPrecio, Comisiones_Repartidor, Comisiones_Articulos_Repartidor, Traspasos, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         Traspasos_Mesas, LineasDetalladas_CajonAut, ArqueoCaja_ConCajon, Empleados_Cierres, DocumentosConComprobante, "& _ 
                "Opciones, NuevosInformes"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            Informes_Automaticos"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsInformesAutomaticos.Informes_AutomaticosDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsInformesAutomaticos.Informes_AutomaticosDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsInformesAutomaticos.Informes_AutomaticosDataTable = New DsInformesAutomaticos.Informes_AutomaticosDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsInformesAutomaticos.Informes_AutomaticosDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsInformesAutomaticos) As Integer
            Return Me.Adapter.Update(dataSet, "Informes_Automaticos")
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
        Public Overloads Overridable Function Delete(ByVal Original_Codigo As Decimal, ByVal Original_Apuntes_Caja As Boolean, ByVal Original_Tickets_Barra As Boolean, ByVal Original_Tickets_Mesas As Boolean, ByVal Original_Facturas_Albaranes As Boolean, ByVal Original_Total_Ventas As Boolean, ByVal Original_Departamentos_Venta As Boolean, ByVal Original_Departamentos_Personal As Boolean, ByVal Original_Departamentos_General As Boolean, ByVal Original_Articulos_Venta As Boolean, ByVal Original_Articulos_Personal As Boolean, ByVal Original_Articulos_General As Boolean, ByVal Original_Arti_Depar_Venta As Boolean, ByVal Original_Arti_Depar_Personal As Boolean, ByVal Original_Arti_Depar_General As Boolean, ByVal Original_Comisiones As Boolean, ByVal Original_Comisiones_Articulos As Boolean, ByVal Original_ABC_Articulos As Boolean, ByVal Original_Articulos_Empleados As Boolean, ByVal Original_Empleados As Boolean, ByVal Original_Combinados As Boolean, ByVal Original_Arqueo_Caja As Boolean, ByVal Original_Abonos As Boolean, ByVal Original_Anulaciones As Boolean, ByVal Original_Anulaciones_Mesas As Boolean, ByVal Original_Mesas_Salones As Boolean, ByVal Original_Invitaciones_Mesas As Boolean, ByVal Original_Invitaciones As Boolean, ByVal Original_Personal As Boolean, ByVal Original_Propinas As Boolean, ByVal Original_Menus As Boolean, ByVal Original_FastFood As Boolean, ByVal Original_Suplementos As Boolean, ByVal Original_Documentos_Empleados As Boolean, ByVal Original_Horas As Boolean, ByVal Original_Cajon As Boolean, ByVal Original_Caja_Por_Conceptos As Boolean, ByVal Original_Facturas_Rectificativas As Boolean, ByVal Original_Resumen_Diario As Boolean, ByVal Original_Albaranes As Boolean, ByVal Original_Caja_Fra_Detallado As Boolean, ByVal Original_Abonos_Documentos As Boolean, ByVal Original_Descuentos As Boolean, ByVal Original_Descuentos_Articulos As Boolean, ByVal Original_Articulos_Horas As Boolean, ByVal Original_Detalle_Horas As Boolean, ByVal Original_Agrupacion_Articulos As Boolean, ByVal Original_Documentos_Pendientes As Boolean, ByVal Original_Documentos_Empleados_Resumido As Boolean, ByVal Original_Entradas As Boolean, ByVal Original_Consumiciones As Boolean, ByVal Original_Plus_Productos_Servicios As Boolean, ByVal Original_Detalle_PlusTyc As Boolean, ByVal Original_Seguimiento_Articulos As Boolean, ByVal Original_Desglose_Articulos As Boolean, ByVal Original_Aperturas_Cajon_Detallado As Boolean, ByVal Original_TotalVentas As Boolean, ByVal Original_CajaTerminales As Boolean, ByVal Original_Articulos_Salones As Boolean, ByVal Original_CallesZonas As Boolean, ByVal Original_Liquidacion As Boolean, ByVal Original_Margenes As Boolean, ByVal Original_Proporciones As Boolean, ByVal Original_Repartidores As Boolean, ByVal Original_InvitacionesMotivos As Boolean, ByVal Original_InvitacionesMotivosAgrupado As Boolean, ByVal Original_Productos_Servicios As Boolean, ByVal Original_Departamentos_Empleados As Boolean, ByVal Original_Packs As Boolean, ByVal Original_DiferenciaPrecio As Boolean, ByVal Original_Comisiones_Repartidor As Boolean, ByVal Original_Comisiones_Articulos_Repartidor As Boolean, ByVal Original_Traspasos As Boolean, ByVal Original_Traspasos_Mesas As Boolean, ByVal Original_LineasDetalladas_CajonAut As Boolean, ByVal Original_ArqueoCaja_ConCajon As Boolean, ByVal Original_Empleados_Cierres As Boolean, ByVal Original_DocumentosConComprobante As Boolean, ByVal Original_Opciones As Integer, ByVal Original_NuevosInformes As String) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Codigo,Decimal)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Apuntes_Caja,Boolean)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Tickets_Barra,Boolean)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Tickets_Mesas,Boolean)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Facturas_Albaranes,Boolean)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Total_Ventas,Boolean)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Departamentos_Venta,Boolean)
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Departamentos_Personal,Boolean)
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Departamentos_General,Boolean)
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Articulos_Venta,Boolean)
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Articulos_Personal,Boolean)
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_Articulos_General,Boolean)
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Arti_Depar_Venta,Boolean)
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_Arti_Depar_Personal,Boolean)
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_Arti_Depar_General,Boolean)
            Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_Comisiones,Boolean)
            Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_Comisiones_Articulos,Boolean)
            Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_ABC_Articulos,Boolean)
            Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_Articulos_Empleados,Boolean)
            Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_Empleados,Boolean)
            Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_Combinados,Boolean)
            Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_Arqueo_Caja,Boolean)
            Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_Abonos,Boolean)
            Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Original_Anulaciones,Boolean)
            Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_Anulaciones_Mesas,Boolean)
            Me.Adapter.DeleteCommand.Parameters(25).Value = CType(Original_Mesas_Salones,Boolean)
            Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_Invitaciones_Mesas,Boolean)
            Me.Adapter.DeleteCommand.Parameters(27).Value = CType(Original_Invitaciones,Boolean)
            Me.Adapter.DeleteCommand.Parameters(28).Value = CType(Original_Personal,Boolean)
            Me.Adapter.DeleteCommand.Parameters(29).Value = CType(Original_Propinas,Boolean)
            Me.Adapter.DeleteCommand.Parameters(30).Value = CType(Original_Menus,Boolean)
            Me.Adapter.DeleteCommand.Parameters(31).Value = CType(Original_FastFood,Boolean)
            Me.Adapter.DeleteCommand.Parameters(32).Value = CType(Original_Suplementos,Boolean)
            Me.Adapter.DeleteCommand.Parameters(33).Value = CType(Original_Documentos_Empleados,Boolean)
            Me.Adapter.DeleteCommand.Parameters(34).Value = CType(Original_Horas,Boolean)
            Me.Adapter.DeleteCommand.Parameters(35).Value = CType(Original_Cajon,Boolean)
            Me.Adapter.DeleteCommand.Parameters(36).Value = CType(Original_Caja_Por_Conceptos,Boolean)
            Me.Adapter.DeleteCommand.Parameters(37).Value = CType(Original_Facturas_Rectificativas,Boolean)
            Me.Adapter.DeleteCommand.Parameters(38).Value = CType(Original_Resumen_Diario,Boolean)
            Me.Adapter.DeleteCommand.Parameters(39).Value = CType(Original_Albaranes,Boolean)
            Me.Adapter.DeleteCommand.Parameters(40).Value = CType(Original_Caja_Fra_Detallado,Boolean)
            Me.Adapter.DeleteCommand.Parameters(41).Value = CType(Original_Abonos_Documentos,Boolean)
            Me.Adapter.DeleteCommand.Parameters(42).Value = CType(Original_Descuentos,Boolean)
            Me.Adapter.DeleteCommand.Parameters(43).Value = CType(Original_Descuentos_Articulos,Boolean)
            Me.Adapter.DeleteCommand.Parameters(44).Value = CType(Original_Articulos_Horas,Boolean)
            Me.Adapter.DeleteCommand.Parameters(45).Value = CType(Original_Detalle_Horas,Boolean)
            Me.Adapter.DeleteCommand.Parameters(46).Value = CType(Original_Agrupacion_Articulos,Boolean)
            Me.Adapter.DeleteCommand.Parameters(47).Value = CType(Original_Documentos_Pendientes,Boolean)
            Me.Adapter.DeleteCommand.Parameters(48).Value = CType(Original_Documentos_Empleados_Resumido,Boolean)
            Me.Adapter.DeleteCommand.Parameters(49).Value = CType(Original_Entradas,Boolean)
            Me.Adapter.DeleteCommand.Parameters(50).Value = CType(Original_Consumiciones,Boolean)
            Me.Adapter.DeleteCommand.Parameters(51).Value = CType(Original_Plus_Productos_Servicios,Boolean)
            Me.Adapter.DeleteCommand.Parameters(52).Value = CType(Original_Detalle_PlusTyc,Boolean)
            Me.Adapter.DeleteCommand.Parameters(53).Value = CType(Original_Seguimiento_Articulos,Boolean)
            Me.Adapter.DeleteCommand.Parameters(54).Value = CType(Original_Desglose_Articulos,Boolean)
            Me.Adapter.DeleteCommand.Parameters(55).Value = CType(Original_Aperturas_Cajon_Detallado,Boolean)
            Me.Adapter.DeleteCommand.Parameters(56).Value = CType(Original_TotalVentas,Boolean)
            Me.Adapter.DeleteCommand.Parameters(57).Value = CType(Original_CajaTerminales,Boolean)
            Me.Adapter.DeleteCommand.Parameters(58).Value = CType(Original_Articulos_Salones,Boolean)
            Me.Adapter.DeleteCommand.Parameters(59).Value = CType(Original_CallesZonas,Boolean)
            Me.Adapter.DeleteCommand.Parameters(60).Value = CType(Original_Liquidacion,Boolean)
            Me.Adapter.DeleteCommand.Parameters(61).Value = CType(Original_Margenes,Boolean)
            Me.Adapter.DeleteCommand.Parameters(62).Value = CType(Original_Proporciones,Boolean)
            Me.Adapter.DeleteCommand.Parameters(63).Value = CType(Original_Repartidores,Boolean)
            Me.Adapter.DeleteCommand.Parameters(64).Value = CType(Original_InvitacionesMotivos,Boolean)
            Me.Adapter.DeleteCommand.Parameters(65).Value = CType(Original_InvitacionesMotivosAgrupado,Boolean)
            Me.Adapter.DeleteCommand.Parameters(66).Value = CType(Original_Productos_Servicios,Boolean)
            Me.Adapter.DeleteCommand.Parameters(67).Value = CType(Original_Departamentos_Empleados,Boolean)
            Me.Adapter.DeleteCommand.Parameters(68).Value = CType(Original_Packs,Boolean)
            Me.Adapter.DeleteCommand.Parameters(69).Value = CType(Original_DiferenciaPrecio,Boolean)
            Me.Adapter.DeleteCommand.Parameters(70).Value = CType(Original_Comisiones_Repartidor,Boolean)
            Me.Adapter.DeleteCommand.Parameters(71).Value = CType(Original_Comisiones_Articulos_Repartidor,Boolean)
            Me.Adapter.DeleteCommand.Parameters(72).Value = CType(Original_Traspasos,Boolean)
            Me.Adapter.DeleteCommand.Parameters(73).Value = CType(Original_Traspasos_Mesas,Boolean)
            Me.Adapter.DeleteCommand.Parameters(74).Value = CType(Original_LineasDetalladas_CajonAut,Boolean)
            Me.Adapter.DeleteCommand.Parameters(75).Value = CType(Original_ArqueoCaja_ConCajon,Boolean)
            Me.Adapter.DeleteCommand.Parameters(76).Value = CType(Original_Empleados_Cierres,Boolean)
            Me.Adapter.DeleteCommand.Parameters(77).Value = CType(Original_DocumentosConComprobante,Boolean)
            Me.Adapter.DeleteCommand.Parameters(78).Value = CType(Original_Opciones,Integer)
            If (Original_NuevosInformes Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_NuevosInformes")
            Else
                Me.Adapter.DeleteCommand.Parameters(79).Value = CType(Original_NuevosInformes,String)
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
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal Codigo As Decimal, ByVal Apuntes_Caja As Boolean, ByVal Tickets_Barra As Boolean, ByVal Tickets_Mesas As Boolean, ByVal Facturas_Albaranes As Boolean, ByVal Total_Ventas As Boolean, ByVal Departamentos_Venta As Boolean, ByVal Departamentos_Personal As Boolean, ByVal Departamentos_General As Boolean, ByVal Articulos_Venta As Boolean, ByVal Articulos_Personal As Boolean, ByVal Articulos_General As Boolean, ByVal Arti_Depar_Venta As Boolean, ByVal Arti_Depar_Personal As Boolean, ByVal Arti_Depar_General As Boolean, ByVal Comisiones As Boolean, ByVal Comisiones_Articulos As Boolean, ByVal ABC_Articulos As Boolean, ByVal Articulos_Empleados As Boolean, ByVal Empleados As Boolean, ByVal Combinados As Boolean, ByVal Arqueo_Caja As Boolean, ByVal Abonos As Boolean, ByVal Anulaciones As Boolean, ByVal Anulaciones_Mesas As Boolean, ByVal Mesas_Salones As Boolean, ByVal Invitaciones_Mesas As Boolean, ByVal Invitaciones As Boolean, ByVal Personal As Boolean, ByVal Propinas As Boolean, ByVal Menus As Boolean, ByVal FastFood As Boolean, ByVal Suplementos As Boolean, ByVal Documentos_Empleados As Boolean, ByVal Horas As Boolean, ByVal Cajon As Boolean, ByVal Caja_Por_Conceptos As Boolean, ByVal Facturas_Rectificativas As Boolean, ByVal Resumen_Diario As Boolean, ByVal Albaranes As Boolean, ByVal Caja_Fra_Detallado As Boolean, ByVal Abonos_Documentos As Boolean, ByVal Descuentos As Boolean, ByVal Descuentos_Articulos As Boolean, ByVal Articulos_Horas As Boolean, ByVal Detalle_Horas As Boolean, ByVal Agrupacion_Articulos As Boolean, ByVal Documentos_Pendientes As Boolean, ByVal Documentos_Empleados_Resumido As Boolean, ByVal Entradas As Boolean, ByVal Consumiciones As Boolean, ByVal Plus_Productos_Servicios As Boolean, ByVal Detalle_PlusTyc As Boolean, ByVal Seguimiento_Articulos As Boolean, ByVal Desglose_Articulos As Boolean, ByVal Aperturas_Cajon_Detallado As Boolean, ByVal TotalVentas As Boolean, ByVal CajaTerminales As Boolean, ByVal Articulos_Salones As Boolean, ByVal CallesZonas As Boolean, ByVal Liquidacion As Boolean, ByVal Margenes As Boolean, ByVal Proporciones As Boolean, ByVal Repartidores As Boolean, ByVal InvitacionesMotivos As Boolean, ByVal InvitacionesMotivosAgrupado As Boolean, ByVal Productos_Servicios As Boolean, ByVal Departamentos_Empleados As Boolean, ByVal Packs As Boolean, ByVal DiferenciaPrecio As Boolean, ByVal Comisiones_Repartidor As Boolean, ByVal Comisiones_Articulos_Repartidor As Boolean, ByVal Traspasos As Boolean, ByVal Traspasos_Mesas As Boolean, ByVal LineasDetalladas_CajonAut As Boolean, ByVal ArqueoCaja_ConCajon As Boolean, ByVal Empleados_Cierres As Boolean, ByVal DocumentosConComprobante As Boolean, ByVal Opciones As Integer, ByVal NuevosInformes As String, ByVal Original_Codigo As Decimal, ByVal Original_Apuntes_Caja As Boolean, ByVal Original_Tickets_Barra As Boolean, ByVal Original_Tickets_Mesas As Boolean, ByVal Original_Facturas_Albaranes As Boolean, ByVal Original_Total_Ventas As Boolean, ByVal Original_Departamentos_Venta As Boolean, ByVal Original_Departamentos_Personal As Boolean, ByVal Original_Departamentos_General As Boolean, ByVal Original_Articulos_Venta As Boolean, ByVal Original_Articulos_Personal As Boolean, ByVal Original_Articulos_General As Boolean, ByVal Original_Arti_Depar_Venta As Boolean, ByVal Original_Arti_Depar_Personal As Boolean, ByVal Original_Arti_Depar_General As Boolean, ByVal Original_Comisiones As Boolean, ByVal Original_Comisiones_Articulos As Boolean, ByVal Original_ABC_Articulos As Boolean, ByVal Original_Articulos_Empleados As Boolean, ByVal Original_Empleados As Boolean, ByVal Original_Combinados As Boolean, ByVal Original_Arqueo_Caja As Boolean, ByVal Original_Abonos As Boolean, ByVal Original_Anulaciones As Boolean, ByVal Original_Anulaciones_Mesas As Boolean, ByVal Original_Mesas_Salones As Boolean, ByVal Original_Invitaciones_Mesas As Boolean, ByVal Original_Invitaciones As Boolean, ByVal Original_Personal As Boolean, ByVal Original_Propinas As Boolean, ByVal Original_Menus As Boolean, ByVal Original_FastFood As Boolean, ByVal Original_Suplementos As Boolean, ByVal Original_Documentos_Empleados As Boolean, ByVal Original_Horas As Boolean, ByVal Original_Cajon As Boolean, ByVal Original_Caja_Por_Conceptos As Boolean, ByVal Original_Facturas_Rectificativas As Boolean, ByVal Original_Resumen_Diario As Boolean, ByVal Original_Albaranes As Boolean, ByVal Original_Caja_Fra_Detallado As Boolean, ByVal Original_Abonos_Documentos As Boolean, ByVal Original_Descuentos As Boolean, ByVal Original_Descuentos_Articulos As Boolean, ByVal Original_Articulos_Horas As Boolean, ByVal Original_Detalle_Horas As Boolean, ByVal Original_Agrupacion_Articulos As Boolean, ByVal Original_Documentos_Pendientes As Boolean, ByVal Original_Documentos_Empleados_Resumido As Boolean, ByVal Original_Entradas As Boolean, ByVal Original_Consumiciones As Boolean, ByVal Original_Plus_Productos_Servicios As Boolean, ByVal Original_Detalle_PlusTyc As Boolean, ByVal Original_Seguimiento_Articulos As Boolean, ByVal Original_Desglose_Articulos As Boolean, ByVal Original_Aperturas_Cajon_Detallado As Boolean, ByVal Original_TotalVentas As Boolean, ByVal Original_CajaTerminales As Boolean, ByVal Original_Articulos_Salones As Boolean, ByVal Original_CallesZonas As Boolean, ByVal Original_Liquidacion As Boolean, ByVal Original_Margenes As Boolean, ByVal Original_Proporciones As Boolean, ByVal Original_Repartidores As Boolean, ByVal Original_InvitacionesMotivos As Boolean, ByVal Original_InvitacionesMotivosAgrupado As Boolean, ByVal Original_Productos_Servicios As Boolean, ByVal Original_Departamentos_Empleados As Boolean, ByVal Original_Packs As Boolean, ByVal Original_DiferenciaPrecio As Boolean, ByVal Original_Comisiones_Repartidor As Boolean, ByVal Original_Comisiones_Articulos_Repartidor As Boolean, ByVal Original_Traspasos As Boolean, ByVal Original_Traspasos_Mesas As Boolean, ByVal Original_LineasDetalladas_CajonAut As Boolean, ByVal Original_ArqueoCaja_ConCajon As Boolean, ByVal Original_Empleados_Cierres As Boolean, ByVal Original_DocumentosConComprobante As Boolean, ByVal Original_Opciones As Integer, ByVal Original_NuevosInformes As String) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Codigo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Apuntes_Caja,Boolean)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Tickets_Barra,Boolean)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Tickets_Mesas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Facturas_Albaranes,Boolean)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Total_Ventas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Departamentos_Venta,Boolean)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Departamentos_Personal,Boolean)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Departamentos_General,Boolean)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Articulos_Venta,Boolean)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Articulos_Personal,Boolean)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Articulos_General,Boolean)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Arti_Depar_Venta,Boolean)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Arti_Depar_Personal,Boolean)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Arti_Depar_General,Boolean)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Comisiones,Boolean)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Comisiones_Articulos,Boolean)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(ABC_Articulos,Boolean)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Articulos_Empleados,Boolean)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Empleados,Boolean)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Combinados,Boolean)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Arqueo_Caja,Boolean)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Abonos,Boolean)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Anulaciones,Boolean)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Anulaciones_Mesas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Mesas_Salones,Boolean)
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Invitaciones_Mesas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Invitaciones,Boolean)
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Personal,Boolean)
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Propinas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Menus,Boolean)
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(FastFood,Boolean)
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Suplementos,Boolean)
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Documentos_Empleados,Boolean)
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Horas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Cajon,Boolean)
            Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Caja_Por_Conceptos,Boolean)
            Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Facturas_Rectificativas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Resumen_Diario,Boolean)
            Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Albaranes,Boolean)
            Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Caja_Fra_Detallado,Boolean)
            Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Abonos_Documentos,Boolean)
            Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Descuentos,Boolean)
            Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Descuentos_Articulos,Boolean)
            Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Articulos_Horas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Detalle_Horas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Agrupacion_Articulos,Boolean)
            Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Documentos_Pendientes,Boolean)
            Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Documentos_Empleados_Resumido,Boolean)
            Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Entradas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Consumiciones,Boolean)
            Me.Adapter.UpdateCommand.Parameters(51).Value = CType(Plus_Productos_Servicios,Boolean)
            Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Detalle_PlusTyc,Boolean)
            Me.Adapter.UpdateCommand.Parameters(53).Value = CType(Seguimiento_Articulos,Boolean)
            Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Desglose_Articulos,Boolean)
            Me.Adapter.UpdateCommand.Parameters(55).Value = CType(Aperturas_Cajon_Detallado,Boolean)
            Me.Adapter.UpdateCommand.Parameters(56).Value = CType(TotalVentas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(57).Value = CType(CajaTerminales,Boolean)
            Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Articulos_Salones,Boolean)
            Me.Adapter.UpdateCommand.Parameters(59).Value = CType(CallesZonas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Liquidacion,Boolean)
            Me.Adapter.UpdateCommand.Parameters(61).Value = CType(Margenes,Boolean)
            Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Proporciones,Boolean)
            Me.Adapter.UpdateCommand.Parameters(63).Value = CType(Repartidores,Boolean)
            Me.Adapter.UpdateCommand.Parameters(64).Value = CType(InvitacionesMotivos,Boolean)
            Me.Adapter.UpdateCommand.Parameters(65).Value = CType(InvitacionesMotivosAgrupado,Boolean)
            Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Productos_Servicios,Boolean)
            Me.Adapter.UpdateCommand.Parameters(67).Value = CType(Departamentos_Empleados,Boolean)
            Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Packs,Boolean)
            Me.Adapter.UpdateCommand.Parameters(69).Value = CType(DiferenciaPrecio,Boolean)
            Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Comisiones_Repartidor,Boolean)
            Me.Adapter.UpdateCommand.Parameters(71).Value = CType(Comisiones_Articulos_Repartidor,Boolean)
            Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Traspasos,Boolean)
            Me.Adapter.UpdateCommand.Parameters(73).Value = CType(Traspasos_Mesas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(74).Value = CType(LineasDetalladas_CajonAut,Boolean)
            Me.Adapter.UpdateCommand.Parameters(75).Value = CType(ArqueoCaja_ConCajon,Boolean)
            Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Empleados_Cierres,Boolean)
            Me.Adapter.UpdateCommand.Parameters(77).Value = CType(DocumentosConComprobante,Boolean)
            Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Opciones,Integer)
            If (NuevosInformes Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NuevosInformes")
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(NuevosInformes,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(80).Value = CType(Original_Codigo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(81).Value = CType(Original_Apuntes_Caja,Boolean)
            Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Original_Tickets_Barra,Boolean)
            Me.Adapter.UpdateCommand.Parameters(83).Value = CType(Original_Tickets_Mesas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Original_Facturas_Albaranes,Boolean)
            Me.Adapter.UpdateCommand.Parameters(85).Value = CType(Original_Total_Ventas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(86).Value = CType(Original_Departamentos_Venta,Boolean)
            Me.Adapter.UpdateCommand.Parameters(87).Value = CType(Original_Departamentos_Personal,Boolean)
            Me.Adapter.UpdateCommand.Parameters(88).Value = CType(Original_Departamentos_General,Boolean)
            Me.Adapter.UpdateCommand.Parameters(89).Value = CType(Original_Articulos_Venta,Boolean)
            Me.Adapter.UpdateCommand.Parameters(90).Value = CType(Original_Articulos_Personal,Boolean)
            Me.Adapter.UpdateCommand.Parameters(91).Value = CType(Original_Articulos_General,Boolean)
            Me.Adapter.UpdateCommand.Parameters(92).Value = CType(Original_Arti_Depar_Venta,Boolean)
            Me.Adapter.UpdateCommand.Parameters(93).Value = CType(Original_Arti_Depar_Personal,Boolean)
            Me.Adapter.UpdateCommand.Parameters(94).Value = CType(Original_Arti_Depar_General,Boolean)
            Me.Adapter.UpdateCommand.Parameters(95).Value = CType(Original_Comisiones,Boolean)
            Me.Adapter.UpdateCommand.Parameters(96).Value = CType(Original_Comisiones_Articulos,Boolean)
            Me.Adapter.UpdateCommand.Parameters(97).Value = CType(Original_ABC_Articulos,Boolean)
            Me.Adapter.UpdateCommand.Parameters(98).Value = CType(Original_Articulos_Empleados,Boolean)
            Me.Adapter.UpdateCommand.Parameters(99).Value = CType(Original_Empleados,Boolean)
            Me.Adapter.UpdateCommand.Parameters(100).Value = CType(Original_Combinados,Boolean)
            Me.Adapter.UpdateCommand.Parameters(101).Value = CType(Original_Arqueo_Caja,Boolean)
            Me.Adapter.UpdateCommand.Parameters(102).Value = CType(Original_Abonos,Boolean)
            Me.Adapter.UpdateCommand.Parameters(103).Value = CType(Original_Anulaciones,Boolean)
            Me.Adapter.UpdateCommand.Parameters(104).Value = CType(Original_Anulaciones_Mesas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(105).Value = CType(Original_Mesas_Salones,Boolean)
            Me.Adapter.UpdateCommand.Parameters(106).Value = CType(Original_Invitaciones_Mesas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(107).Value = CType(Original_Invitaciones,Boolean)
            Me.Adapter.UpdateCommand.Parameters(108).Value = CType(Original_Personal,Boolean)
            Me.Adapter.UpdateCommand.Parameters(109).Value = CType(Original_Propinas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(110).Value = CType(Original_Menus,Boolean)
            Me.Adapter.UpdateCommand.Parameters(111).Value = CType(Original_FastFood,Boolean)
            Me.Adapter.UpdateCommand.Parameters(112).Value = CType(Original_Suplementos,Boolean)
            Me.Adapter.UpdateCommand.Parameters(113).Value = CType(Original_Documentos_Empleados,Boolean)
            Me.Adapter.UpdateCommand.Parameters(114).Value = CType(Original_Horas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(115).Value = CType(Original_Cajon,Boolean)
            Me.Adapter.UpdateCommand.Parameters(116).Value = CType(Original_Caja_Por_Conceptos,Boolean)
            Me.Adapter.UpdateCommand.Parameters(117).Value = CType(Original_Facturas_Rectificativas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(118).Value = CType(Original_Resumen_Diario,Boolean)
            Me.Adapter.UpdateCommand.Parameters(119).Value = CType(Original_Albaranes,Boolean)
            Me.Adapter.UpdateCommand.Parameters(120).Value = CType(Original_Caja_Fra_Detallado,Boolean)
            Me.Adapter.UpdateCommand.Parameters(121).Value = CType(Original_Abonos_Documentos,Boolean)
            Me.Adapter.UpdateCommand.Parameters(122).Value = CType(Original_Descuentos,Boolean)
            Me.Adapter.UpdateCommand.Parameters(123).Value = CType(Original_Descuentos_Articulos,Boolean)
            Me.Adapter.UpdateCommand.Parameters(124).Value = CType(Original_Articulos_Horas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(125).Value = CType(Original_Detalle_Horas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(126).Value = CType(Original_Agrupacion_Articulos,Boolean)
            Me.Adapter.UpdateCommand.Parameters(127).Value = CType(Original_Documentos_Pendientes,Boolean)
            Me.Adapter.UpdateCommand.Parameters(128).Value = CType(Original_Documentos_Empleados_Resumido,Boolean)
            Me.Adapter.UpdateCommand.Parameters(129).Value = CType(Original_Entradas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(130).Value = CType(Original_Consumiciones,Boolean)
            Me.Adapter.UpdateCommand.Parameters(131).Value = CType(Original_Plus_Productos_Servicios,Boolean)
            Me.Adapter.UpdateCommand.Parameters(132).Value = CType(Original_Detalle_PlusTyc,Boolean)
            Me.Adapter.UpdateCommand.Parameters(133).Value = CType(Original_Seguimiento_Articulos,Boolean)
            Me.Adapter.UpdateCommand.Parameters(134).Value = CType(Original_Desglose_Articulos,Boolean)
            Me.Adapter.UpdateCommand.Parameters(135).Value = CType(Original_Aperturas_Cajon_Detallado,Boolean)
            Me.Adapter.UpdateCommand.Parameters(136).Value = CType(Original_TotalVentas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(137).Value = CType(Original_CajaTerminales,Boolean)
            Me.Adapter.UpdateCommand.Parameters(138).Value = CType(Original_Articulos_Salones,Boolean)
            Me.Adapter.UpdateCommand.Parameters(139).Value = CType(Original_CallesZonas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(140).Value = CType(Original_Liquidacion,Boolean)
            Me.Adapter.UpdateCommand.Parameters(141).Value = CType(Original_Margenes,Boolean)
            Me.Adapter.UpdateCommand.Parameters(142).Value = CType(Original_Proporciones,Boolean)
            Me.Adapter.UpdateCommand.Parameters(143).Value = CType(Original_Repartidores,Boolean)
            Me.Adapter.UpdateCommand.Parameters(144).Value = CType(Original_InvitacionesMotivos,Boolean)
            Me.Adapter.UpdateCommand.Parameters(145).Value = CType(Original_InvitacionesMotivosAgrupado,Boolean)
            Me.Adapter.UpdateCommand.Parameters(146).Value = CType(Original_Productos_Servicios,Boolean)
            Me.Adapter.UpdateCommand.Parameters(147).Value = CType(Original_Departamentos_Empleados,Boolean)
            Me.Adapter.UpdateCommand.Parameters(148).Value = CType(Original_Packs,Boolean)
            Me.Adapter.UpdateCommand.Parameters(149).Value = CType(Original_DiferenciaPrecio,Boolean)
            Me.Adapter.UpdateCommand.Parameters(150).Value = CType(Original_Comisiones_Repartidor,Boolean)
            Me.Adapter.UpdateCommand.Parameters(151).Value = CType(Original_Comisiones_Articulos_Repartidor,Boolean)
            Me.Adapter.UpdateCommand.Parameters(152).Value = CType(Original_Traspasos,Boolean)
            Me.Adapter.UpdateCommand.Parameters(153).Value = CType(Original_Traspasos_Mesas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(154).Value = CType(Original_LineasDetalladas_CajonAut,Boolean)
            Me.Adapter.UpdateCommand.Parameters(155).Value = CType(Original_ArqueoCaja_ConCajon,Boolean)
            Me.Adapter.UpdateCommand.Parameters(156).Value = CType(Original_Empleados_Cierres,Boolean)
            Me.Adapter.UpdateCommand.Parameters(157).Value = CType(Original_DocumentosConComprobante,Boolean)
            Me.Adapter.UpdateCommand.Parameters(158).Value = CType(Original_Opciones,Integer)
            If (Original_NuevosInformes Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_NuevosInformes")
            Else
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(Original_NuevosInformes,String)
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
        Public Overloads Overridable Function Update(ByVal Apuntes_Caja As Boolean, ByVal Tickets_Barra As Boolean, ByVal Tickets_Mesas As Boolean, ByVal Facturas_Albaranes As Boolean, ByVal Total_Ventas As Boolean, ByVal Departamentos_Venta As Boolean, ByVal Departamentos_Personal As Boolean, ByVal Departamentos_General As Boolean, ByVal Articulos_Venta As Boolean, ByVal Articulos_Personal As Boolean, ByVal Articulos_General As Boolean, ByVal Arti_Depar_Venta As Boolean, ByVal Arti_Depar_Personal As Boolean, ByVal Arti_Depar_General As Boolean, ByVal Comisiones As Boolean, ByVal Comisiones_Articulos As Boolean, ByVal ABC_Articulos As Boolean, ByVal Articulos_Empleados As Boolean, ByVal Empleados As Boolean, ByVal Combinados As Boolean, ByVal Arqueo_Caja As Boolean, ByVal Abonos As Boolean, ByVal Anulaciones As Boolean, ByVal Anulaciones_Mesas As Boolean, ByVal Mesas_Salones As Boolean, ByVal Invitaciones_Mesas As Boolean, ByVal Invitaciones As Boolean, ByVal Personal As Boolean, ByVal Propinas As Boolean, ByVal Menus As Boolean, ByVal FastFood As Boolean, ByVal Suplementos As Boolean, ByVal Documentos_Empleados As Boolean, ByVal Horas As Boolean, ByVal Cajon As Boolean, ByVal Caja_Por_Conceptos As Boolean, ByVal Facturas_Rectificativas As Boolean, ByVal Resumen_Diario As Boolean, ByVal Albaranes As Boolean, ByVal Caja_Fra_Detallado As Boolean, ByVal Abonos_Documentos As Boolean, ByVal Descuentos As Boolean, ByVal Descuentos_Articulos As Boolean, ByVal Articulos_Horas As Boolean, ByVal Detalle_Horas As Boolean, ByVal Agrupacion_Articulos As Boolean, ByVal Documentos_Pendientes As Boolean, ByVal Documentos_Empleados_Resumido As Boolean, ByVal Entradas As Boolean, ByVal Consumiciones As Boolean, ByVal Plus_Productos_Servicios As Boolean, ByVal Detalle_PlusTyc As Boolean, ByVal Seguimiento_Articulos As Boolean, ByVal Desglose_Articulos As Boolean, ByVal Aperturas_Cajon_Detallado As Boolean, ByVal TotalVentas As Boolean, ByVal CajaTerminales As Boolean, ByVal Articulos_Salones As Boolean, ByVal CallesZonas As Boolean, ByVal Liquidacion As Boolean, ByVal Margenes As Boolean, ByVal Proporciones As Boolean, ByVal Repartidores As Boolean, ByVal InvitacionesMotivos As Boolean, ByVal InvitacionesMotivosAgrupado As Boolean, ByVal Productos_Servicios As Boolean, ByVal Departamentos_Empleados As Boolean, ByVal Packs As Boolean, ByVal DiferenciaPrecio As Boolean, ByVal Comisiones_Repartidor As Boolean, ByVal Comisiones_Articulos_Repartidor As Boolean, ByVal Traspasos As Boolean, ByVal Traspasos_Mesas As Boolean, ByVal LineasDetalladas_CajonAut As Boolean, ByVal ArqueoCaja_ConCajon As Boolean, ByVal Empleados_Cierres As Boolean, ByVal DocumentosConComprobante As Boolean, ByVal Opciones As Integer, ByVal NuevosInformes As String, ByVal Original_Codigo As Decimal, ByVal Original_Apuntes_Caja As Boolean, ByVal Original_Tickets_Barra As Boolean, ByVal Original_Tickets_Mesas As Boolean, ByVal Original_Facturas_Albaranes As Boolean, ByVal Original_Total_Ventas As Boolean, ByVal Original_Departamentos_Venta As Boolean, ByVal Original_Departamentos_Personal As Boolean, ByVal Original_Departamentos_General As Boolean, ByVal Original_Articulos_Venta As Boolean, ByVal Original_Articulos_Personal As Boolean, ByVal Original_Articulos_General As Boolean, ByVal Original_Arti_Depar_Venta As Boolean, ByVal Original_Arti_Depar_Personal As Boolean, ByVal Original_Arti_Depar_General As Boolean, ByVal Original_Comisiones As Boolean, ByVal Original_Comisiones_Articulos As Boolean, ByVal Original_ABC_Articulos As Boolean, ByVal Original_Articulos_Empleados As Boolean, ByVal Original_Empleados As Boolean, ByVal Original_Combinados As Boolean, ByVal Original_Arqueo_Caja As Boolean, ByVal Original_Abonos As Boolean, ByVal Original_Anulaciones As Boolean, ByVal Original_Anulaciones_Mesas As Boolean, ByVal Original_Mesas_Salones As Boolean, ByVal Original_Invitaciones_Mesas As Boolean, ByVal Original_Invitaciones As Boolean, ByVal Original_Personal As Boolean, ByVal Original_Propinas As Boolean, ByVal Original_Menus As Boolean, ByVal Original_FastFood As Boolean, ByVal Original_Suplementos As Boolean, ByVal Original_Documentos_Empleados As Boolean, ByVal Original_Horas As Boolean, ByVal Original_Cajon As Boolean, ByVal Original_Caja_Por_Conceptos As Boolean, ByVal Original_Facturas_Rectificativas As Boolean, ByVal Original_Resumen_Diario As Boolean, ByVal Original_Albaranes As Boolean, ByVal Original_Caja_Fra_Detallado As Boolean, ByVal Original_Abonos_Documentos As Boolean, ByVal Original_Descuentos As Boolean, ByVal Original_Descuentos_Articulos As Boolean, ByVal Original_Articulos_Horas As Boolean, ByVal Original_Detalle_Horas As Boolean, ByVal Original_Agrupacion_Articulos As Boolean, ByVal Original_Documentos_Pendientes As Boolean, ByVal Original_Documentos_Empleados_Resumido As Boolean, ByVal Original_Entradas As Boolean, ByVal Original_Consumiciones As Boolean, ByVal Original_Plus_Productos_Servicios As Boolean, ByVal Original_Detalle_PlusTyc As Boolean, ByVal Original_Seguimiento_Articulos As Boolean, ByVal Original_Desglose_Articulos As Boolean, ByVal Original_Aperturas_Cajon_Detallado As Boolean, ByVal Original_TotalVentas As Boolean, ByVal Original_CajaTerminales As Boolean, ByVal Original_Articulos_Salones As Boolean, ByVal Original_CallesZonas As Boolean, ByVal Original_Liquidacion As Boolean, ByVal Original_Margenes As Boolean, ByVal Original_Proporciones As Boolean, ByVal Original_Repartidores As Boolean, ByVal Original_InvitacionesMotivos As Boolean, ByVal Original_InvitacionesMotivosAgrupado As Boolean, ByVal Original_Productos_Servicios As Boolean, ByVal Original_Departamentos_Empleados As Boolean, ByVal Original_Packs As Boolean, ByVal Original_DiferenciaPrecio As Boolean, ByVal Original_Comisiones_Repartidor As Boolean, ByVal Original_Comisiones_Articulos_Repartidor As Boolean, ByVal Original_Traspasos As Boolean, ByVal Original_Traspasos_Mesas As Boolean, ByVal Original_LineasDetalladas_CajonAut As Boolean, ByVal Original_ArqueoCaja_ConCajon As Boolean, ByVal Original_Empleados_Cierres As Boolean, ByVal Original_DocumentosConComprobante As Boolean, ByVal Original_Opciones As Integer, ByVal Original_NuevosInformes As String) As Integer
            Return Me.Update(Original_Codigo, Apuntes_Caja, Tickets_Barra, Tickets_Mesas, Facturas_Albaranes, Total_Ventas, Departamentos_Venta, Departamentos_Personal, Departamentos_General, Articulos_Venta, Articulos_Personal, Articulos_General, Arti_Depar_Venta, Arti_Depar_Personal, Arti_Depar_General, Comisiones, Comisiones_Articulos, ABC_Articulos, Articulos_Empleados, Empleados, Combinados, Arqueo_Caja, Abonos, Anulaciones, Anulaciones_Mesas, Mesas_Salones, Invitaciones_Mesas, Invitaciones, Personal, Propinas, Menus, FastFood, Suplementos, Documentos_Empleados, Horas, Cajon, Caja_Por_Conceptos, Facturas_Rectificativas, Resumen_Diario, Albaranes, Caja_Fra_Detallado, Abonos_Documentos, Descuentos, Descuentos_Articulos, Articulos_Horas, Detalle_Horas, Agrupacion_Articulos, Documentos_Pendientes, Documentos_Empleados_Resumido, Entradas, Consumiciones, Plus_Productos_Servicios, Detalle_PlusTyc, Seguimiento_Articulos, Desglose_Articulos, Aperturas_Cajon_Detallado, TotalVentas, CajaTerminales, Articulos_Salones, CallesZonas, Liquidacion, Margenes, Proporciones, Repartidores, InvitacionesMotivos, InvitacionesMotivosAgrupado, Productos_Servicios, Departamentos_Empleados, Packs, DiferenciaPrecio, Comisiones_Repartidor, Comisiones_Articulos_Repartidor, Traspasos, Traspasos_Mesas, LineasDetalladas_CajonAut, ArqueoCaja_ConCajon, Empleados_Cierres, DocumentosConComprobante, Opciones, NuevosInformes, Original_Codigo, Original_Apuntes_Caja, Original_Tickets_Barra, Original_Tickets_Mesas, Original_Facturas_Albaranes, Original_Total_Ventas, Original_Departamentos_Venta, Original_Departamentos_Personal, Original_Departamentos_General, Original_Articulos_Venta, Original_Articulos_Personal, Original_Articulos_General, Original_Arti_Depar_Venta, Original_Arti_Depar_Personal, Original_Arti_Depar_General, Original_Comisiones, Original_Comisiones_Articulos, Original_ABC_Articulos, Original_Articulos_Empleados, Original_Empleados, Original_Combinados, Original_Arqueo_Caja, Original_Abonos, Original_Anulaciones, Original_Anulaciones_Mesas, Original_Mesas_Salones, Original_Invitaciones_Mesas, Original_Invitaciones, Original_Personal, Original_Propinas, Original_Menus, Original_FastFood, Original_Suplementos, Original_Documentos_Empleados, Original_Horas, Original_Cajon, Original_Caja_Por_Conceptos, Original_Facturas_Rectificativas, Original_Resumen_Diario, Original_Albaranes, Original_Caja_Fra_Detallado, Original_Abonos_Documentos, Original_Descuentos, Original_Descuentos_Articulos, Original_Articulos_Horas, Original_Detalle_Horas, Original_Agrupacion_Articulos, Original_Documentos_Pendientes, Original_Documentos_Empleados_Resumido, Original_Entradas, Original_Consumiciones, Original_Plus_Productos_Servicios, Original_Detalle_PlusTyc, Original_Seguimiento_Articulos, Original_Desglose_Articulos, Original_Aperturas_Cajon_Detallado, Original_TotalVentas, Original_CajaTerminales, Original_Articulos_Salones, Original_CallesZonas, Original_Liquidacion, Original_Margenes, Original_Proporciones, Original_Repartidores, Original_InvitacionesMotivos, Original_InvitacionesMotivosAgrupado, Original_Productos_Servicios, Original_Departamentos_Empleados, Original_Packs, Original_DiferenciaPrecio, Original_Comisiones_Repartidor, Original_Comisiones_Articulos_Repartidor, Original_Traspasos, Original_Traspasos_Mesas, Original_LineasDetalladas_CajonAut, Original_ArqueoCaja_ConCajon, Original_Empleados_Cierres, Original_DocumentosConComprobante, Original_Opciones, Original_NuevosInformes)
        End Function
    End Class
    
End Namespace
