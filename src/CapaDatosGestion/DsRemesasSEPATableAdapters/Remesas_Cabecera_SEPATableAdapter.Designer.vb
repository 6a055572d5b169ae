Option Strict Off
Option Explicit On

Namespace DsRemesasSEPATableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Remesas_Cabecera_SEPATableAdapter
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
            tableMapping.DataSetTable = "Remesas_Cabecera_SEPA"
            tableMapping.ColumnMappings.Add("Num_Remesa", "Num_Remesa")
            tableMapping.ColumnMappings.Add("Recibo_Papel_Fichero", "Recibo_Papel_Fichero")
            tableMapping.ColumnMappings.Add("Medio_Cobro", "Medio_Cobro")
            tableMapping.ColumnMappings.Add("Desc_Medio_Cobro", "Desc_Medio_Cobro")
            tableMapping.ColumnMappings.Add("Fecha_Y_Hora_Confeccion", "Fecha_Y_Hora_Confeccion")
            tableMapping.ColumnMappings.Add("Fecha_Cargo", "Fecha_Cargo")
            tableMapping.ColumnMappings.Add("Nombre_Fichero", "Nombre_Fichero")
            tableMapping.ColumnMappings.Add("Remesa_Emitida", "Remesa_Emitida")
            tableMapping.ColumnMappings.Add("Fecha_Y_Hora_Emision", "Fecha_Y_Hora_Emision")
            tableMapping.ColumnMappings.Add("Total_Remesa", "Total_Remesa")
            tableMapping.ColumnMappings.Add("Remesa_Generada", "Remesa_Generada")
            tableMapping.ColumnMappings.Add("Identificacion_Mensaje", "Identificacion_Mensaje")
            tableMapping.ColumnMappings.Add("Cabecera_Remesa_1", "Cabecera_Remesa_1")
            tableMapping.ColumnMappings.Add("Cabecera_Remesa_2", "Cabecera_Remesa_2")
            tableMapping.ColumnMappings.Add("Cabecera_Remesa_3", "Cabecera_Remesa_3")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[Remesas_Cabecera_SEPA] WHERE (([Num_Remesa] = @Original_Num_Re"& _ 
                "mesa) AND ([Recibo_Papel_Fichero] = @Original_Recibo_Papel_Fichero) AND ([Medio"& _ 
                "_Cobro] = @Original_Medio_Cobro) AND ([Desc_Medio_Cobro] = @Original_Desc_Medio"& _ 
                "_Cobro) AND ([Fecha_Y_Hora_Confeccion] = @Original_Fecha_Y_Hora_Confeccion) AND "& _ 
                "([Fecha_Cargo] = @Original_Fecha_Cargo) AND ([Nombre_Fichero] = @Original_Nombre"& _ 
                "_Fichero) AND ([Remesa_Emitida] = @Original_Remesa_Emitida) AND ([Fecha_Y_Hora_E"& _ 
                "mision] = @Original_Fecha_Y_Hora_Emision) AND ([Total_Remesa] = @Original_Total_"& _ 
                "Remesa) AND ([Remesa_Generada] = @Original_Remesa_Generada) AND ([Identificacion"& _ 
                "_Mensaje] = @Original_Identificacion_Mensaje) AND ([Cabecera_Remesa_1] = @Origina"& _ 
                "l_Cabecera_Remesa_1) AND ([Cabecera_Remesa_2] = @Original_Cabecera_Remesa_2) AND "& _ 
                "([Cabecera_Remesa_3] = @Original_Cabecera_Remesa_3))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Remesa", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Num_Remesa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Recibo_Papel_Fichero", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Recibo_Papel_Fichero", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Medio_Cobro", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Medio_Cobro", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Desc_Medio_Cobro", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desc_Medio_Cobro", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Y_Hora_Confeccion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Y_Hora_Confeccion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Cargo", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Cargo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Fichero", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Fichero", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Remesa_Emitida", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Remesa_Emitida", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Y_Hora_Emision", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Y_Hora_Emision", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_Remesa", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Remesa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Remesa_Generada", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Remesa_Generada", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Identificacion_Mensaje", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Identificacion_Mensaje", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cabecera_Remesa_1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cabecera_Remesa_1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cabecera_Remesa_2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cabecera_Remesa_2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cabecera_Remesa_3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cabecera_Remesa_3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[Remesas_Cabecera_SEPA] ([Num_Remesa], [Recibo_Papel_Fichero], "& _ 
                "[Medio_Cobro], [Desc_Medio_Cobro], [Fecha_Y_Hora_Confeccion], [Fecha_Cargo], [No"& _ 
                "mbre_Fichero], [Remesa_Emitida], [Fecha_Y_Hora_Emision], [Total_Remesa], [Remesa"& _ 
                "_Generada], [Identificacion_Mensaje], [Cabecera_Remesa_1], [Cabecera_Remesa_2], "& _ 
                "[Cabecera_Remesa_3]) VALUES (@Num_Remesa, @Recibo_Papel_Fichero, @Medio_Cobro, @"& _ 
                "Desc_Medio_Cobro, @Fecha_Y_Hora_Confeccion, @Fecha_Cargo, @Nombre_Fichero, @Reme"& _ 
                "sa_Emitida, @Fecha_Y_Hora_Emision, @Total_Remesa, @Remesa_Generada, @Identificac"& _ 
                "ion_Mensaje, @Cabecera_Remesa_1, @Cabecera_Remesa_2, @Cabecera_Remesa_3);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Nu"& _ 
                "m_Remesa, Recibo_Papel_Fichero, Medio_Cobro, Desc_Medio_Cobro, Fecha_Y_Hora_Conf"& _ 
                "eccion, Fecha_Cargo, Nombre_Fichero, Remesa_Emitida, Fecha_Y_Hora_Emision, Total"& _ 
                "_Remesa, Remesa_Generada, Identificacion_Mensaje, Cabecera_Remesa_1, Cabecera_Re"& _ 
                "mesa_2, Cabecera_Remesa_3 FROM Remesas_Cabecera_SEPA WHERE (Num_Remesa = @Num_Re"& _ 
                "mesa)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Remesa", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Num_Remesa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Recibo_Papel_Fichero", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Recibo_Papel_Fichero", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Medio_Cobro", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Medio_Cobro", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Desc_Medio_Cobro", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desc_Medio_Cobro", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Y_Hora_Confeccion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Y_Hora_Confeccion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Cargo", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Cargo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Fichero", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Fichero", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Remesa_Emitida", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Remesa_Emitida", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Y_Hora_Emision", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Y_Hora_Emision", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_Remesa", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Remesa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Remesa_Generada", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Remesa_Generada", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Identificacion_Mensaje", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Identificacion_Mensaje", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cabecera_Remesa_1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cabecera_Remesa_1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cabecera_Remesa_2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cabecera_Remesa_2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cabecera_Remesa_3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cabecera_Remesa_3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[Remesas_Cabecera_SEPA] SET [Num_Remesa] = @Num_Remesa, [Recibo_Papel"& _ 
                "_Fichero] = @Recibo_Papel_Fichero, [Medio_Cobro] = @Medio_Cobro, [Desc_Medio_Cob"& _ 
                "ro] = @Desc_Medio_Cobro, [Fecha_Y_Hora_Confeccion] = @Fecha_Y_Hora_Confeccion, ["& _ 
                "Fecha_Cargo] = @Fecha_Cargo, [Nombre_Fichero] = @Nombre_Fichero, [Remesa_Emitida"& _ 
                "] = @Remesa_Emitida, [Fecha_Y_Hora_Emision] = @Fecha_Y_Hora_Emision, [Total_Reme"& _ 
                "sa] = @Total_Remesa, [Remesa_Generada] = @Remesa_Generada, [Identificacion_Mensa"& _ 
                "je] = @Identificacion_Mensaje, [Cabecera_Remesa_1] = @Cabecera_Remesa_1, [Cabecer"& _ 
                "a_Remesa_2] = @Cabecera_Remesa_2, [Cabecera_Remesa_3] = @Cabecera_Remesa_3 WHERE"& _ 
                " (([Num_Remesa] = @Original_Num_Remesa) AND ([Recibo_Papel_Fichero] = @Original_"& _ 
                "Recibo_Papel_Fichero) AND ([Medio_Cobro] = @Original_Medio_Cobro) AND ([Desc_Med"& _ 
                "io_Cobro] = @Original_Desc_Medio_Cobro) AND ([Fecha_Y_Hora_Confeccion] = @Origin"& _ 
                "al_Fecha_Y_Hora_Confeccion) AND ([Fecha_Cargo] = @Original_Fecha_Cargo) AND ([No"& _ 
                "mbre_Fichero] = @Original_Nombre_Fichero) AND ([Remesa_Emitida] = @Original_Reme"& _ 
                "sa_Emitida) AND ([Fecha_Y_Hora_Emision] = @Original_Fecha_Y_Hora_Emision) AND (["& _ 
                "Total_Remesa] = @Original_Total_Remesa) AND ([Remesa_Generada] = @Original_Remesa"& _ 
                "_Generada) AND ([Identificacion_Mensaje] = @Original_Identificacion_Mensaje) AND "& _ 
                "([Cabecera_Remesa_1] = @Original_Cabecera_Remesa_1) AND ([Cabecera_Remesa_2] = @"& _ 
                "Original_Cabecera_Remesa_2) AND ([Cabecera_Remesa_3] = @Original_Cabecera_Remesa_"& _ 
                "3));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Num_Remesa, Recibo_Papel_Fichero, Medio_Cobro, D"& _ 
                "esc_Medio_Cobro, Fecha_Y_Hora_Confeccion, Fecha_Cargo, Nombre_Fichero, Remesa_Em"& _ 
                "itida, Fecha_Y_Hora_Emision, Total_Remesa, Remesa_Generada, Identificacion_Mensa"& _ 
                "je, Cabecera_Remesa_1, Cabecera_Remesa_2, Cabecera_Remesa_3 FROM Remesas_Cabecer"& _ 
                "a_SEPA WHERE (Num_Remesa = @Num_Remesa)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Remesa", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Num_Remesa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Recibo_Papel_Fichero", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Recibo_Papel_Fichero", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Medio_Cobro", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Medio_Cobro", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Desc_Medio_Cobro", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desc_Medio_Cobro", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Y_Hora_Confeccion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Y_Hora_Confeccion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Cargo", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Cargo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Fichero", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Fichero", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Remesa_Emitida", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Remesa_Emitida", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Y_Hora_Emision", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Y_Hora_Emision", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_Remesa", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Remesa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Remesa_Generada", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Remesa_Generada", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Identificacion_Mensaje", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Identificacion_Mensaje", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cabecera_Remesa_1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cabecera_Remesa_1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cabecera_Remesa_2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cabecera_Remesa_2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cabecera_Remesa_3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cabecera_Remesa_3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Remesa", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Num_Remesa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Recibo_Papel_Fichero", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Recibo_Papel_Fichero", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Medio_Cobro", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Medio_Cobro", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Desc_Medio_Cobro", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desc_Medio_Cobro", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Y_Hora_Confeccion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Y_Hora_Confeccion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Cargo", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Cargo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Fichero", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Fichero", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Remesa_Emitida", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Remesa_Emitida", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Y_Hora_Emision", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Y_Hora_Emision", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_Remesa", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Remesa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Remesa_Generada", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Remesa_Generada", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Identificacion_Mensaje", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Identificacion_Mensaje", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cabecera_Remesa_1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cabecera_Remesa_1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cabecera_Remesa_2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cabecera_Remesa_2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cabecera_Remesa_3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cabecera_Remesa_3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT Num_Remesa, Recibo_Papel_Fichero, Medio_Cobro, Desc_Medio_Cobro, Fecha_Y_Ho"& _ 
                "ra_Confeccion, Fecha_Cargo, Nombre_Fichero, Remesa_Emitida, Fecha_Y_Hora_Emision"& _ 
                ", Total_Remesa, Remesa_Generada, Identificacion_Mensaje, Cabecera_Remesa_1, Cabe"& _ 
                "cera_Remesa_2, Cabecera_Remesa_3 FROM dbo.Remesas_Cabecera_SEPA"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsRemesasSEPA.Remesas_Cabecera_SEPADataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsRemesasSEPA.Remesas_Cabecera_SEPADataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsRemesasSEPA.Remesas_Cabecera_SEPADataTable = New DsRemesasSEPA.Remesas_Cabecera_SEPADataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsRemesasSEPA.Remesas_Cabecera_SEPADataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsRemesasSEPA) As Integer
            Return Me.Adapter.Update(dataSet, "Remesas_Cabecera_SEPA")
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
        Public Overloads Overridable Function Delete(ByVal Original_Num_Remesa As Decimal, ByVal Original_Recibo_Papel_Fichero As Decimal, ByVal Original_Medio_Cobro As Decimal, ByVal Original_Desc_Medio_Cobro As String, ByVal Original_Fecha_Y_Hora_Confeccion As Date, ByVal Original_Fecha_Cargo As Date, ByVal Original_Nombre_Fichero As String, ByVal Original_Remesa_Emitida As Boolean, ByVal Original_Fecha_Y_Hora_Emision As Date, ByVal Original_Total_Remesa As Decimal, ByVal Original_Remesa_Generada As Boolean, ByVal Original_Identificacion_Mensaje As String, ByVal Original_Cabecera_Remesa_1 As String, ByVal Original_Cabecera_Remesa_2 As String, ByVal Original_Cabecera_Remesa_3 As String) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Num_Remesa,Decimal)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Recibo_Papel_Fichero,Decimal)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Medio_Cobro,Decimal)
            If (Original_Desc_Medio_Cobro Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Desc_Medio_Cobro")
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Desc_Medio_Cobro,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Fecha_Y_Hora_Confeccion,Date)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Fecha_Cargo,Date)
            If (Original_Nombre_Fichero Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Fichero")
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Nombre_Fichero,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Remesa_Emitida,Boolean)
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Fecha_Y_Hora_Emision,Date)
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Total_Remesa,Decimal)
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Remesa_Generada,Boolean)
            If (Original_Identificacion_Mensaje Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Identificacion_Mensaje")
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_Identificacion_Mensaje,String)
            End If
            If (Original_Cabecera_Remesa_1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Cabecera_Remesa_1")
            Else
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Cabecera_Remesa_1,String)
            End If
            If (Original_Cabecera_Remesa_2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Cabecera_Remesa_2")
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_Cabecera_Remesa_2,String)
            End If
            If (Original_Cabecera_Remesa_3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Cabecera_Remesa_3")
            Else
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_Cabecera_Remesa_3,String)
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
        Public Overloads Overridable Function Insert(ByVal Num_Remesa As Decimal, ByVal Recibo_Papel_Fichero As Decimal, ByVal Medio_Cobro As Decimal, ByVal Desc_Medio_Cobro As String, ByVal Fecha_Y_Hora_Confeccion As Date, ByVal Fecha_Cargo As Date, ByVal Nombre_Fichero As String, ByVal Remesa_Emitida As Boolean, ByVal Fecha_Y_Hora_Emision As Date, ByVal Total_Remesa As Decimal, ByVal Remesa_Generada As Boolean, ByVal Identificacion_Mensaje As String, ByVal Cabecera_Remesa_1 As String, ByVal Cabecera_Remesa_2 As String, ByVal Cabecera_Remesa_3 As String) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Num_Remesa,Decimal)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(Recibo_Papel_Fichero,Decimal)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(Medio_Cobro,Decimal)
            If (Desc_Medio_Cobro Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Desc_Medio_Cobro")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Desc_Medio_Cobro,String)
            End If
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(Fecha_Y_Hora_Confeccion,Date)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(Fecha_Cargo,Date)
            If (Nombre_Fichero Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Fichero")
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(Nombre_Fichero,String)
            End If
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(Remesa_Emitida,Boolean)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(Fecha_Y_Hora_Emision,Date)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(Total_Remesa,Decimal)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(Remesa_Generada,Boolean)
            If (Identificacion_Mensaje Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Identificacion_Mensaje")
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(Identificacion_Mensaje,String)
            End If
            If (Cabecera_Remesa_1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Cabecera_Remesa_1")
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(Cabecera_Remesa_1,String)
            End If
            If (Cabecera_Remesa_2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Cabecera_Remesa_2")
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(Cabecera_Remesa_2,String)
            End If
            If (Cabecera_Remesa_3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Cabecera_Remesa_3")
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(Cabecera_Remesa_3,String)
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
        Public Overloads Overridable Function Update(ByVal Num_Remesa As Decimal, ByVal Recibo_Papel_Fichero As Decimal, ByVal Medio_Cobro As Decimal, ByVal Desc_Medio_Cobro As String, ByVal Fecha_Y_Hora_Confeccion As Date, ByVal Fecha_Cargo As Date, ByVal Nombre_Fichero As String, ByVal Remesa_Emitida As Boolean, ByVal Fecha_Y_Hora_Emision As Date, ByVal Total_Remesa As Decimal, ByVal Remesa_Generada As Boolean, ByVal Identificacion_Mensaje As String, ByVal Cabecera_Remesa_1 As String, ByVal Cabecera_Remesa_2 As String, ByVal Cabecera_Remesa_3 As String, ByVal Original_Num_Remesa As Decimal, ByVal Original_Recibo_Papel_Fichero As Decimal, ByVal Original_Medio_Cobro As Decimal, ByVal Original_Desc_Medio_Cobro As String, ByVal Original_Fecha_Y_Hora_Confeccion As Date, ByVal Original_Fecha_Cargo As Date, ByVal Original_Nombre_Fichero As String, ByVal Original_Remesa_Emitida As Boolean, ByVal Original_Fecha_Y_Hora_Emision As Date, ByVal Original_Total_Remesa As Decimal, ByVal Original_Remesa_Generada As Boolean, ByVal Original_Identificacion_Mensaje As String, ByVal Original_Cabecera_Remesa_1 As String, ByVal Original_Cabecera_Remesa_2 As String, ByVal Original_Cabecera_Remesa_3 As String) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Num_Remesa,Decimal)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Recibo_Papel_Fichero,Decimal)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Medio_Cobro,Decimal)
            If (Desc_Medio_Cobro Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Desc_Medio_Cobro")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Desc_Medio_Cobro,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Fecha_Y_Hora_Confeccion,Date)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Fecha_Cargo,Date)
            If (Nombre_Fichero Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Fichero")
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Nombre_Fichero,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Remesa_Emitida,Boolean)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Fecha_Y_Hora_Emision,Date)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Total_Remesa,Decimal)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Remesa_Generada,Boolean)
            If (Identificacion_Mensaje Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Identificacion_Mensaje")
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Identificacion_Mensaje,String)
            End If
            If (Cabecera_Remesa_1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Cabecera_Remesa_1")
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Cabecera_Remesa_1,String)
            End If
            If (Cabecera_Remesa_2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Cabecera_Remesa_2")
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Cabecera_Remesa_2,String)
            End If
            If (Cabecera_Remesa_3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Cabecera_Remesa_3")
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Cabecera_Remesa_3,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_Num_Remesa,Decimal)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_Recibo_Papel_Fichero,Decimal)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_Medio_Cobro,Decimal)
            If (Original_Desc_Medio_Cobro Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Desc_Medio_Cobro")
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_Desc_Medio_Cobro,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_Fecha_Y_Hora_Confeccion,Date)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_Fecha_Cargo,Date)
            If (Original_Nombre_Fichero Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Fichero")
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_Nombre_Fichero,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_Remesa_Emitida,Boolean)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_Fecha_Y_Hora_Emision,Date)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_Total_Remesa,Decimal)
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_Remesa_Generada,Boolean)
            If (Original_Identificacion_Mensaje Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Identificacion_Mensaje")
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_Identificacion_Mensaje,String)
            End If
            If (Original_Cabecera_Remesa_1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Cabecera_Remesa_1")
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_Cabecera_Remesa_1,String)
            End If
            If (Original_Cabecera_Remesa_2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Cabecera_Remesa_2")
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_Cabecera_Remesa_2,String)
            End If
            If (Original_Cabecera_Remesa_3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Cabecera_Remesa_3")
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_Cabecera_Remesa_3,String)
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
        Public Overloads Overridable Function Update(ByVal Recibo_Papel_Fichero As Decimal, ByVal Medio_Cobro As Decimal, ByVal Desc_Medio_Cobro As String, ByVal Fecha_Y_Hora_Confeccion As Date, ByVal Fecha_Cargo As Date, ByVal Nombre_Fichero As String, ByVal Remesa_Emitida As Boolean, ByVal Fecha_Y_Hora_Emision As Date, ByVal Total_Remesa As Decimal, ByVal Remesa_Generada As Boolean, ByVal Identificacion_Mensaje As String, ByVal Cabecera_Remesa_1 As String, ByVal Cabecera_Remesa_2 As String, ByVal Cabecera_Remesa_3 As String, ByVal Original_Num_Remesa As Decimal, ByVal Original_Recibo_Papel_Fichero As Decimal, ByVal Original_Medio_Cobro As Decimal, ByVal Original_Desc_Medio_Cobro As String, ByVal Original_Fecha_Y_Hora_Confeccion As Date, ByVal Original_Fecha_Cargo As Date, ByVal Original_Nombre_Fichero As String, ByVal Original_Remesa_Emitida As Boolean, ByVal Original_Fecha_Y_Hora_Emision As Date, ByVal Original_Total_Remesa As Decimal, ByVal Original_Remesa_Generada As Boolean, ByVal Original_Identificacion_Mensaje As String, ByVal Original_Cabecera_Remesa_1 As String, ByVal Original_Cabecera_Remesa_2 As String, ByVal Original_Cabecera_Remesa_3 As String) As Integer
            Return Me.Update(Original_Num_Remesa, Recibo_Papel_Fichero, Medio_Cobro, Desc_Medio_Cobro, Fecha_Y_Hora_Confeccion, Fecha_Cargo, Nombre_Fichero, Remesa_Emitida, Fecha_Y_Hora_Emision, Total_Remesa, Remesa_Generada, Identificacion_Mensaje, Cabecera_Remesa_1, Cabecera_Remesa_2, Cabecera_Remesa_3, Original_Num_Remesa, Original_Recibo_Papel_Fichero, Original_Medio_Cobro, Original_Desc_Medio_Cobro, Original_Fecha_Y_Hora_Confeccion, Original_Fecha_Cargo, Original_Nombre_Fichero, Original_Remesa_Emitida, Original_Fecha_Y_Hora_Emision, Original_Total_Remesa, Original_Remesa_Generada, Original_Identificacion_Mensaje, Original_Cabecera_Remesa_1, Original_Cabecera_Remesa_2, Original_Cabecera_Remesa_3)
        End Function
    End Class
    
End Namespace
