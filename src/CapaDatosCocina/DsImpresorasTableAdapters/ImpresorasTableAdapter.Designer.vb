Namespace DsImpresorasTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class ImpresorasTableAdapter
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
            tableMapping.DataSetTable = "Impresoras"
            tableMapping.ColumnMappings.Add("Codigo", "Codigo")
            tableMapping.ColumnMappings.Add("Nombre", "Nombre")
            tableMapping.ColumnMappings.Add("Asignacion", "Asignacion")
            tableMapping.ColumnMappings.Add("Ancho_Expandido", "Ancho_Expandido")
            tableMapping.ColumnMappings.Add("Ancho_Caracteres", "Ancho_Caracteres")
            tableMapping.ColumnMappings.Add("Usar_Caracteres_Control", "Usar_Caracteres_Control")
            tableMapping.ColumnMappings.Add("Caracteres_Display", "Caracteres_Display")
            tableMapping.ColumnMappings.Add("Secuencia_Inicio1", "Secuencia_Inicio1")
            tableMapping.ColumnMappings.Add("Secuencia_Inicio2", "Secuencia_Inicio2")
            tableMapping.ColumnMappings.Add("Activar_Letra_Alta", "Activar_Letra_Alta")
            tableMapping.ColumnMappings.Add("Cancelar_Letra_Alta", "Cancelar_Letra_Alta")
            tableMapping.ColumnMappings.Add("Activar_Expandida", "Activar_Expandida")
            tableMapping.ColumnMappings.Add("Cancelar_Expandida", "Cancelar_Expandida")
            tableMapping.ColumnMappings.Add("Activar_Color_Rojo", "Activar_Color_Rojo")
            tableMapping.ColumnMappings.Add("Cancelar_Color_Rojo", "Cancelar_Color_Rojo")
            tableMapping.ColumnMappings.Add("Activar_SlipPrinter", "Activar_SlipPrinter")
            tableMapping.ColumnMappings.Add("Cancelar_SlipPrinter", "Cancelar_SlipPrinter")
            tableMapping.ColumnMappings.Add("Liberacion_Papel", "Liberacion_Papel")
            tableMapping.ColumnMappings.Add("Impresion_Logo", "Impresion_Logo")
            tableMapping.ColumnMappings.Add("Esp_Cinta_Control", "Esp_Cinta_Control")
            tableMapping.ColumnMappings.Add("Apertura_Cajon", "Apertura_Cajon")
            tableMapping.ColumnMappings.Add("Inicializar_Impresora", "Inicializar_Impresora")
            tableMapping.ColumnMappings.Add("Activar_Display", "Activar_Display")
            tableMapping.ColumnMappings.Add("Cancelar_Display", "Cancelar_Display")
            tableMapping.ColumnMappings.Add("Borrar_Display", "Borrar_Display")
            tableMapping.ColumnMappings.Add("Corte_Papel", "Corte_Papel")
            tableMapping.ColumnMappings.Add("Tipo_Letra_Inicial", "Tipo_Letra_Inicial")
            tableMapping.ColumnMappings.Add("Activar_Papel", "Activar_Papel")
            tableMapping.ColumnMappings.Add("Salto_Lineas", "Salto_Lineas")
            tableMapping.ColumnMappings.Add("Expulsion_Papel_Slip", "Expulsion_Papel_Slip")
            tableMapping.ColumnMappings.Add("Lineas_Salto_Final", "Lineas_Salto_Final")
            tableMapping.ColumnMappings.Add("Activar_Negrita", "Activar_Negrita")
            tableMapping.ColumnMappings.Add("Cancelar_Negrita", "Cancelar_Negrita")
            tableMapping.ColumnMappings.Add("PFN_Tipo", "PFN_Tipo")
            tableMapping.ColumnMappings.Add("PFN_Identificador", "PFN_Identificador")
            tableMapping.ColumnMappings.Add("Codigo_pagina_caracteres", "Codigo_pagina_caracteres")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[Impresoras] WHERE (([Codigo] = @Original_Codigo) AND ([Nombre"& _ 
                "] = @Original_Nombre) AND ([Asignacion] = @Original_Asignacion) AND ([Ancho_Exp"& _ 
                "andido] = @Original_Ancho_Expandido) AND ([Ancho_Caracteres] = @Original_Ancho_C"& _ 
                "aracteres) AND ([Usar_Caracteres_Control] = @Original_Usar_Caracteres_Control) A"& _ 
                "ND ([Caracteres_Display] = @Original_Caracteres_Display) AND ([Secuencia_Inicio1"& _ 
                "] = @Original_Secuencia_Inicio1) AND ([Secuencia_Inicio2] = @Original_Secuencia_"& _ 
                "Inicio2) AND ([Activar_Letra_Alta] = @Original_Activar_Letra_Alta) AND ([Cancela"& _ 
                "r_Letra_Alta] = @Original_Cancelar_Letra_Alta) AND ([Activar_Expandida] = @Origin"& _ 
                "al_Activar_Expandida) AND ([Cancelar_Expandida] = @Original_Cancelar_Expandida) A"& _ 
                "ND ([Activar_Color_Rojo] = @Original_Activar_Color_Rojo) AND ([Cancelar_Color_Ro"& _ 
                "jo] = @Original_Cancelar_Color_Rojo) AND ([Activar_SlipPrinter] = @Original_Activ"& _ 
                "ar_SlipPrinter) AND ([Cancelar_SlipPrinter] = @Original_Cancelar_SlipPrinter) AND"& _ 
                " ([Liberacion_Papel] = @Original_Liberacion_Papel) AND ([Impresion_Logo] = @Origi"& _ 
                "nal_Impresion_Logo) AND ([Esp_Cinta_Control] = @Original_Esp_Cinta_Control) AND "& _ 
                "([Apertura_Cajon] = @Original_Apertura_Cajon) AND ([Inicializar_Impresora] = @Ori"& _ 
                "ginal_Inicializar_Impresora) AND ([Activar_Display] = @Original_Activar_Display)"& _ 
                " AND ([Cancelar_Display] = @Original_Cancelar_Display) AND ([Borrar_Display] = @O"& _ 
                "riginal_Borrar_Display) AND ([Corte_Papel] = @Original_Corte_Papel) AND ([Tipo_Le"& _ 
                "tra_Inicial] = @Original_Tipo_Letra_Inicial) AND ([Activar_Papel] = @Original_Act"& _ 
                "ivar_Papel) AND ([Salto_Lineas] = @Original_Salto_Lineas) AND ([Expulsion_Papel_"& _ 
                "Slip] = @Original_Expulsion_Papel_Slip) AND ([Lineas_Salto_Final] = @Original_Lin"& _ 
                "eas_Salto_Final) AND ([Activar_Negrita] = @Original_Activar_Negrita) AND ([Cancel"& _ 
                "ar_Negrita] = @Original_Cancelar_Negrita) AND ([PFN_Tipo] = @Original_PFN_Tipo) A"& _ 
                "ND ([PFN_Identificador] = @Original_PFN_Identificador) AND ([Codigo_pagina_carac"& _ 
                "teres] = @Original_Codigo_pagina_caracteres))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Codigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Asignacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Asignacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ancho_Expandido", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Ancho_Expandido", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ancho_Caracteres", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Ancho_Caracteres", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Usar_Caracteres_Control", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Usar_Caracteres_Control", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Caracteres_Display", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Caracteres_Display", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Secuencia_Inicio1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Secuencia_Inicio1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Secuencia_Inicio2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Secuencia_Inicio2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Activar_Letra_Alta", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Letra_Alta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cancelar_Letra_Alta", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cancelar_Letra_Alta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Activar_Expandida", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Expandida", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cancelar_Expandida", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cancelar_Expandida", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Activar_Color_Rojo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Color_Rojo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cancelar_Color_Rojo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cancelar_Color_Rojo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Activar_SlipPrinter", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_SlipPrinter", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cancelar_SlipPrinter", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cancelar_SlipPrinter", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Liberacion_Papel", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Liberacion_Papel", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Impresion_Logo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Impresion_Logo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Esp_Cinta_Control", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Esp_Cinta_Control", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Apertura_Cajon", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Apertura_Cajon", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Inicializar_Impresora", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Inicializar_Impresora", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Activar_Display", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Display", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cancelar_Display", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cancelar_Display", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Borrar_Display", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Borrar_Display", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Corte_Papel", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Corte_Papel", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Letra_Inicial", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Letra_Inicial", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Activar_Papel", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Papel", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Salto_Lineas", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Salto_Lineas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Expulsion_Papel_Slip", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Expulsion_Papel_Slip", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Lineas_Salto_Final", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Lineas_Salto_Final", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Activar_Negrita", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Negrita", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cancelar_Negrita", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cancelar_Negrita", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PFN_Tipo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PFN_Tipo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PFN_Identificador", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PFN_Identificador", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_pagina_caracteres", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo_pagina_caracteres", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[Impresoras] ([Codigo], [Nombre], [Asignacion], [Ancho_Expandid"& _ 
                "o], [Ancho_Caracteres], [Usar_Caracteres_Control], [Caracteres_Display], [Secuen"& _ 
                "cia_Inicio1], [Secuencia_Inicio2], [Activar_Letra_Alta], [Cancelar_Letra_Alta], "& _ 
                "[Activar_Expandida], [Cancelar_Expandida], [Activar_Color_Rojo], [Cancelar_Color"& _ 
                "_Rojo], [Activar_SlipPrinter], [Cancelar_SlipPrinter], [Liberacion_Papel], [Impr"& _ 
                "esion_Logo], [Esp_Cinta_Control], [Apertura_Cajon], [Inicializar_Impresora], [Ac"& _ 
                "tivar_Display], [Cancelar_Display], [Borrar_Display], [Corte_Papel], [Tipo_Letra"& _ 
                "_Inicial], [Activar_Papel], [Salto_Lineas], [Expulsion_Papel_Slip], [Lineas_Salt"& _ 
                "o_Final], [Activar_Negrita], [Cancelar_Negrita], [PFN_Tipo], [PFN_Identificador]"& _ 
                ", [Codigo_pagina_caracteres]) VALUES (@Codigo, @Nombre, @Asignacion, @Ancho_Expa"& _ 
                "ndido, @Ancho_Caracteres, @Usar_Caracteres_Control, @Caracteres_Display, @Secuen"& _ 
                "cia_Inicio1, @Secuencia_Inicio2, @Activar_Letra_Alta, @Cancelar_Letra_Alta, @Act"& _ 
                "ivar_Expandida, @Cancelar_Expandida, @Activar_Color_Rojo, @Cancelar_Color_Rojo, "& _ 
                "@Activar_SlipPrinter, @Cancelar_SlipPrinter, @Liberacion_Papel, @Impresion_Logo,"& _ 
                " @Esp_Cinta_Control, @Apertura_Cajon, @Inicializar_Impresora, @Activar_Display, "& _ 
                "@Cancelar_Display, @Borrar_Display, @Corte_Papel, @Tipo_Letra_Inicial, @Activar_"& _ 
                "Papel, @Salto_Lineas, @Expulsion_Papel_Slip, @Lineas_Salto_Final, @Activar_Negri"& _ 
                "ta, @Cancelar_Negrita, @PFN_Tipo, @PFN_Identificador, @Codigo_pagina_caracteres)"& _ 
                ";"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Codigo, Nombre, Asignacion, Ancho_Expandid"& _ 
                "o, Ancho_Caracteres, Usar_Caracteres_Control, Caracteres_Display, Secuencia_Inic"& _ 
                "io1, Secuencia_Inicio"& _ 
                "2, Activar_Letra_Alta, Cancelar_Letra_Alta, Activar_Expandida, Cancelar_Expandid"& _ 
                "a, Activar_Color_Rojo, Cancelar_Color_Rojo, Activar_SlipPrinter, Cancelar_SlipPr"& _ 
                "inter, Liberacion_Papel, Impresion_Logo, Esp_Cinta_Control, Apertura_Cajon, Inic"& _ 
                "ializar_Impresora, Activar_Display, Cancelar_"& _ 
                "Display, Borrar_Display, Corte_Papel, Tipo_Letra_Inicial, Activar_Papel, Salto_L"& _ 
                "ineas, Expulsion_Papel_Slip, Lineas_Salto_Final, Activar_Negrita, Cancelar_Negrit"& _ 
                "a, PFN_Tipo, PFN_Identificador, Codigo_pagina_caracteres FROM Impresoras WHERE (C"& _ 
                "odigo = @Codigo)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Asignacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Asignacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ancho_Expandido", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Ancho_Expandido", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ancho_Caracteres", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Ancho_Caracteres", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Usar_Caracteres_Control", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Usar_Caracteres_Control", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Caracteres_Display", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Caracteres_Display", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Secuencia_Inicio1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Secuencia_Inicio1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Secuencia_Inicio2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Secuencia_Inicio2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Activar_Letra_Alta", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Letra_Alta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cancelar_Letra_Alta", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cancelar_Letra_Alta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Activar_Expandida", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Expandida", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cancelar_Expandida", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cancelar_Expandida", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Activar_Color_Rojo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Color_Rojo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cancelar_Color_Rojo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cancelar_Color_Rojo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Activar_SlipPrinter", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_SlipPrinter", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cancelar_SlipPrinter", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cancelar_SlipPrinter", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Liberacion_Papel", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Liberacion_Papel", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Impresion_Logo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Impresion_Logo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Esp_Cinta_Control", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Esp_Cinta_Control", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Apertura_Cajon", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Apertura_Cajon", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Inicializar_Impresora", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Inicializar_Impresora", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Activar_Display", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Display", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cancelar_Display", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cancelar_Display", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Borrar_Display", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Borrar_Display", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Corte_Papel", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Corte_Papel", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Letra_Inicial", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Letra_Inicial", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Activar_Papel", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Papel", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Salto_Lineas", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Salto_Lineas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Expulsion_Papel_Slip", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Expulsion_Papel_Slip", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Lineas_Salto_Final", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Lineas_Salto_Final", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Activar_Negrita", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Negrita", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cancelar_Negrita", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cancelar_Negrita", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PFN_Tipo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PFN_Tipo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PFN_Identificador", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PFN_Identificador", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_pagina_caracteres", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo_pagina_caracteres", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[Impresoras] SET [Codigo] = @Codigo, [Nombre] = @Nombre, [Asignacion"& _ 
                "] = @Asignacion, [Ancho_Expandido] = @Ancho_Expandido, [Ancho_Caracteres] = @Anc"& _ 
                "ho_Caracteres, [Usar_Caracteres_Control] = @Usar_Caracteres_Control, [Caracteres"& _ 
                "_Display] = @Caracteres_Display, [Secuencia_Inicio1] = @Secuencia_Inicio1, [Secu"& _ 
                "encia_Inicio2] = @Secuencia_Inicio2, [Activar_Letra_Alta] = @Activar_Letra_Alta,"& _ 
                " [Cancelar_Letra_Alta] = @Cancelar_Letra_Alta, [Activar_Expandida] = @Activar_Ex"& _ 
                "pandida, [Cancelar_Expandida] = @Cancelar_Expandida, [Activar_Color_Rojo] = @Act"& _ 
                "ivar_Color_Rojo, [Cancelar_Color_Rojo] = @Cancelar_Color_Rojo, [Activar_SlipPrin"& _ 
                "ter] = @Activar_SlipPrinter, [Cancelar_SlipPrinter] = @Cancelar_SlipPrinter, [Lib"& _ 
                "eracion_Papel] = @Liberacion_Papel, [Impresion_Logo] = @Impresion_Logo, [Esp_Cint"& _ 
                "a_Control] = @Esp_Cinta_Control, [Apertura_Cajon] = @Apertura_Cajon, [Inicializar"& _ 
                "_Impresora] = @Inicializar_Impresora, [Activar_Display] = @Activar_Display, [Canc"& _ 
                "elar_Display"& _ 
                "] = @Cancelar_Display, [Borrar_Display] = @Borrar_Display, [Corte_Papel] = @Corte"& _ 
                "_Papel, [Tipo_Letra_Inicial] = @Tipo_Letra_Inicial, [Activar_Papel] = @Activar_Pa"& _ 
                "pel, [Salto_Lineas] = @Salto_Lineas, [Expulsion_Papel_Slip] = @Expulsion_Papel_Sl"& _ 
                "ip, [Lineas_Salto_Final] = @Lineas_Salto_Final, [Activar_Negrita] = @Activar_Negr"& _ 
                "ita, [Cancelar_Negrita] = @Cancelar_Negrita, [PFN_Tipo] = @PFN_Tipo, [PFN_Identif"& _ 
                "icador] = @PFN_Identificador, [Codigo_pagina_caracteres] = @Codigo_pagina_caracte"& _ 
                "res WHERE (([Codigo] = @Original_Codigo) AND ([Nombre] = @Original_Nombre) AND ("& _ 
                "[Asignacion] = @Original_Asignacion) AND ([Ancho_Expandido] = @Original_Ancho_Exp"& _ 
                "andido) AND ([Ancho_Caracteres] = @Original_Ancho_Caracteres) AND ([Usar_Caracter"& _ 
                "es_Control] = @Original_Usar_Caracteres_Control) AND ([Caracteres_Display] = @Ori"& _ 
                "ginal_Caracteres_Display) AND ([Secuencia_Inicio1] = @Original_Secuencia_Inicio1)"& _ 
                " AND ([Secuencia_Inicio2] = @Original_Secuencia_Inicio2) AND ([Activar_Letra_Alta"& _ 
                "] = @Original_Activar_Letra_Alta) AND ([Cancelar_Letra_Alta] = @Original_Cancelar"& _ 
                "_Letra_Alta) AND ([Activar_Expandida] = @Original_Activar_Expandida) AND ([Cancel"& _ 
                "ar_Expandida] = @Original_Cancelar_Expandida) AND ([Activar_Color_Rojo] = @Origin"& _ 
                "al_Activar_Color_Rojo) AND ([Cancelar_Color_Rojo] = @Original_Cancelar_Color_Rojo"& _ 
                ") AND ([Activar_SlipPrinter] = @Original_Activar_SlipPrinter) AND ([Cancelar_Slip"& _ 
                "Printer] = @Original_Cancelar_SlipPrinter) AND ([Liberacion_Papel] = @Original_Li"& _ 
                "beracion_Papel) AND ([Impresion_Logo] = @Original_Impresion_Logo) AND ([Esp_Cinta"& _ 
                "_Control] = @Original_Esp_Cinta_Control) AND ([Apertura_Cajon] = @Original_Apertu"& _ 
                "ra_Cajon) AND ([Inicializar_Impresora] = @Original_Inicializar_Impresora) AND ([A"& _ 
                "ctivar_Display] = @Original_Activar_Display) AND ([Cancelar_Display] = @Original_"& _ 
                "Cancelar_Display) AND ([Borrar_Display] = @Original_Borrar_Display) AND ([Corte_P"& _ 
                "apel] = @Original_Corte_Papel) AND ([Tipo_Letra_Inicial] = @Original_Tipo_Letra_I"& _ 
                "nicial) AND ([Activar_Papel] = @Original_Activar_Papel) AND ([Salto_Lineas] = @Or"& _ 
                "iginal_Salto_Lineas) AND ([Expulsion_Papel_Slip] = @Original_Expulsion_Papel_Slip"& _ 
                ") AND ([Lineas_Salto_Final] = @Original_Lineas_Salto_Final) AND ([Activar_Negrita"& _ 
                "] = @Original_Activar_Negrita) AND ([Cancelar_Negrita] = @Original_Cancelar_Negri"& _ 
                "ta) AND ([PFN_Tipo] = @Original_PFN_Tipo) AND ([PFN_Identificador] = @Original_PF"& _ 
                "N_Identificador) AND ([Codigo_pagina_caracteres] = @Original_Codigo_pagina_caract"& _ 
                "eres));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Codigo, Nombre, Asignacion, Ancho_Expandid"& _ 
                "o, Ancho_Caracteres, Usar_Caracteres_Control, Caracteres_Display, Secuencia_Inic"& _ 
                "io1, Secuencia_Inicio"& _ 
                "2, Activar_Letra_Alta, Cancelar_Letra_Alta, Activar_Expandida, Cancelar_Expandid"& _ 
                "a, Activar_Color_Rojo, Cancelar_Color_Rojo, Activar_SlipPrinter, Cancelar_SlipPr"& _ 
                "inter, Liberacion_Papel, Impresion_Logo, Esp_Cinta_Control, Apertura_Cajon, Inic"& _ 
                "ializar_Impresora, Activar_Display, Cancelar_"& _ 
                "Display, Borrar_Display, Corte_Papel, Tipo_Letra_Inicial, Activar_Papel, Salto_L"& _ 
                "ineas, Expulsion_Papel_Slip, Lineas_Salto_Final, Activar_Negrita, Cancelar_Negrit"& _ 
                "a, PFN_Tipo, PFN_Identificador, Codigo_pagina_caracteres FROM Impresoras WHERE (C"& _ 
                "odigo = @Codigo)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Asignacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Asignacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ancho_Expandido", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Ancho_Expandido", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ancho_Caracteres", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Ancho_Caracteres", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Usar_Caracteres_Control", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Usar_Caracteres_Control", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Caracteres_Display", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Caracteres_Display", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Secuencia_Inicio1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Secuencia_Inicio1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Secuencia_Inicio2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Secuencia_Inicio2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Activar_Letra_Alta", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Letra_Alta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cancelar_Letra_Alta", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cancelar_Letra_Alta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Activar_Expandida", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Expandida", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cancelar_Expandida", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cancelar_Expandida", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Activar_Color_Rojo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Color_Rojo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cancelar_Color_Rojo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cancelar_Color_Rojo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Activar_SlipPrinter", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_SlipPrinter", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cancelar_SlipPrinter", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cancelar_SlipPrinter", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Liberacion_Papel", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Liberacion_Papel", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Impresion_Logo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Impresion_Logo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Esp_Cinta_Control", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Esp_Cinta_Control", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Apertura_Cajon", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Apertura_Cajon", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Inicializar_Impresora", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Inicializar_Impresora", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Activar_Display", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Display", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cancelar_Display", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cancelar_Display", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Borrar_Display", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Borrar_Display", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Corte_Papel", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Corte_Papel", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Letra_Inicial", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Letra_Inicial", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Activar_Papel", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Papel", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Salto_Lineas", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Salto_Lineas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Expulsion_Papel_Slip", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Expulsion_Papel_Slip", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Lineas_Salto_Final", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Lineas_Salto_Final", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Activar_Negrita", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Negrita", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cancelar_Negrita", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cancelar_Negrita", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PFN_Tipo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PFN_Tipo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PFN_Identificador", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PFN_Identificador", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_pagina_caracteres", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo_pagina_caracteres", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Codigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Asignacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Asignacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ancho_Expandido", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Ancho_Expandido", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ancho_Caracteres", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Ancho_Caracteres", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Usar_Caracteres_Control", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Usar_Caracteres_Control", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Caracteres_Display", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Caracteres_Display", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Secuencia_Inicio1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Secuencia_Inicio1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Secuencia_Inicio2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Secuencia_Inicio2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Activar_Letra_Alta", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Letra_Alta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cancelar_Letra_Alta", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cancelar_Letra_Alta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Activar_Expandida", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Expandida", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cancelar_Expandida", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cancelar_Expandida", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Activar_Color_Rojo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Color_Rojo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cancelar_Color_Rojo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cancelar_Color_Rojo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Activar_SlipPrinter", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_SlipPrinter", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cancelar_SlipPrinter", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cancelar_SlipPrinter", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Liberacion_Papel", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Liberacion_Papel", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Impresion_Logo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Impresion_Logo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Esp_Cinta_Control", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Esp_Cinta_Control", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Apertura_Cajon", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Apertura_Cajon", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Inicializar_Impresora", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Inicializar_Impresora", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Activar_Display", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Display", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cancelar_Display", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cancelar_Display", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Borrar_Display", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Borrar_Display", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Corte_Papel", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Corte_Papel", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Letra_Inicial", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Letra_Inicial", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Activar_Papel", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Papel", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Salto_Lineas", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Salto_Lineas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Expulsion_Papel_Slip", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Expulsion_Papel_Slip", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Lineas_Salto_Final", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Lineas_Salto_Final", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Activar_Negrita", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Negrita", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cancelar_Negrita", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cancelar_Negrita", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PFN_Tipo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PFN_Tipo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PFN_Identificador", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PFN_Identificador", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_pagina_caracteres", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo_pagina_caracteres", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.CocinaConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT Codigo, Nombre, Asignacion, Ancho_Expandido, Ancho_Caracteres, Usar_Caract"& _ 
                "eres_Control, Caracteres_Display, Secuencia_Inicio1, Secuencia_Inicio2, Activar_"& _ 
                "Letra_Alta, Cancelar_Letra_Alta, Activar_Expandida, Cancelar_Expandida, Activar_"& _ 
                "Color_Rojo, Cancelar_Color_Rojo, Activar_SlipPrinter, Cancelar_SlipPrinter, Libe"& _ 
                "racion_Papel, Impresion_Logo, Esp_Cinta_Control, Apertura_Cajon, Inicializar_Impr"& _ 
                "esora, Activar_Display, Cancelar_Display, Borrar_Display, Corte_Papel, Tipo_Letr"& _ 
                "a_Inicial, Activar_Papel, Salto_Lineas, Expulsion_Papel_Slip, Lineas_Salto_Final,"& _ 
                " Activar_Negrita, Cancelar_Negrita, PFN_Tipo, PFN_Identificador, Codigo_pagina_ca"& _ 
                "racteres FROM dbo.Impresoras"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsImpresoras.ImpresorasDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsImpresoras.ImpresorasDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsImpresoras.ImpresorasDataTable = New DsImpresoras.ImpresorasDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsImpresoras.ImpresorasDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsImpresoras) As Integer
            Return Me.Adapter.Update(dataSet, "Impresoras")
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
                    ByVal Original_Codigo As Decimal,  _
                    ByVal Original_Nombre As String,  _
                    ByVal Original_Asignacion As String,  _
                    ByVal Original_Ancho_Expandido As Decimal,  _
                    ByVal Original_Ancho_Caracteres As Decimal,  _
                    ByVal Original_Usar_Caracteres_Control As Boolean,  _
                    ByVal Original_Caracteres_Display As Decimal,  _
                    ByVal Original_Secuencia_Inicio1 As String,  _
                    ByVal Original_Secuencia_Inicio2 As String,  _
                    ByVal Original_Activar_Letra_Alta As String,  _
                    ByVal Original_Cancelar_Letra_Alta As String,  _
                    ByVal Original_Activar_Expandida As String,  _
                    ByVal Original_Cancelar_Expandida As String,  _
                    ByVal Original_Activar_Color_Rojo As String,  _
                    ByVal Original_Cancelar_Color_Rojo As String,  _
                    ByVal Original_Activar_SlipPrinter As String,  _
                    ByVal Original_Cancelar_SlipPrinter As String,  _
                    ByVal Original_Liberacion_Papel As String,  _
                    ByVal Original_Impresion_Logo As String,  _
                    ByVal Original_Esp_Cinta_Control As String,  _
                    ByVal Original_Apertura_Cajon As String,  _
                    ByVal Original_Inicializar_Impresora As String,  _
                    ByVal Original_Activar_Display As String,  _
                    ByVal Original_Cancelar_Display As String,  _
                    ByVal Original_Borrar_Display As String,  _
                    ByVal Original_Corte_Papel As String,  _
                    ByVal Original_Tipo_Letra_Inicial As String,  _
                    ByVal Original_Activar_Papel As String,  _
                    ByVal Original_Salto_Lineas As String,  _
                    ByVal Original_Expulsion_Papel_Slip As String,  _
                    ByVal Original_Lineas_Salto_Final As String,  _
                    ByVal Original_Activar_Negrita As String,  _
                    ByVal Original_Cancelar_Negrita As String,  _
                    ByVal Original_PFN_Tipo As Integer,  _
                    ByVal Original_PFN_Identificador As String,  _
                    ByVal Original_Codigo_pagina_caracteres As Decimal) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Codigo,Decimal)
            If (Original_Nombre Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Nombre,String)
            End If
            If (Original_Asignacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Asignacion")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Asignacion,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Ancho_Expandido,Decimal)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Ancho_Caracteres,Decimal)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Usar_Caracteres_Control,Boolean)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Caracteres_Display,Decimal)
            If (Original_Secuencia_Inicio1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Secuencia_Inicio1")
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Secuencia_Inicio1,String)
            End If
            If (Original_Secuencia_Inicio2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Secuencia_Inicio2")
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Secuencia_Inicio2,String)
            End If
            If (Original_Activar_Letra_Alta Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Activar_Letra_Alta")
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Activar_Letra_Alta,String)
            End If
            If (Original_Cancelar_Letra_Alta Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Cancelar_Letra_Alta")
            Else
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Cancelar_Letra_Alta,String)
            End If
            If (Original_Activar_Expandida Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Activar_Expandida")
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_Activar_Expandida,String)
            End If
            If (Original_Cancelar_Expandida Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Cancelar_Expandida")
            Else
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Cancelar_Expandida,String)
            End If
            If (Original_Activar_Color_Rojo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Activar_Color_Rojo")
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_Activar_Color_Rojo,String)
            End If
            If (Original_Cancelar_Color_Rojo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Cancelar_Color_Rojo")
            Else
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_Cancelar_Color_Rojo,String)
            End If
            If (Original_Activar_SlipPrinter Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Activar_SlipPrinter")
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_Activar_SlipPrinter,String)
            End If
            If (Original_Cancelar_SlipPrinter Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Cancelar_SlipPrinter")
            Else
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_Cancelar_SlipPrinter,String)
            End If
            If (Original_Liberacion_Papel Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Liberacion_Papel")
            Else
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_Liberacion_Papel,String)
            End If
            If (Original_Impresion_Logo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Impresion_Logo")
            Else
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_Impresion_Logo,String)
            End If
            If (Original_Esp_Cinta_Control Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Esp_Cinta_Control")
            Else
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_Esp_Cinta_Control,String)
            End If
            If (Original_Apertura_Cajon Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Apertura_Cajon")
            Else
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_Apertura_Cajon,String)
            End If
            If (Original_Inicializar_Impresora Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Inicializar_Impresora")
            Else
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_Inicializar_Impresora,String)
            End If
            If (Original_Activar_Display Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Activar_Display")
            Else
                Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_Activar_Display,String)
            End If
            If (Original_Cancelar_Display Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Cancelar_Display")
            Else
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Original_Cancelar_Display,String)
            End If
            If (Original_Borrar_Display Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Borrar_Display")
            Else
                Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_Borrar_Display,String)
            End If
            If (Original_Corte_Papel Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Corte_Papel")
            Else
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(Original_Corte_Papel,String)
            End If
            If (Original_Tipo_Letra_Inicial Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Tipo_Letra_Inicial")
            Else
                Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_Tipo_Letra_Inicial,String)
            End If
            If (Original_Activar_Papel Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Activar_Papel")
            Else
                Me.Adapter.DeleteCommand.Parameters(27).Value = CType(Original_Activar_Papel,String)
            End If
            If (Original_Salto_Lineas Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Salto_Lineas")
            Else
                Me.Adapter.DeleteCommand.Parameters(28).Value = CType(Original_Salto_Lineas,String)
            End If
            If (Original_Expulsion_Papel_Slip Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Expulsion_Papel_Slip")
            Else
                Me.Adapter.DeleteCommand.Parameters(29).Value = CType(Original_Expulsion_Papel_Slip,String)
            End If
            If (Original_Lineas_Salto_Final Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Lineas_Salto_Final")
            Else
                Me.Adapter.DeleteCommand.Parameters(30).Value = CType(Original_Lineas_Salto_Final,String)
            End If
            If (Original_Activar_Negrita Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Activar_Negrita")
            Else
                Me.Adapter.DeleteCommand.Parameters(31).Value = CType(Original_Activar_Negrita,String)
            End If
            If (Original_Cancelar_Negrita Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Cancelar_Negrita")
            Else
                Me.Adapter.DeleteCommand.Parameters(32).Value = CType(Original_Cancelar_Negrita,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(33).Value = CType(Original_PFN_Tipo,Integer)
            If (Original_PFN_Identificador Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PFN_Identificador")
            Else
                Me.Adapter.DeleteCommand.Parameters(34).Value = CType(Original_PFN_Identificador,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(35).Value = CType(Original_Codigo_pagina_caracteres,Decimal)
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
                    ByVal Codigo As Decimal,  _
                    ByVal Nombre As String,  _
                    ByVal Asignacion As String,  _
                    ByVal Ancho_Expandido As Decimal,  _
                    ByVal Ancho_Caracteres As Decimal,  _
                    ByVal Usar_Caracteres_Control As Boolean,  _
                    ByVal Caracteres_Display As Decimal,  _
                    ByVal Secuencia_Inicio1 As String,  _
                    ByVal Secuencia_Inicio2 As String,  _
                    ByVal Activar_Letra_Alta As String,  _
                    ByVal Cancelar_Letra_Alta As String,  _
                    ByVal Activar_Expandida As String,  _
                    ByVal Cancelar_Expandida As String,  _
                    ByVal Activar_Color_Rojo As String,  _
                    ByVal Cancelar_Color_Rojo As String,  _
                    ByVal Activar_SlipPrinter As String,  _
                    ByVal Cancelar_SlipPrinter As String,  _
                    ByVal Liberacion_Papel As String,  _
                    ByVal Impresion_Logo As String,  _
                    ByVal Esp_Cinta_Control As String,  _
                    ByVal Apertura_Cajon As String,  _
                    ByVal Inicializar_Impresora As String,  _
                    ByVal Activar_Display As String,  _
                    ByVal Cancelar_Display As String,  _
                    ByVal Borrar_Display As String,  _
                    ByVal Corte_Papel As String,  _
                    ByVal Tipo_Letra_Inicial As String,  _
                    ByVal Activar_Papel As String,  _
                    ByVal Salto_Lineas As String,  _
                    ByVal Expulsion_Papel_Slip As String,  _
                    ByVal Lineas_Salto_Final As String,  _
                    ByVal Activar_Negrita As String,  _
                    ByVal Cancelar_Negrita As String,  _
                    ByVal PFN_Tipo As Integer,  _
                    ByVal PFN_Identificador As String,  _
                    ByVal Codigo_pagina_caracteres As Decimal) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Codigo,Decimal)
            If (Nombre Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Nombre,String)
            End If
            If (Asignacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Asignacion")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Asignacion,String)
            End If
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(Ancho_Expandido,Decimal)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(Ancho_Caracteres,Decimal)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(Usar_Caracteres_Control,Boolean)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(Caracteres_Display,Decimal)
            If (Secuencia_Inicio1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Secuencia_Inicio1")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(Secuencia_Inicio1,String)
            End If
            If (Secuencia_Inicio2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Secuencia_Inicio2")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(Secuencia_Inicio2,String)
            End If
            If (Activar_Letra_Alta Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Activar_Letra_Alta")
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(Activar_Letra_Alta,String)
            End If
            If (Cancelar_Letra_Alta Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Cancelar_Letra_Alta")
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(Cancelar_Letra_Alta,String)
            End If
            If (Activar_Expandida Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Activar_Expandida")
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(Activar_Expandida,String)
            End If
            If (Cancelar_Expandida Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Cancelar_Expandida")
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(Cancelar_Expandida,String)
            End If
            If (Activar_Color_Rojo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Activar_Color_Rojo")
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(Activar_Color_Rojo,String)
            End If
            If (Cancelar_Color_Rojo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Cancelar_Color_Rojo")
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(Cancelar_Color_Rojo,String)
            End If
            If (Activar_SlipPrinter Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Activar_SlipPrinter")
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(Activar_SlipPrinter,String)
            End If
            If (Cancelar_SlipPrinter Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Cancelar_SlipPrinter")
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(Cancelar_SlipPrinter,String)
            End If
            If (Liberacion_Papel Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Liberacion_Papel")
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(Liberacion_Papel,String)
            End If
            If (Impresion_Logo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Impresion_Logo")
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(Impresion_Logo,String)
            End If
            If (Esp_Cinta_Control Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Esp_Cinta_Control")
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(Esp_Cinta_Control,String)
            End If
            If (Apertura_Cajon Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Apertura_Cajon")
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(Apertura_Cajon,String)
            End If
            If (Inicializar_Impresora Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Inicializar_Impresora")
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(Inicializar_Impresora,String)
            End If
            If (Activar_Display Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Activar_Display")
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(Activar_Display,String)
            End If
            If (Cancelar_Display Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Cancelar_Display")
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(Cancelar_Display,String)
            End If
            If (Borrar_Display Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Borrar_Display")
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(Borrar_Display,String)
            End If
            If (Corte_Papel Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Corte_Papel")
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(Corte_Papel,String)
            End If
            If (Tipo_Letra_Inicial Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Tipo_Letra_Inicial")
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(Tipo_Letra_Inicial,String)
            End If
            If (Activar_Papel Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Activar_Papel")
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(Activar_Papel,String)
            End If
            If (Salto_Lineas Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Salto_Lineas")
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(Salto_Lineas,String)
            End If
            If (Expulsion_Papel_Slip Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Expulsion_Papel_Slip")
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(Expulsion_Papel_Slip,String)
            End If
            If (Lineas_Salto_Final Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Lineas_Salto_Final")
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(Lineas_Salto_Final,String)
            End If
            If (Activar_Negrita Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Activar_Negrita")
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(Activar_Negrita,String)
            End If
            If (Cancelar_Negrita Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Cancelar_Negrita")
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(Cancelar_Negrita,String)
            End If
            Me.Adapter.InsertCommand.Parameters(33).Value = CType(PFN_Tipo,Integer)
            If (PFN_Identificador Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PFN_Identificador")
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(PFN_Identificador,String)
            End If
            Me.Adapter.InsertCommand.Parameters(35).Value = CType(Codigo_pagina_caracteres,Decimal)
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
                    ByVal Codigo As Decimal,  _
                    ByVal Nombre As String,  _
                    ByVal Asignacion As String,  _
                    ByVal Ancho_Expandido As Decimal,  _
                    ByVal Ancho_Caracteres As Decimal,  _
                    ByVal Usar_Caracteres_Control As Boolean,  _
                    ByVal Caracteres_Display As Decimal,  _
                    ByVal Secuencia_Inicio1 As String,  _
                    ByVal Secuencia_Inicio2 As String,  _
                    ByVal Activar_Letra_Alta As String,  _
                    ByVal Cancelar_Letra_Alta As String,  _
                    ByVal Activar_Expandida As String,  _
                    ByVal Cancelar_Expandida As String,  _
                    ByVal Activar_Color_Rojo As String,  _
                    ByVal Cancelar_Color_Rojo As String,  _
                    ByVal Activar_SlipPrinter As String,  _
                    ByVal Cancelar_SlipPrinter As String,  _
                    ByVal Liberacion_Papel As String,  _
                    ByVal Impresion_Logo As String,  _
                    ByVal Esp_Cinta_Control As String,  _
                    ByVal Apertura_Cajon As String,  _
                    ByVal Inicializar_Impresora As String,  _
                    ByVal Activar_Display As String,  _
                    ByVal Cancelar_Display As String,  _
                    ByVal Borrar_Display As String,  _
                    ByVal Corte_Papel As String,  _
                    ByVal Tipo_Letra_Inicial As String,  _
                    ByVal Activar_Papel As String,  _
                    ByVal Salto_Lineas As String,  _
                    ByVal Expulsion_Papel_Slip As String,  _
                    ByVal Lineas_Salto_Final As String,  _
                    ByVal Activar_Negrita As String,  _
                    ByVal Cancelar_Negrita As String,  _
                    ByVal PFN_Tipo As Integer,  _
                    ByVal PFN_Identificador As String,  _
                    ByVal Codigo_pagina_caracteres As Decimal,  _
                    ByVal Original_Codigo As Decimal,  _
                    ByVal Original_Nombre As String,  _
                    ByVal Original_Asignacion As String,  _
                    ByVal Original_Ancho_Expandido As Decimal,  _
                    ByVal Original_Ancho_Caracteres As Decimal,  _
                    ByVal Original_Usar_Caracteres_Control As Boolean,  _
                    ByVal Original_Caracteres_Display As Decimal,  _
                    ByVal Original_Secuencia_Inicio1 As String,  _
                    ByVal Original_Secuencia_Inicio2 As String,  _
                    ByVal Original_Activar_Letra_Alta As String,  _
                    ByVal Original_Cancelar_Letra_Alta As String,  _
                    ByVal Original_Activar_Expandida As String,  _
                    ByVal Original_Cancelar_Expandida As String,  _
                    ByVal Original_Activar_Color_Rojo As String,  _
                    ByVal Original_Cancelar_Color_Rojo As String,  _
                    ByVal Original_Activar_SlipPrinter As String,  _
                    ByVal Original_Cancelar_SlipPrinter As String,  _
                    ByVal Original_Liberacion_Papel As String,  _
                    ByVal Original_Impresion_Logo As String,  _
                    ByVal Original_Esp_Cinta_Control As String,  _
                    ByVal Original_Apertura_Cajon As String,  _
                    ByVal Original_Inicializar_Impresora As String,  _
                    ByVal Original_Activar_Display As String,  _
                    ByVal Original_Cancelar_Display As String,  _
                    ByVal Original_Borrar_Display As String,  _
                    ByVal Original_Corte_Papel As String,  _
                    ByVal Original_Tipo_Letra_Inicial As String,  _
                    ByVal Original_Activar_Papel As String,  _
                    ByVal Original_Salto_Lineas As String,  _
                    ByVal Original_Expulsion_Papel_Slip As String,  _
                    ByVal Original_Lineas_Salto_Final As String,  _
                    ByVal Original_Activar_Negrita As String,  _
                    ByVal Original_Cancelar_Negrita As String,  _
                    ByVal Original_PFN_Tipo As Integer,  _
                    ByVal Original_PFN_Identificador As String,  _
                    ByVal Original_Codigo_pagina_caracteres As Decimal) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Codigo,Decimal)
            If (Nombre Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Nombre,String)
            End If
            If (Asignacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Asignacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Asignacion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Ancho_Expandido,Decimal)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Ancho_Caracteres,Decimal)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Usar_Caracteres_Control,Boolean)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Caracteres_Display,Decimal)
            If (Secuencia_Inicio1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Secuencia_Inicio1")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Secuencia_Inicio1,String)
            End If
            If (Secuencia_Inicio2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Secuencia_Inicio2")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Secuencia_Inicio2,String)
            End If
            If (Activar_Letra_Alta Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Activar_Letra_Alta")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Activar_Letra_Alta,String)
            End If
            If (Cancelar_Letra_Alta Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Cancelar_Letra_Alta")
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Cancelar_Letra_Alta,String)
            End If
            If (Activar_Expandida Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Activar_Expandida")
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Activar_Expandida,String)
            End If
            If (Cancelar_Expandida Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Cancelar_Expandida")
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Cancelar_Expandida,String)
            End If
            If (Activar_Color_Rojo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Activar_Color_Rojo")
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Activar_Color_Rojo,String)
            End If
            If (Cancelar_Color_Rojo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Cancelar_Color_Rojo")
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Cancelar_Color_Rojo,String)
            End If
            If (Activar_SlipPrinter Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Activar_SlipPrinter")
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Activar_SlipPrinter,String)
            End If
            If (Cancelar_SlipPrinter Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Cancelar_SlipPrinter")
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Cancelar_SlipPrinter,String)
            End If
            If (Liberacion_Papel Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Liberacion_Papel")
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Liberacion_Papel,String)
            End If
            If (Impresion_Logo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Impresion_Logo")
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Impresion_Logo,String)
            End If
            If (Esp_Cinta_Control Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Esp_Cinta_Control")
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Esp_Cinta_Control,String)
            End If
            If (Apertura_Cajon Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Apertura_Cajon")
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Apertura_Cajon,String)
            End If
            If (Inicializar_Impresora Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Inicializar_Impresora")
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Inicializar_Impresora,String)
            End If
            If (Activar_Display Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Activar_Display")
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Activar_Display,String)
            End If
            If (Cancelar_Display Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Cancelar_Display")
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Cancelar_Display,String)
            End If
            If (Borrar_Display Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Borrar_Display")
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Borrar_Display,String)
            End If
            If (Corte_Papel Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Corte_Papel")
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Corte_Papel,String)
            End If
            If (Tipo_Letra_Inicial Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Tipo_Letra_Inicial")
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Tipo_Letra_Inicial,String)
            End If
            If (Activar_Papel Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Activar_Papel")
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Activar_Papel,String)
            End If
            If (Salto_Lineas Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Salto_Lineas")
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Salto_Lineas,String)
            End If
            If (Expulsion_Papel_Slip Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Expulsion_Papel_Slip")
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Expulsion_Papel_Slip,String)
            End If
            If (Lineas_Salto_Final Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Lineas_Salto_Final")
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Lineas_Salto_Final,String)
            End If
            If (Activar_Negrita Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Activar_Negrita")
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Activar_Negrita,String)
            End If
            If (Cancelar_Negrita Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Cancelar_Negrita")
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Cancelar_Negrita,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(PFN_Tipo,Integer)
            If (PFN_Identificador Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PFN_Identificador")
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(PFN_Identificador,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Codigo_pagina_caracteres,Decimal)
            Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Original_Codigo,Decimal)
            If (Original_Nombre Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre")
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Original_Nombre,String)
            End If
            If (Original_Asignacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Asignacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Original_Asignacion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Original_Ancho_Expandido,Decimal)
            Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Original_Ancho_Caracteres,Decimal)
            Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Original_Usar_Caracteres_Control,Boolean)
            Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Original_Caracteres_Display,Decimal)
            If (Original_Secuencia_Inicio1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Secuencia_Inicio1")
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Original_Secuencia_Inicio1,String)
            End If
            If (Original_Secuencia_Inicio2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Secuencia_Inicio2")
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Original_Secuencia_Inicio2,String)
            End If
            If (Original_Activar_Letra_Alta Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Activar_Letra_Alta")
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Original_Activar_Letra_Alta,String)
            End If
            If (Original_Cancelar_Letra_Alta Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Cancelar_Letra_Alta")
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Original_Cancelar_Letra_Alta,String)
            End If
            If (Original_Activar_Expandida Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Activar_Expandida")
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Original_Activar_Expandida,String)
            End If
            If (Original_Cancelar_Expandida Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Cancelar_Expandida")
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Original_Cancelar_Expandida,String)
            End If
            If (Original_Activar_Color_Rojo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Activar_Color_Rojo")
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Original_Activar_Color_Rojo,String)
            End If
            If (Original_Cancelar_Color_Rojo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Cancelar_Color_Rojo")
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Original_Cancelar_Color_Rojo,String)
            End If
            If (Original_Activar_SlipPrinter Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Activar_SlipPrinter")
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(Original_Activar_SlipPrinter,String)
            End If
            If (Original_Cancelar_SlipPrinter Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Cancelar_SlipPrinter")
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Original_Cancelar_SlipPrinter,String)
            End If
            If (Original_Liberacion_Papel Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Liberacion_Papel")
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(Original_Liberacion_Papel,String)
            End If
            If (Original_Impresion_Logo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Impresion_Logo")
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Original_Impresion_Logo,String)
            End If
            If (Original_Esp_Cinta_Control Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Esp_Cinta_Control")
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(Original_Esp_Cinta_Control,String)
            End If
            If (Original_Apertura_Cajon Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Apertura_Cajon")
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Original_Apertura_Cajon,String)
            End If
            If (Original_Inicializar_Impresora Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Inicializar_Impresora")
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(Original_Inicializar_Impresora,String)
            End If
            If (Original_Activar_Display Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Activar_Display")
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Original_Activar_Display,String)
            End If
            If (Original_Cancelar_Display Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Cancelar_Display")
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(Original_Cancelar_Display,String)
            End If
            If (Original_Borrar_Display Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Borrar_Display")
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Original_Borrar_Display,String)
            End If
            If (Original_Corte_Papel Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Corte_Papel")
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(Original_Corte_Papel,String)
            End If
            If (Original_Tipo_Letra_Inicial Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Tipo_Letra_Inicial")
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Original_Tipo_Letra_Inicial,String)
            End If
            If (Original_Activar_Papel Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Activar_Papel")
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(Original_Activar_Papel,String)
            End If
            If (Original_Salto_Lineas Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Salto_Lineas")
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Original_Salto_Lineas,String)
            End If
            If (Original_Expulsion_Papel_Slip Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Expulsion_Papel_Slip")
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(Original_Expulsion_Papel_Slip,String)
            End If
            If (Original_Lineas_Salto_Final Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Lineas_Salto_Final")
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Original_Lineas_Salto_Final,String)
            End If
            If (Original_Activar_Negrita Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Activar_Negrita")
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(Original_Activar_Negrita,String)
            End If
            If (Original_Cancelar_Negrita Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Cancelar_Negrita")
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Original_Cancelar_Negrita,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(69).Value = CType(Original_PFN_Tipo,Integer)
            If (Original_PFN_Identificador Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PFN_Identificador")
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Original_PFN_Identificador,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(71).Value = CType(Original_Codigo_pagina_caracteres,Decimal)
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
                    ByVal Nombre As String,  _
                    ByVal Asignacion As String,  _
                    ByVal Ancho_Expandido As Decimal,  _
                    ByVal Ancho_Caracteres As Decimal,  _
                    ByVal Usar_Caracteres_Control As Boolean,  _
                    ByVal Caracteres_Display As Decimal,  _
                    ByVal Secuencia_Inicio1 As String,  _
                    ByVal Secuencia_Inicio2 As String,  _
                    ByVal Activar_Letra_Alta As String,  _
                    ByVal Cancelar_Letra_Alta As String,  _
                    ByVal Activar_Expandida As String,  _
                    ByVal Cancelar_Expandida As String,  _
                    ByVal Activar_Color_Rojo As String,  _
                    ByVal Cancelar_Color_Rojo As String,  _
                    ByVal Activar_SlipPrinter As String,  _
                    ByVal Cancelar_SlipPrinter As String,  _
                    ByVal Liberacion_Papel As String,  _
                    ByVal Impresion_Logo As String,  _
                    ByVal Esp_Cinta_Control As String,  _
                    ByVal Apertura_Cajon As String,  _
                    ByVal Inicializar_Impresora As String,  _
                    ByVal Activar_Display As String,  _
                    ByVal Cancelar_Display As String,  _
                    ByVal Borrar_Display As String,  _
                    ByVal Corte_Papel As String,  _
                    ByVal Tipo_Letra_Inicial As String,  _
                    ByVal Activar_Papel As String,  _
                    ByVal Salto_Lineas As String,  _
                    ByVal Expulsion_Papel_Slip As String,  _
                    ByVal Lineas_Salto_Final As String,  _
                    ByVal Activar_Negrita As String,  _
                    ByVal Cancelar_Negrita As String,  _
                    ByVal PFN_Tipo As Integer,  _
                    ByVal PFN_Identificador As String,  _
                    ByVal Codigo_pagina_caracteres As Decimal,  _
                    ByVal Original_Codigo As Decimal,  _
                    ByVal Original_Nombre As String,  _
                    ByVal Original_Asignacion As String,  _
                    ByVal Original_Ancho_Expandido As Decimal,  _
                    ByVal Original_Ancho_Caracteres As Decimal,  _
                    ByVal Original_Usar_Caracteres_Control As Boolean,  _
                    ByVal Original_Caracteres_Display As Decimal,  _
                    ByVal Original_Secuencia_Inicio1 As String,  _
                    ByVal Original_Secuencia_Inicio2 As String,  _
                    ByVal Original_Activar_Letra_Alta As String,  _
                    ByVal Original_Cancelar_Letra_Alta As String,  _
                    ByVal Original_Activar_Expandida As String,  _
                    ByVal Original_Cancelar_Expandida As String,  _
                    ByVal Original_Activar_Color_Rojo As String,  _
                    ByVal Original_Cancelar_Color_Rojo As String,  _
                    ByVal Original_Activar_SlipPrinter As String,  _
                    ByVal Original_Cancelar_SlipPrinter As String,  _
                    ByVal Original_Liberacion_Papel As String,  _
                    ByVal Original_Impresion_Logo As String,  _
                    ByVal Original_Esp_Cinta_Control As String,  _
                    ByVal Original_Apertura_Cajon As String,  _
                    ByVal Original_Inicializar_Impresora As String,  _
                    ByVal Original_Activar_Display As String,  _
                    ByVal Original_Cancelar_Display As String,  _
                    ByVal Original_Borrar_Display As String,  _
                    ByVal Original_Corte_Papel As String,  _
                    ByVal Original_Tipo_Letra_Inicial As String,  _
                    ByVal Original_Activar_Papel As String,  _
                    ByVal Original_Salto_Lineas As String,  _
                    ByVal Original_Expulsion_Papel_Slip As String,  _
                    ByVal Original_Lineas_Salto_Final As String,  _
                    ByVal Original_Activar_Negrita As String,  _
                    ByVal Original_Cancelar_Negrita As String,  _
                    ByVal Original_PFN_Tipo As Integer,  _
                    ByVal Original_PFN_Identificador As String,  _
                    ByVal Original_Codigo_pagina_caracteres As Decimal) As Integer
            Return Me.Update(Original_Codigo, Nombre, Asignacion, Ancho_Expandido, Ancho_Caracteres, Usar_Caracteres_Control, Caracteres_Display, Secuencia_Inicio1, Secuencia_Inicio2, Activar_Letra_Alta, Cancelar_Letra_Alta, Activar_Expandida, Cancelar_Expandida, Activar_Color_Rojo, Cancelar_Color_Rojo, Activar_SlipPrinter, Cancelar_SlipPrinter, Liberacion_Papel, Impresion_Logo, Esp_Cinta_Control, Apertura_Cajon, Inicializar_Impresora, Activar_Display, Cancelar_Display, Borrar_Display, Corte_Papel, Tipo_Letra_Inicial, Activar_Papel, Salto_Lineas, Expulsion_Papel_Slip, Lineas_Salto_Final, Activar_Negrita, Cancelar_Negrita, PFN_Tipo, PFN_Identificador, Codigo_pagina_caracteres, Original_Codigo, Original_Nombre, Original_Asignacion, Original_Ancho_Expandido, Original_Ancho_Caracteres, Original_Usar_Caracteres_Control, Original_Caracteres_Display, Original_Secuencia_Inicio1, Original_Secuencia_Inicio2, Original_Activar_Letra_Alta, Original_Cancelar_Letra_Alta, Original_Activar_Expandida, Original_Cancelar_Expandida, Original_Activar_Color_Rojo, Original_Cancelar_Color_Rojo, Original_Activar_SlipPrinter, Original_Cancelar_SlipPrinter, Original_Liberacion_Papel, Original_Impresion_Logo, Original_Esp_Cinta_Control, Original_Apertura_Cajon, Original_Inicializar_Impresora, Original_Activar_Display, Original_Cancelar_Display, Original_Borrar_Display, Original_Corte_Papel, Original_Tipo_Letra_Inicial, Original_Activar_Papel, Original_Salto_Lineas, Original_Expulsion_Papel_Slip, Original_Lineas_Salto_Final, Original_Activar_Negrita, Original_Cancelar_Negrita, Original_PFN_Tipo, Original_PFN_Identificador, Original_Codigo_pagina_caracteres)
        End Function
    End Class
    
End Namespace
