Namespace DsPresupuestosGestionTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class PresupuestosVenta_LineasTableAdapter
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
            tableMapping.DataSetTable = "PresupuestosVenta_Lineas"
            tableMapping.ColumnMappings.Add("Serie", "Serie")
            tableMapping.ColumnMappings.Add("Num_Presupuesto", "Num_Presupuesto")
            tableMapping.ColumnMappings.Add("Linea", "Linea")
            tableMapping.ColumnMappings.Add("Articulo", "Articulo")
            tableMapping.ColumnMappings.Add("Unidades", "Unidades")
            tableMapping.ColumnMappings.Add("Precio", "Precio")
            tableMapping.ColumnMappings.Add("Dto1", "Dto1")
            tableMapping.ColumnMappings.Add("Dto2", "Dto2")
            tableMapping.ColumnMappings.Add("Punto_Verde", "Punto_Verde")
            tableMapping.ColumnMappings.Add("Total", "Total")
            tableMapping.ColumnMappings.Add("Porcen_Iva", "Porcen_Iva")
            tableMapping.ColumnMappings.Add("Representante", "Representante")
            tableMapping.ColumnMappings.Add("Nombre_Representante", "Nombre_Representante")
            tableMapping.ColumnMappings.Add("Iva", "Iva")
            tableMapping.ColumnMappings.Add("Porcen_Recargo", "Porcen_Recargo")
            tableMapping.ColumnMappings.Add("Importe_Punto_Verde", "Importe_Punto_Verde")
            tableMapping.ColumnMappings.Add("Porcen_Punto_Verde", "Porcen_Punto_Verde")
            tableMapping.ColumnMappings.Add("Punto_Verde_IncluidoEnPrecio", "Punto_Verde_IncluidoEnPrecio")
            tableMapping.ColumnMappings.Add("PosicionVisual", "PosicionVisual")
            tableMapping.ColumnMappings.Add("Precio_Coste_UPC", "Precio_Coste_UPC")
            tableMapping.ColumnMappings.Add("Precio_Coste_PMC", "Precio_Coste_PMC")
            tableMapping.ColumnMappings.Add("Beneficio_PMC", "Beneficio_PMC")
            tableMapping.ColumnMappings.Add("Beneficio_UPC", "Beneficio_UPC")
            tableMapping.ColumnMappings.Add("Coste_PMC_Unitario", "Coste_PMC_Unitario")
            tableMapping.ColumnMappings.Add("Coste_UPC_Unitario", "Coste_UPC_Unitario")
            tableMapping.ColumnMappings.Add("Descripcion", "Descripcion")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [PresupuestosVenta_Lineas] WHERE (([Serie] = @Original_Serie) AND (["& _ 
                "Num_Presupuesto] = @Original_Num_Presupuesto) AND ([Linea] = @Original_Linea) A"& _ 
                "ND ([Articulo] = @Original_Articulo) AND ([Unidades] = @Original_Unidades) AND ("& _ 
                "[Precio] = @Original_Precio) AND ([Dto1] = @Original_Dto1) AND ([Dto2] = @Origin"& _ 
                "al_Dto2) AND ([Punto_Verde] = @Original_Punto_Verde) AND ([Total] = @Original_To"& _ 
                "tal) AND ([Porcen_Iva] = @Original_Porcen_Iva) AND ([Representante] = @Original_"& _ 
                "Representante) AND ([Nombre_Representante] = @Original_Nombre_Representante) AND"& _ 
                " ([Iva] = @Original_Iva) AND ([Porcen_Recargo] = @Original_Porcen_Recargo) AND ("& _ 
                "[Importe_Punto_Verde] = @Original_Importe_Punto_Verde) AND ([Porcen_Punto_Verde"& _ 
                "] = @Original_Porcen_Punto_Verde) AND ([Punto_Verde_IncluidoEnPrecio] = @Origina"& _ 
                "l_Punto_Verde_IncluidoEnPrecio) AND ([PosicionVisual] = @Original_PosicionVisual"& _ 
                ") AND ([Precio_Coste_UPC] = @Original_Precio_Coste_UPC) AND ([Precio_Coste_PMC] "& _ 
                "= @Original_Precio_Coste_PMC) AND ([Beneficio_PMC] = @Original_Beneficio_PMC) AN"& _ 
                "D ([Beneficio_UPC] = @Original_Beneficio_UPC) AND ([Coste_PMC_Unitario] = @Origi"& _ 
                "nal_Coste_PMC_Unitario) AND ([Coste_UPC_Unitario] = @Original_Coste_UPC_Unitario"& _ 
                ") AND ([Descripcion] = @Original_Descripcion))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Serie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Presupuesto", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Num_Presupuesto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Articulo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Articulo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Unidades", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Unidades", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dto1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Dto1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dto2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Dto2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Punto_Verde", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Punto_Verde", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Porcen_Iva", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Iva", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Representante", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 0, "Representante", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Representante", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Representante", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Iva", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Iva", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Porcen_Recargo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Recargo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe_Punto_Verde", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe_Punto_Verde", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Porcen_Punto_Verde", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Punto_Verde", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Punto_Verde_IncluidoEnPrecio", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Punto_Verde_IncluidoEnPrecio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PosicionVisual", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "PosicionVisual", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio_Coste_UPC", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio_Coste_UPC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio_Coste_PMC", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio_Coste_PMC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Beneficio_PMC", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Beneficio_PMC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Beneficio_UPC", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Beneficio_UPC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Coste_PMC_Unitario", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Coste_PMC_Unitario", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Coste_UPC_Unitario", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Coste_UPC_Unitario", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [PresupuestosVenta_Lineas] ([Serie], [Num_Presupuesto], [Linea], [Art"& _ 
                "iculo], [Unidades], [Precio], [Dto1], [Dto2], [Punto_Verde], [Total], [Porcen_Iv"& _ 
                "a], [Representante], [Nombre_Representante], [Iva], [Porcen_Recargo], [Importe_P"& _ 
                "unto_Verde], [Porcen_Punto_Verde], [Punto_Verde_IncluidoEnPrecio], [PosicionVisu"& _ 
                "al], [Precio_Coste_UPC], [Precio_Coste_PMC], [Beneficio_PMC], [Beneficio_UPC], ["& _ 
                "Coste_PMC_Unitario], [Coste_UPC_Unitario], [Descripcion]) VALUES (@Serie, @Num_P"& _ 
                "resupuesto, @Linea, @Articulo, @Unidades, @Precio, @Dto1, @Dto2, @Punto_Verde, @"& _ 
                "Total, @Porcen_Iva, @Representante, @Nombre_Representante, @Iva, @Porcen_Recargo"& _ 
                ", @Importe_Punto_Verde, @Porcen_Punto_Verde, @Punto_Verde_IncluidoEnPrecio, @Pos"& _ 
                "icionVisual, @Precio_Coste_UPC, @Precio_Coste_PMC, @Beneficio_PMC, @Beneficio_UP"& _ 
                "C, @Coste_PMC_Unitario, @Coste_UPC_Unitario, @Descripcion);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Serie, Num_P"& _ 
                "resupuesto, Linea, Articulo, Unidades, Precio, Dto1, Dto2, Punto_Verde, Total, P"& _ 
                "orcen_Iva, Representante, Nombre_Representante, Iva, Porcen_Recargo, Importe_Pun"& _ 
                "to_Verde, Porcen_Punto_Verde, Punto_Verde_IncluidoEnPrecio, PosicionVisual, Prec"& _ 
                "io_Coste_UPC, Precio_Coste_PMC, Beneficio_PMC, Beneficio_UPC, Coste_PMC_Unitario"& _ 
                ", Coste_UPC_Unitario, Descripcion FROM PresupuestosVenta_Lineas WHERE (Linea = @"& _ 
                "Linea) AND (Num_Presupuesto = @Num_Presupuesto) AND (Serie = @Serie)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Serie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Presupuesto", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Num_Presupuesto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Articulo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Articulo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Unidades", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Unidades", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dto1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Dto1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dto2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Dto2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Punto_Verde", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Punto_Verde", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Porcen_Iva", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Iva", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Representante", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 0, "Representante", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Representante", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Representante", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Iva", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Iva", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Porcen_Recargo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Recargo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe_Punto_Verde", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe_Punto_Verde", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Porcen_Punto_Verde", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Punto_Verde", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Punto_Verde_IncluidoEnPrecio", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Punto_Verde_IncluidoEnPrecio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PosicionVisual", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "PosicionVisual", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio_Coste_UPC", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio_Coste_UPC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio_Coste_PMC", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio_Coste_PMC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Beneficio_PMC", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Beneficio_PMC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Beneficio_UPC", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Beneficio_UPC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Coste_PMC_Unitario", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Coste_PMC_Unitario", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Coste_UPC_Unitario", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Coste_UPC_Unitario", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [PresupuestosVenta_Lineas] SET [Serie] = @Serie, [Num_Presupuesto] = @Num"& _ 
                "_Presupuesto, [Linea] = @Linea, [Articulo] = @Articulo, [Unidades] = @Unidades, "& _ 
                "[Precio] = @Precio, [Dto1] = @Dto1, [Dto2] = @Dto2, [Punto_Verde] = @Punto_Verde"& _ 
                ", [Total] = @Total, [Porcen_Iva] = @Porcen_Iva, [Representante] = @Representante"& _ 
                ", [Nombre_Representante] = @Nombre_Representante, [Iva] = @Iva, [Porcen_Recargo]"& _ 
                " = @Porcen_Recargo, [Importe_Punto_Verde] = @Importe_Punto_Verde, [Porcen_Punto_"& _ 
                "Verde] = @Porcen_Punto_Verde, [Punto_Verde_IncluidoEnPrecio] = @Punto_Verde_Incl"& _ 
                "uidoEnPrecio, [PosicionVisual] = @PosicionVisual, [Precio_Coste_UPC] = @Precio_C"& _ 
                "oste_UPC, [Precio_Coste_PMC] = @Precio_Coste_PMC, [Beneficio_PMC] = @Beneficio_P"& _ 
                "MC, [Beneficio_UPC] = @Beneficio_UPC, [Coste_PMC_Unitario] = @Coste_PMC_Unitario"& _ 
                ", [Coste_UPC_Unitario] = @Coste_UPC_Unitario, [Descripcion] = @Descripcion WHERE"& _ 
                " (([Serie] = @Original_Serie) AND ([Num_Presupuesto] = @Original_Num_Presupuesto"& _ 
                ") AND ([Linea] = @Original_Linea) AND ([Articulo] = @Original_Articulo) AND ([Un"& _ 
                "idades] = @Original_Unidades) AND ([Precio] = @Original_Precio) AND ([Dto1] = @O"& _ 
                "riginal_Dto1) AND ([Dto2] = @Original_Dto2) AND ([Punto_Verde] = @Original_Punto"& _ 
                "_Verde) AND ([Total] = @Original_Total) AND ([Porcen_Iva] = @Original_Porcen_Iva"& _ 
                ") AND ([Representante] = @Original_Representante) AND ([Nombre_Representante] = @"& _ 
                "Original_Nombre_Representante) AND ([Iva] = @Original_Iva) AND ([Porcen_Recargo]"& _ 
                " = @Original_Porcen_Recargo) AND ([Importe_Punto_Verde] = @Original_Importe_Punt"& _ 
                "o_Verde) AND ([Porcen_Punto_Verde] = @Original_Porcen_Punto_Verde) AND ([Punto_V"& _ 
                "erde_IncluidoEnPrecio] = @Original_Punto_Verde_IncluidoEnPrecio) AND ([PosicionV"& _ 
                "isual] = @Original_PosicionVisual) AND ([Precio_Coste_UPC] = @Original_Precio_Co"& _ 
                "ste_UPC) AND ([Precio_Coste_PMC] = @Original_Precio_Coste_PMC) AND ([Beneficio_P"& _ 
                "MC] = @Original_Beneficio_PMC) AND ([Beneficio_UPC] = @Original_Beneficio_UPC) A"& _ 
                "ND ([Coste_PMC_Unitario] = @Original_Coste_PMC_Unitario) AND ([Coste_UPC_Unitari"& _ 
                "o] = @Original_Coste_UPC_Unitario) AND ([Descripcion] = @Original_Descripcion));"& _ 
                ""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Serie, Num_Presupuesto, Linea, Articulo, Unidades, Precio, Dto1,"& _ 
                " Dto2, Punto_Verde, Total, Porcen_Iva, Representante, Nombre_Representante, Iva,"& _ 
                " Porcen_Recargo, Importe_Punto_Verde, Porcen_Punto_Verde, Punto_Verde_Incluid"& _ 
                "oEnPrecio, PosicionVisual, Precio_Coste_UPC, Precio_Coste_PMC, Beneficio_PMC, Be"& _ 
                "neficio_UPC, Coste_PMC_Unitario, Coste_UPC_Unitario, Descripcion FROM Presupuest"& _ 
                "osVenta_Lineas WHERE (Linea = @Linea) AND (Num_Presupuesto = @Num_Presupuesto) A"& _ 
                "ND (Serie = @Serie)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Serie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Presupuesto", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Num_Presupuesto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Articulo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Articulo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Unidades", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Unidades", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dto1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Dto1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dto2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Dto2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Punto_Verde", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Punto_Verde", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Porcen_Iva", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Iva", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Representante", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 0, "Representante", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Representante", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Representante", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Iva", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Iva", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Porcen_Recargo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Recargo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe_Punto_Verde", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe_Punto_Verde", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Porcen_Punto_Verde", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Punto_Verde", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Punto_Verde_IncluidoEnPrecio", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Punto_Verde_IncluidoEnPrecio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PosicionVisual", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "PosicionVisual", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio_Coste_UPC", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio_Coste_UPC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio_Coste_PMC", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio_Coste_PMC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Beneficio_PMC", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Beneficio_PMC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Beneficio_UPC", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Beneficio_UPC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Coste_PMC_Unitario", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Coste_PMC_Unitario", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Coste_UPC_Unitario", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Coste_UPC_Unitario", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Serie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Presupuesto", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Num_Presupuesto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Articulo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Articulo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Unidades", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Unidades", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dto1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Dto1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dto2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Dto2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Punto_Verde", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Punto_Verde", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Porcen_Iva", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Iva", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Representante", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 0, "Representante", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Representante", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Representante", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Iva", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Iva", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Porcen_Recargo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Recargo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe_Punto_Verde", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe_Punto_Verde", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Porcen_Punto_Verde", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Punto_Verde", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Punto_Verde_IncluidoEnPrecio", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Punto_Verde_IncluidoEnPrecio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PosicionVisual", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "PosicionVisual", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio_Coste_UPC", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio_Coste_UPC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio_Coste_PMC", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio_Coste_PMC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Beneficio_PMC", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Beneficio_PMC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Beneficio_UPC", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Beneficio_UPC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Coste_PMC_Unitario", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Coste_PMC_Unitario", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Coste_UPC_Unitario", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Coste_UPC_Unitario", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.CapaDatos_GestionConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        Serie, Num_Presupuesto, Linea, Articulo, Unidades, Precio, Dto1, Dt"& _ 
                "o2, Punto_Verde, Total, Porcen_Iva, Representante, Nombre_Representante, Iva, Po"& _ 
                "rcen_Recargo, Importe_Punto_Verde, Porcen_Punto_Verde, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         Punto_Verde_IncluidoEnPrecio, PosicionVisual, Precio_Coste_UPC, Precio_Coste_P"& _ 
                "MC, Beneficio_PMC, Beneficio_UPC, Coste_PMC_Unitario, Coste_UPC_Unitario, Descri"& _ 
                "pcion"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            PresupuestosVenta_Lineas"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsPresupuestosGestion.PresupuestosVenta_LineasDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsPresupuestosGestion.PresupuestosVenta_LineasDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsPresupuestosGestion.PresupuestosVenta_LineasDataTable = New DsPresupuestosGestion.PresupuestosVenta_LineasDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsPresupuestosGestion.PresupuestosVenta_LineasDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsPresupuestosGestion) As Integer
            Return Me.Adapter.Update(dataSet, "PresupuestosVenta_Lineas")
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
        Public Overloads Overridable Function Delete(ByVal Original_Serie As String, ByVal Original_Num_Presupuesto As Decimal, ByVal Original_Linea As Decimal, ByVal Original_Articulo As Decimal, ByVal Original_Unidades As Decimal, ByVal Original_Precio As Decimal, ByVal Original_Dto1 As Decimal, ByVal Original_Dto2 As Decimal, ByVal Original_Punto_Verde As Decimal, ByVal Original_Total As Decimal, ByVal Original_Porcen_Iva As Decimal, ByVal Original_Representante As Decimal, ByVal Original_Nombre_Representante As String, ByVal Original_Iva As Decimal, ByVal Original_Porcen_Recargo As Decimal, ByVal Original_Importe_Punto_Verde As Decimal, ByVal Original_Porcen_Punto_Verde As Decimal, ByVal Original_Punto_Verde_IncluidoEnPrecio As Boolean, ByVal Original_PosicionVisual As Decimal, ByVal Original_Precio_Coste_UPC As Decimal, ByVal Original_Precio_Coste_PMC As Decimal, ByVal Original_Beneficio_PMC As Decimal, ByVal Original_Beneficio_UPC As Decimal, ByVal Original_Coste_PMC_Unitario As Decimal, ByVal Original_Coste_UPC_Unitario As Decimal, ByVal Original_Descripcion As String) As Integer
            If (Original_Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Serie")
            Else
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Serie,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Num_Presupuesto,Decimal)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Linea,Decimal)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Articulo,Decimal)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Unidades,Decimal)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Precio,Decimal)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Dto1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Dto2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Punto_Verde,Decimal)
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Total,Decimal)
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Porcen_Iva,Decimal)
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_Representante,Decimal)
            If (Original_Nombre_Representante Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Representante")
            Else
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Nombre_Representante,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_Iva,Decimal)
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_Porcen_Recargo,Decimal)
            Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_Importe_Punto_Verde,Decimal)
            Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_Porcen_Punto_Verde,Decimal)
            Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_Punto_Verde_IncluidoEnPrecio,Boolean)
            Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_PosicionVisual,Decimal)
            Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_Precio_Coste_UPC,Decimal)
            Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_Precio_Coste_PMC,Decimal)
            Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_Beneficio_PMC,Decimal)
            Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_Beneficio_UPC,Decimal)
            Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Original_Coste_PMC_Unitario,Decimal)
            Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_Coste_UPC_Unitario,Decimal)
            If (Original_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion")
            Else
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(Original_Descripcion,String)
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
        Public Overloads Overridable Function Insert(ByVal Serie As String, ByVal Num_Presupuesto As Decimal, ByVal Linea As Decimal, ByVal Articulo As Decimal, ByVal Unidades As Decimal, ByVal Precio As Decimal, ByVal Dto1 As Decimal, ByVal Dto2 As Decimal, ByVal Punto_Verde As Decimal, ByVal Total As Decimal, ByVal Porcen_Iva As Decimal, ByVal Representante As Decimal, ByVal Nombre_Representante As String, ByVal Iva As Decimal, ByVal Porcen_Recargo As Decimal, ByVal Importe_Punto_Verde As Decimal, ByVal Porcen_Punto_Verde As Decimal, ByVal Punto_Verde_IncluidoEnPrecio As Boolean, ByVal PosicionVisual As Decimal, ByVal Precio_Coste_UPC As Decimal, ByVal Precio_Coste_PMC As Decimal, ByVal Beneficio_PMC As Decimal, ByVal Beneficio_UPC As Decimal, ByVal Coste_PMC_Unitario As Decimal, ByVal Coste_UPC_Unitario As Decimal, ByVal Descripcion As String) As Integer
            If (Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Serie")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(Serie,String)
            End If
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(Num_Presupuesto,Decimal)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(Linea,Decimal)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(Articulo,Decimal)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(Unidades,Decimal)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(Precio,Decimal)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(Dto1,Decimal)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(Dto2,Decimal)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(Punto_Verde,Decimal)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(Total,Decimal)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(Porcen_Iva,Decimal)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(Representante,Decimal)
            If (Nombre_Representante Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Representante")
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(Nombre_Representante,String)
            End If
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(Iva,Decimal)
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(Porcen_Recargo,Decimal)
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(Importe_Punto_Verde,Decimal)
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(Porcen_Punto_Verde,Decimal)
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(Punto_Verde_IncluidoEnPrecio,Boolean)
            Me.Adapter.InsertCommand.Parameters(18).Value = CType(PosicionVisual,Decimal)
            Me.Adapter.InsertCommand.Parameters(19).Value = CType(Precio_Coste_UPC,Decimal)
            Me.Adapter.InsertCommand.Parameters(20).Value = CType(Precio_Coste_PMC,Decimal)
            Me.Adapter.InsertCommand.Parameters(21).Value = CType(Beneficio_PMC,Decimal)
            Me.Adapter.InsertCommand.Parameters(22).Value = CType(Beneficio_UPC,Decimal)
            Me.Adapter.InsertCommand.Parameters(23).Value = CType(Coste_PMC_Unitario,Decimal)
            Me.Adapter.InsertCommand.Parameters(24).Value = CType(Coste_UPC_Unitario,Decimal)
            If (Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion")
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(Descripcion,String)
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
        Public Overloads Overridable Function Update(ByVal Serie As String, ByVal Num_Presupuesto As Decimal, ByVal Linea As Decimal, ByVal Articulo As Decimal, ByVal Unidades As Decimal, ByVal Precio As Decimal, ByVal Dto1 As Decimal, ByVal Dto2 As Decimal, ByVal Punto_Verde As Decimal, ByVal Total As Decimal, ByVal Porcen_Iva As Decimal, ByVal Representante As Decimal, ByVal Nombre_Representante As String, ByVal Iva As Decimal, ByVal Porcen_Recargo As Decimal, ByVal Importe_Punto_Verde As Decimal, ByVal Porcen_Punto_Verde As Decimal, ByVal Punto_Verde_IncluidoEnPrecio As Boolean, ByVal PosicionVisual As Decimal, ByVal Precio_Coste_UPC As Decimal, ByVal Precio_Coste_PMC As Decimal, ByVal Beneficio_PMC As Decimal, ByVal Beneficio_UPC As Decimal, ByVal Coste_PMC_Unitario As Decimal, ByVal Coste_UPC_Unitario As Decimal, ByVal Descripcion As String, ByVal Original_Serie As String, ByVal Original_Num_Presupuesto As Decimal, ByVal Original_Linea As Decimal, ByVal Original_Articulo As Decimal, ByVal Original_Unidades As Decimal, ByVal Original_Precio As Decimal, ByVal Original_Dto1 As Decimal, ByVal Original_Dto2 As Decimal, ByVal Original_Punto_Verde As Decimal, ByVal Original_Total As Decimal, ByVal Original_Porcen_Iva As Decimal, ByVal Original_Representante As Decimal, ByVal Original_Nombre_Representante As String, ByVal Original_Iva As Decimal, ByVal Original_Porcen_Recargo As Decimal, ByVal Original_Importe_Punto_Verde As Decimal, ByVal Original_Porcen_Punto_Verde As Decimal, ByVal Original_Punto_Verde_IncluidoEnPrecio As Boolean, ByVal Original_PosicionVisual As Decimal, ByVal Original_Precio_Coste_UPC As Decimal, ByVal Original_Precio_Coste_PMC As Decimal, ByVal Original_Beneficio_PMC As Decimal, ByVal Original_Beneficio_UPC As Decimal, ByVal Original_Coste_PMC_Unitario As Decimal, ByVal Original_Coste_UPC_Unitario As Decimal, ByVal Original_Descripcion As String) As Integer
            If (Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Serie")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Serie,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Num_Presupuesto,Decimal)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Linea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Articulo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Unidades,Decimal)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Precio,Decimal)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Dto1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Dto2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Punto_Verde,Decimal)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Total,Decimal)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Porcen_Iva,Decimal)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Representante,Decimal)
            If (Nombre_Representante Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Representante")
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Nombre_Representante,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Iva,Decimal)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Porcen_Recargo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Importe_Punto_Verde,Decimal)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Porcen_Punto_Verde,Decimal)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Punto_Verde_IncluidoEnPrecio,Boolean)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(PosicionVisual,Decimal)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Precio_Coste_UPC,Decimal)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Precio_Coste_PMC,Decimal)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Beneficio_PMC,Decimal)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Beneficio_UPC,Decimal)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Coste_PMC_Unitario,Decimal)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Coste_UPC_Unitario,Decimal)
            If (Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Descripcion,String)
            End If
            If (Original_Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Serie")
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_Serie,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_Num_Presupuesto,Decimal)
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_Linea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_Articulo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Original_Unidades,Decimal)
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Original_Precio,Decimal)
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Original_Dto1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Original_Dto2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Original_Punto_Verde,Decimal)
            Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Original_Total,Decimal)
            Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Original_Porcen_Iva,Decimal)
            Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Original_Representante,Decimal)
            If (Original_Nombre_Representante Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Representante")
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Original_Nombre_Representante,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Original_Iva,Decimal)
            Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Original_Porcen_Recargo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Original_Importe_Punto_Verde,Decimal)
            Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Original_Porcen_Punto_Verde,Decimal)
            Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Original_Punto_Verde_IncluidoEnPrecio,Boolean)
            Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Original_PosicionVisual,Decimal)
            Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Original_Precio_Coste_UPC,Decimal)
            Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Original_Precio_Coste_PMC,Decimal)
            Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Original_Beneficio_PMC,Decimal)
            Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Original_Beneficio_UPC,Decimal)
            Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Original_Coste_PMC_Unitario,Decimal)
            Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Original_Coste_UPC_Unitario,Decimal)
            If (Original_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(Original_Descripcion,String)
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
        Public Overloads Overridable Function Update(ByVal Articulo As Decimal, ByVal Unidades As Decimal, ByVal Precio As Decimal, ByVal Dto1 As Decimal, ByVal Dto2 As Decimal, ByVal Punto_Verde As Decimal, ByVal Total As Decimal, ByVal Porcen_Iva As Decimal, ByVal Representante As Decimal, ByVal Nombre_Representante As String, ByVal Iva As Decimal, ByVal Porcen_Recargo As Decimal, ByVal Importe_Punto_Verde As Decimal, ByVal Porcen_Punto_Verde As Decimal, ByVal Punto_Verde_IncluidoEnPrecio As Boolean, ByVal PosicionVisual As Decimal, ByVal Precio_Coste_UPC As Decimal, ByVal Precio_Coste_PMC As Decimal, ByVal Beneficio_PMC As Decimal, ByVal Beneficio_UPC As Decimal, ByVal Coste_PMC_Unitario As Decimal, ByVal Coste_UPC_Unitario As Decimal, ByVal Descripcion As String, ByVal Original_Serie As String, ByVal Original_Num_Presupuesto As Decimal, ByVal Original_Linea As Decimal, ByVal Original_Articulo As Decimal, ByVal Original_Unidades As Decimal, ByVal Original_Precio As Decimal, ByVal Original_Dto1 As Decimal, ByVal Original_Dto2 As Decimal, ByVal Original_Punto_Verde As Decimal, ByVal Original_Total As Decimal, ByVal Original_Porcen_Iva As Decimal, ByVal Original_Representante As Decimal, ByVal Original_Nombre_Representante As String, ByVal Original_Iva As Decimal, ByVal Original_Porcen_Recargo As Decimal, ByVal Original_Importe_Punto_Verde As Decimal, ByVal Original_Porcen_Punto_Verde As Decimal, ByVal Original_Punto_Verde_IncluidoEnPrecio As Boolean, ByVal Original_PosicionVisual As Decimal, ByVal Original_Precio_Coste_UPC As Decimal, ByVal Original_Precio_Coste_PMC As Decimal, ByVal Original_Beneficio_PMC As Decimal, ByVal Original_Beneficio_UPC As Decimal, ByVal Original_Coste_PMC_Unitario As Decimal, ByVal Original_Coste_UPC_Unitario As Decimal, ByVal Original_Descripcion As String) As Integer
            Return Me.Update(Original_Serie, Original_Num_Presupuesto, Original_Linea, Articulo, Unidades, Precio, Dto1, Dto2, Punto_Verde, Total, Porcen_Iva, Representante, Nombre_Representante, Iva, Porcen_Recargo, Importe_Punto_Verde, Porcen_Punto_Verde, Punto_Verde_IncluidoEnPrecio, PosicionVisual, Precio_Coste_UPC, Precio_Coste_PMC, Beneficio_PMC, Beneficio_UPC, Coste_PMC_Unitario, Coste_UPC_Unitario, Descripcion, Original_Serie, Original_Num_Presupuesto, Original_Linea, Original_Articulo, Original_Unidades, Original_Precio, Original_Dto1, Original_Dto2, Original_Punto_Verde, Original_Total, Original_Porcen_Iva, Original_Representante, Original_Nombre_Representante, Original_Iva, Original_Porcen_Recargo, Original_Importe_Punto_Verde, Original_Porcen_Punto_Verde, Original_Punto_Verde_IncluidoEnPrecio, Original_PosicionVisual, Original_Precio_Coste_UPC, Original_Precio_Coste_PMC, Original_Beneficio_PMC, Original_Beneficio_UPC, Original_Coste_PMC_Unitario, Original_Coste_UPC_Unitario, Original_Descripcion)
        End Function
    End Class
    
End Namespace
