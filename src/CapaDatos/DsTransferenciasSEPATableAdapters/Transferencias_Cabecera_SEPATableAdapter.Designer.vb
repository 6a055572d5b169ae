Namespace DsTransferenciasSEPATableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Transferencias_Cabecera_SEPATableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction
        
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
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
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
        Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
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
            tableMapping.DataSetTable = "Transferencias_Cabecera_SEPA"
            tableMapping.ColumnMappings.Add("Num_Transferencia", "Num_Transferencia")
            tableMapping.ColumnMappings.Add("Medio_Pago", "Medio_Pago")
            tableMapping.ColumnMappings.Add("Desc_Medio_Pago", "Desc_Medio_Pago")
            tableMapping.ColumnMappings.Add("Fecha_Y_Hora_Confeccion", "Fecha_Y_Hora_Confeccion")
            tableMapping.ColumnMappings.Add("Fecha_Ejecucion", "Fecha_Ejecucion")
            tableMapping.ColumnMappings.Add("Nombre_Fichero", "Nombre_Fichero")
            tableMapping.ColumnMappings.Add("Transferencia_Emitida", "Transferencia_Emitida")
            tableMapping.ColumnMappings.Add("Fecha_Y_Hora_Emision", "Fecha_Y_Hora_Emision")
            tableMapping.ColumnMappings.Add("Total_Transferencia", "Total_Transferencia")
            tableMapping.ColumnMappings.Add("Transferencia_Generada", "Transferencia_Generada")
            tableMapping.ColumnMappings.Add("Identificacion_Mensaje", "Identificacion_Mensaje")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[Transferencias_Cabecera_SEPA] WHERE (([Num_Transferencia] = @O"& _ 
                "riginal_Num_Transferencia) AND ([Medio_Pago] = @Original_Medio_Pago) AND ([Desc"& _ 
                "_Medio_Pago] = @Original_Desc_Medio_Pago) AND ([Fecha_Y_Hora_Confeccion] = @Orig"& _ 
                "inal_Fecha_Y_Hora_Confeccion) AND ([Fecha_Ejecucion] = @Original_Fecha_Ejecucio"& _ 
                "n) AND ([Nombre_Fichero] = @Original_Nombre_Fichero) AND ([Transferencia_Emitida"& _ 
                "] = @Original_Transferencia_Emitida) AND ([Fecha_Y_Hora_Emision] = @Original_Fec"& _ 
                "ha_Y_Hora_Emision) AND ([Total_Transferencia] = @Original_Total_Transferencia) A"& _ 
                "ND ([Transferencia_Generada] = @Original_Transferencia_Generada) AND ([Identific"& _ 
                "acion_Mensaje] = @Original_Identificacion_Mensaje))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Transferencia", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Num_Transferencia", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Medio_Pago", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Medio_Pago", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Desc_Medio_Pago", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desc_Medio_Pago", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Y_Hora_Confeccion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Y_Hora_Confeccion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Ejecucion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Ejecucion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Fichero", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Fichero", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Transferencia_Emitida", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Transferencia_Emitida", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Y_Hora_Emision", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Y_Hora_Emision", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_Transferencia", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Transferencia", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Transferencia_Generada", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Transferencia_Generada", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Identificacion_Mensaje", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Identificacion_Mensaje", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[Transferencias_Cabecera_SEPA] ([Num_Transferencia], [Medio_Pag"& _ 
                "o], [Desc_Medio_Pago], [Fecha_Y_Hora_Confeccion], [Fecha_Ejecucion], [Nombre_Fi"& _ 
                "chero], [Transferencia_Emitida], [Fecha_Y_Hora_Emision], [Total_Transferencia], "& _ 
                "[Transferencia_Generada], [Identificacion_Mensaje]) VALUES (@Num_Transferencia, "& _ 
                "@Medio_Pago, @Desc_Medio_Pago, @Fecha_Y_Hora_Confeccion, @Fecha_Ejecucion, @Nom"& _ 
                "bre_Fichero, @Transferencia_Emitida, @Fecha_Y_Hora_Emision, @Total_Transferencia"& _ 
                ", @Transferencia_Generada, @Identificacion_Mensaje);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Num_Transferencia, Med"& _ 
                "io_Pago, Desc_Medio_Pago, Fecha_Y_Hora_Confeccion, Fecha_Ejecucion, Nombre_Ficher"& _ 
                "o, Transferencia_Emitida, Fecha_Y_Hora_Emision, Total_Transferencia, Transferenc"& _ 
                "ia_Generada, Identificacion_Mensaje FROM Transferencias_Cabecera_SEPA WHERE (Num"& _ 
                "_Transferencia = @Num_Transferencia)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Transferencia", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Num_Transferencia", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Medio_Pago", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Medio_Pago", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Desc_Medio_Pago", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desc_Medio_Pago", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Y_Hora_Confeccion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Y_Hora_Confeccion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Ejecucion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Ejecucion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Fichero", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Fichero", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Transferencia_Emitida", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Transferencia_Emitida", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Y_Hora_Emision", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Y_Hora_Emision", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_Transferencia", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Transferencia", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Transferencia_Generada", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Transferencia_Generada", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Identificacion_Mensaje", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Identificacion_Mensaje", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[Transferencias_Cabecera_SEPA] SET [Num_Transferencia] = @Num_Trans"& _ 
                "ferencia, [Medio_Pago] = @Medio_Pago, [Desc_Medio_Pago] = @Desc_Medio_Pago, [Fe"& _ 
                "cha_Y_Hora_Confeccion] = @Fecha_Y_Hora_Confeccion, [Fecha_Ejecucion] = @Fecha_Ej"& _ 
                "ecucion, [Nombre_Fichero] = @Nombre_Fichero, [Transferencia_Emitida] = @Transfer"& _ 
                "encia_Emitida, [Fecha_Y_Hora_Emision] = @Fecha_Y_Hora_Emision, [Total_Transferen"& _ 
                "cia] = @Total_Transferencia, [Transferencia_Generada] = @Transferencia_Generada,"& _ 
                " [Identificacion_Mensaje] = @Identificacion_Mensaje WHERE (([Num_Transferencia] "& _ 
                "= @Original_Num_Transferencia) AND ([Medio_Pago] = @Original_Medio_Pago) AND ([D"& _ 
                "esc_Medio_Pago] = @Original_Desc_Medio_Pago) AND ([Fecha_Y_Hora_Confeccion] = @O"& _ 
                "riginal_Fecha_Y_Hora_Confeccion) AND ([Fecha_Ejecucion] = @Original_Fecha_Ejecuc"& _ 
                "ion) AND ([Nombre_Fichero] = @Original_Nombre_Fichero) AND ([Transferencia_Emiti"& _ 
                "da] = @Original_Transferencia_Emitida) AND ([Fecha_Y_Hora_Emision] = @Original_F"& _ 
                "echa_Y_Hora_Emision) AND ([Total_Transferencia] = @Original_Total_Transferencia)"& _ 
                " AND ([Transferencia_Generada] = @Original_Transferencia_Generada) AND ([Identif"& _ 
                "icacion_Mensaje] = @Original_Identificacion_Mensaje));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Num_Transferencia, Medio_Pa"& _ 
                "go, Desc_Medio_Pago, Fecha_Y_Hora_Confeccion, Fecha_Ejecucion, Nombre_Fichero, T"& _ 
                "ransferencia_Emitida, Fecha_Y_Hora_Emision, Total_Transferencia, Transferencia_G"& _ 
                "enerada, Identificacion_Mensaje FROM Transferencias_Cabecera_SEPA WHERE (Num_Tra"& _ 
                "nsferencia = @Num_Transferencia)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Transferencia", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Num_Transferencia", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Medio_Pago", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Medio_Pago", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Desc_Medio_Pago", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desc_Medio_Pago", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Y_Hora_Confeccion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Y_Hora_Confeccion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Ejecucion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Ejecucion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Fichero", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Fichero", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Transferencia_Emitida", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Transferencia_Emitida", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Y_Hora_Emision", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Y_Hora_Emision", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_Transferencia", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Transferencia", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Transferencia_Generada", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Transferencia_Generada", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Identificacion_Mensaje", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Identificacion_Mensaje", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Transferencia", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Num_Transferencia", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Medio_Pago", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Medio_Pago", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Desc_Medio_Pago", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desc_Medio_Pago", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Y_Hora_Confeccion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Y_Hora_Confeccion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Ejecucion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Ejecucion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Fichero", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Fichero", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Transferencia_Emitida", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Transferencia_Emitida", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Y_Hora_Emision", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Y_Hora_Emision", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_Transferencia", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Transferencia", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Transferencia_Generada", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Transferencia_Generada", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Identificacion_Mensaje", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Identificacion_Mensaje", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT Num_Transferencia, Medio_Pago, Desc_Medio_Pago, Fecha_Y_Hora_Confeccion, F"& _ 
                "echa_Ejecucion, Nombre_Fichero, Transferencia_Emitida, Fecha_Y_Hora_Emision, Tot"& _ 
                "al_Transferencia, Transferencia_Generada, Identificacion_Mensaje FROM dbo.Transf"& _ 
                "erencias_Cabecera_SEPA"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsTransferenciasSEPA.Transferencias_Cabecera_SEPADataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsTransferenciasSEPA.Transferencias_Cabecera_SEPADataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsTransferenciasSEPA.Transferencias_Cabecera_SEPADataTable = New DsTransferenciasSEPA.Transferencias_Cabecera_SEPADataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsTransferenciasSEPA.Transferencias_Cabecera_SEPADataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsTransferenciasSEPA) As Integer
            Return Me.Adapter.Update(dataSet, "Transferencias_Cabecera_SEPA")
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
        Public Overloads Overridable Function Delete(ByVal Original_Num_Transferencia As Decimal, ByVal Original_Medio_Pago As Decimal, ByVal Original_Desc_Medio_Pago As String, ByVal Original_Fecha_Y_Hora_Confeccion As Date, ByVal Original_Fecha_Ejecucion As Date, ByVal Original_Nombre_Fichero As String, ByVal Original_Transferencia_Emitida As Boolean, ByVal Original_Fecha_Y_Hora_Emision As Date, ByVal Original_Total_Transferencia As Decimal, ByVal Original_Transferencia_Generada As Boolean, ByVal Original_Identificacion_Mensaje As String) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Num_Transferencia,Decimal)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Medio_Pago,Decimal)
            If (Original_Desc_Medio_Pago Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Desc_Medio_Pago")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Desc_Medio_Pago,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Fecha_Y_Hora_Confeccion,Date)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Fecha_Ejecucion,Date)
            If (Original_Nombre_Fichero Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Fichero")
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Nombre_Fichero,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Transferencia_Emitida,Boolean)
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Fecha_Y_Hora_Emision,Date)
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Total_Transferencia,Decimal)
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Transferencia_Generada,Boolean)
            If (Original_Identificacion_Mensaje Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Identificacion_Mensaje")
            Else
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Identificacion_Mensaje,String)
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
        Public Overloads Overridable Function Insert(ByVal Num_Transferencia As Decimal, ByVal Medio_Pago As Decimal, ByVal Desc_Medio_Pago As String, ByVal Fecha_Y_Hora_Confeccion As Date, ByVal Fecha_Ejecucion As Date, ByVal Nombre_Fichero As String, ByVal Transferencia_Emitida As Boolean, ByVal Fecha_Y_Hora_Emision As Date, ByVal Total_Transferencia As Decimal, ByVal Transferencia_Generada As Boolean, ByVal Identificacion_Mensaje As String) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Num_Transferencia,Decimal)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(Medio_Pago,Decimal)
            If (Desc_Medio_Pago Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Desc_Medio_Pago")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Desc_Medio_Pago,String)
            End If
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(Fecha_Y_Hora_Confeccion,Date)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(Fecha_Ejecucion,Date)
            If (Nombre_Fichero Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Fichero")
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Nombre_Fichero,String)
            End If
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(Transferencia_Emitida,Boolean)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(Fecha_Y_Hora_Emision,Date)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(Total_Transferencia,Decimal)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(Transferencia_Generada,Boolean)
            If (Identificacion_Mensaje Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Identificacion_Mensaje")
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(Identificacion_Mensaje,String)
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
        Public Overloads Overridable Function Update(ByVal Num_Transferencia As Decimal, ByVal Medio_Pago As Decimal, ByVal Desc_Medio_Pago As String, ByVal Fecha_Y_Hora_Confeccion As Date, ByVal Fecha_Ejecucion As Date, ByVal Nombre_Fichero As String, ByVal Transferencia_Emitida As Boolean, ByVal Fecha_Y_Hora_Emision As Date, ByVal Total_Transferencia As Decimal, ByVal Transferencia_Generada As Boolean, ByVal Identificacion_Mensaje As String, ByVal Original_Num_Transferencia As Decimal, ByVal Original_Medio_Pago As Decimal, ByVal Original_Desc_Medio_Pago As String, ByVal Original_Fecha_Y_Hora_Confeccion As Date, ByVal Original_Fecha_Ejecucion As Date, ByVal Original_Nombre_Fichero As String, ByVal Original_Transferencia_Emitida As Boolean, ByVal Original_Fecha_Y_Hora_Emision As Date, ByVal Original_Total_Transferencia As Decimal, ByVal Original_Transferencia_Generada As Boolean, ByVal Original_Identificacion_Mensaje As String) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Num_Transferencia,Decimal)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Medio_Pago,Decimal)
            If (Desc_Medio_Pago Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Desc_Medio_Pago")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Desc_Medio_Pago,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Fecha_Y_Hora_Confeccion,Date)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Fecha_Ejecucion,Date)
            If (Nombre_Fichero Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Fichero")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Nombre_Fichero,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Transferencia_Emitida,Boolean)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Fecha_Y_Hora_Emision,Date)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Total_Transferencia,Decimal)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Transferencia_Generada,Boolean)
            If (Identificacion_Mensaje Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Identificacion_Mensaje")
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Identificacion_Mensaje,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Original_Num_Transferencia,Decimal)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Original_Medio_Pago,Decimal)
            If (Original_Desc_Medio_Pago Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Desc_Medio_Pago")
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Original_Desc_Medio_Pago,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_Fecha_Y_Hora_Confeccion,Date)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_Fecha_Ejecucion,Date)
            If (Original_Nombre_Fichero Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Fichero")
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_Nombre_Fichero,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_Transferencia_Emitida,Boolean)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_Fecha_Y_Hora_Emision,Date)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_Total_Transferencia,Decimal)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_Transferencia_Generada,Boolean)
            If (Original_Identificacion_Mensaje Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Identificacion_Mensaje")
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_Identificacion_Mensaje,String)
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
        Public Overloads Overridable Function Update(ByVal Medio_Pago As Decimal, ByVal Desc_Medio_Pago As String, ByVal Fecha_Y_Hora_Confeccion As Date, ByVal Fecha_Ejecucion As Date, ByVal Nombre_Fichero As String, ByVal Transferencia_Emitida As Boolean, ByVal Fecha_Y_Hora_Emision As Date, ByVal Total_Transferencia As Decimal, ByVal Transferencia_Generada As Boolean, ByVal Identificacion_Mensaje As String, ByVal Original_Num_Transferencia As Decimal, ByVal Original_Medio_Pago As Decimal, ByVal Original_Desc_Medio_Pago As String, ByVal Original_Fecha_Y_Hora_Confeccion As Date, ByVal Original_Fecha_Ejecucion As Date, ByVal Original_Nombre_Fichero As String, ByVal Original_Transferencia_Emitida As Boolean, ByVal Original_Fecha_Y_Hora_Emision As Date, ByVal Original_Total_Transferencia As Decimal, ByVal Original_Transferencia_Generada As Boolean, ByVal Original_Identificacion_Mensaje As String) As Integer
            Return Me.Update(Original_Num_Transferencia, Medio_Pago, Desc_Medio_Pago, Fecha_Y_Hora_Confeccion, Fecha_Ejecucion, Nombre_Fichero, Transferencia_Emitida, Fecha_Y_Hora_Emision, Total_Transferencia, Transferencia_Generada, Identificacion_Mensaje, Original_Num_Transferencia, Original_Medio_Pago, Original_Desc_Medio_Pago, Original_Fecha_Y_Hora_Confeccion, Original_Fecha_Ejecucion, Original_Nombre_Fichero, Original_Transferencia_Emitida, Original_Fecha_Y_Hora_Emision, Original_Total_Transferencia, Original_Transferencia_Generada, Original_Identificacion_Mensaje)
        End Function
    End Class
    
End Namespace
