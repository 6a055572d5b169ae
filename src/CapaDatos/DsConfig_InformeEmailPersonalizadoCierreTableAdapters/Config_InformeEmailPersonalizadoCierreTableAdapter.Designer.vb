Option Strict Off
Option Explicit On

Namespace DsConfig_InformeEmailPersonalizadoCierreTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Config_InformeEmailPersonalizadoCierreTableAdapter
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
            tableMapping.DataSetTable = "Config_InformeEmailPersonalizadoCierre"
            tableMapping.ColumnMappings.Add("Terminal", "Terminal")
            tableMapping.ColumnMappings.Add("ImporteTotalCaja", "ImporteTotalCaja")
            tableMapping.ColumnMappings.Add("ProduccionBarra", "ProduccionBarra")
            tableMapping.ColumnMappings.Add("ProduccionMesa", "ProduccionMesa")
            tableMapping.ColumnMappings.Add("ProduccionAlbaranes", "ProduccionAlbaranes")
            tableMapping.ColumnMappings.Add("ProduccionTotal", "ProduccionTotal")
            tableMapping.ColumnMappings.Add("InvitacionesBarra", "InvitacionesBarra")
            tableMapping.ColumnMappings.Add("InvitacionesMesa", "InvitacionesMesa")
            tableMapping.ColumnMappings.Add("InvitacionesTotal", "InvitacionesTotal")
            tableMapping.ColumnMappings.Add("AnulacionesBarra", "AnulacionesBarra")
            tableMapping.ColumnMappings.Add("AnulacionesMesa", "AnulacionesMesa")
            tableMapping.ColumnMappings.Add("AnulacionesTotal", "AnulacionesTotal")
            tableMapping.ColumnMappings.Add("VentasPorEmpleado", "VentasPorEmpleado")
            tableMapping.ColumnMappings.Add("ResumenPorSalones", "ResumenPorSalones")
            tableMapping.ColumnMappings.Add("Email_Destinatario", "Email_Destinatario")
            tableMapping.ColumnMappings.Add("EfectivoCajonAutomatico", "EfectivoCajonAutomatico")
            tableMapping.ColumnMappings.Add("ResumenTotalCierresCentralizados", "ResumenTotalCierresCentralizados")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [Config_InformeEmailPersonalizadoCierre] WHERE (([Terminal] = @Origin"& _ 
                "al_Terminal) AND ([ImporteTotalCaja] = @Original_ImporteTotalCaja) AND ([Producc"& _ 
                "ionBarra] = @Original_ProduccionBarra) AND ([ProduccionMesa] = @Original_Produccio"& _ 
                "nMesa) AND ([ProduccionAlbaranes] = @Original_ProduccionAlbaranes) AND ([Producci"& _ 
                "onTotal] = @Original_ProduccionTotal) AND ([InvitacionesBarra] = @Original_Invita"& _ 
                "cionesBarra) AND ([InvitacionesMesa] = @Original_InvitacionesMesa) AND ([Invitaci"& _ 
                "onesTotal] = @Original_InvitacionesTotal) AND ([AnulacionesBarra] = @Original_Anu"& _ 
                "lacionesBarra) AND ([AnulacionesMesa] = @Original_AnulacionesMesa) AND ([Anulacio"& _ 
                "nesTotal] = @Original_AnulacionesTotal) AND ([VentasPorEmpleado] = @Original_Vent"& _ 
                "asPorEmpleado) AND ([ResumenPorSalones] = @Original_ResumenPorSalones) AND ([Emai"& _ 
                "l_Destinatario] = @Original_Email_Destinatario) AND ([EfectivoCajonAutomatico] = "& _ 
                "@Original_EfectivoCajonAutomatico) AND ([ResumenTotalCierresCentralizados] = @Ori"& _ 
                "ginal_ResumenTotalCierresCentralizados))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ImporteTotalCaja", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ImporteTotalCaja", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ProduccionBarra", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProduccionBarra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ProduccionMesa", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProduccionMesa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ProduccionAlbaranes", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProduccionAlbaranes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ProduccionTotal", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProduccionTotal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InvitacionesBarra", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InvitacionesBarra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InvitacionesMesa", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InvitacionesMesa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InvitacionesTotal", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InvitacionesTotal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AnulacionesBarra", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AnulacionesBarra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AnulacionesMesa", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AnulacionesMesa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AnulacionesTotal", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AnulacionesTotal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_VentasPorEmpleado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VentasPorEmpleado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ResumenPorSalones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ResumenPorSalones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Email_Destinatario", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Email_Destinatario", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EfectivoCajonAutomatico", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EfectivoCajonAutomatico", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ResumenTotalCierresCentralizados", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ResumenTotalCierresCentralizados", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [Config_InformeEmailPersonalizadoCierre] ([Terminal], [ImporteTotalCa"& _ 
                "ja], [ProduccionBarra], [ProduccionMesa], [ProduccionAlbaranes], [ProduccionTota"& _ 
                "l], [InvitacionesBarra], [InvitacionesMesa], [InvitacionesTotal], [AnulacionesBar"& _ 
                "ra], [AnulacionesMesa], [AnulacionesTotal], [VentasPorEmpleado], [ResumenPorSalon"& _ 
                "es], [Email_Destinatario], [EfectivoCajonAutomatico], [ResumenTotalCierresCentral"& _ 
                "izados]) VALUES (@Terminal, @ImporteTotalCaja, @ProduccionBarra, @ProduccionMesa,"& _ 
                " @ProduccionAlbaranes, @ProduccionTotal, @InvitacionesBarra, @InvitacionesMesa, @"& _ 
                "InvitacionesTotal, @AnulacionesBarra, @AnulacionesMesa, @AnulacionesTotal, @Ventas"& _ 
                "PorEmpleado, @ResumenPorSalones, @Email_Destinatario, @EfectivoCajonAutomatico, @"& _ 
                "ResumenTotalCierresCentralizados);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Terminal, ImporteTotalCaja, P"& _ 
                "roduccionBarra, ProduccionMesa, ProduccionAlbaranes, ProduccionTotal, Invitacione"& _ 
                "sBarra, InvitacionesMesa, InvitacionesTotal, AnulacionesBarra, AnulacionesMesa, A"& _ 
                "nulacionesTotal, VentasPorEmpleado, ResumenPorSalones, Email_Destinatario, Efecti"& _ 
                "voCajonAutomatico, ResumenTotalCierresCentralizados FROM Config_InformeEmailPerso"& _ 
                "nalizadoCierre WHERE (Terminal = @Terminal)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ImporteTotalCaja", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ImporteTotalCaja", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProduccionBarra", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProduccionBarra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProduccionMesa", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProduccionMesa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProduccionAlbaranes", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProduccionAlbaranes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProduccionTotal", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProduccionTotal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InvitacionesBarra", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InvitacionesBarra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InvitacionesMesa", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InvitacionesMesa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InvitacionesTotal", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InvitacionesTotal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AnulacionesBarra", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AnulacionesBarra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AnulacionesMesa", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AnulacionesMesa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AnulacionesTotal", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AnulacionesTotal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VentasPorEmpleado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VentasPorEmpleado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ResumenPorSalones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ResumenPorSalones", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Email_Destinatario", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Email_Destinatario", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EfectivoCajonAutomatico", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EfectivoCajonAutomatico", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ResumenTotalCierresCentralizados", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ResumenTotalCierresCentralizados", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [Config_InformeEmailPersonalizadoCierre] SET [Terminal] = @Terminal, [Impo"& _ 
                "rteTotalCaja] = @ImporteTotalCaja, [ProduccionBarra] = @ProduccionBarra, [Produc"& _ 
                "cionMesa] = @ProduccionMesa, [ProduccionAlbaranes] = @ProduccionAlbaranes, [Produ"& _ 
                "ccionTotal] = @ProduccionTotal, [InvitacionesBarra] = @InvitacionesBarra, [Invita"& _ 
                "cionesMesa] = @InvitacionesMesa, [InvitacionesTotal] = @InvitacionesTotal, [Anula"& _ 
                "cionesBarra] = @AnulacionesBarra, [AnulacionesMesa] = @AnulacionesMesa, [Anulacio"& _ 
                "nesTotal] = @AnulacionesTotal, [VentasPorEmpleado] = @VentasPorEmpleado, [ResumenP"& _ 
                "orSalones] = @ResumenPorSalones, [Email_Destinatario] = @Email_Destinatario, [Efe"& _ 
                "ctivoCajonAutomatico] = @EfectivoCajonAutomatico, [ResumenTotalCierresCentralizad"& _ 
                "os] = @ResumenTotalCierresCentralizados WHERE (([Terminal] = @Original_Terminal) "& _ 
                "AND ([ImporteTotalCaja] = @Original_ImporteTotalCaja) AND ([ProduccionBarra] = @O"& _ 
                "riginal_ProduccionBarra) AND ([ProduccionMesa] = @Original_ProduccionMesa) AND (["& _ 
                "ProduccionAlbaranes] = @Original_ProduccionAlbaranes) AND ([ProduccionTotal] = @Or"& _ 
                "iginal_ProduccionTotal) AND ([InvitacionesBarra] = @Original_InvitacionesBarra) A"& _ 
                "ND ([InvitacionesMesa] = @Original_InvitacionesMesa) AND ([InvitacionesTotal] = @"& _ 
                "Original_InvitacionesTotal) AND ([AnulacionesBarra] = @Original_AnulacionesBarra)"& _ 
                " AND ([AnulacionesMesa] = @Original_AnulacionesMesa) AND ([AnulacionesTotal] = @O"& _ 
                "riginal_AnulacionesTotal) AND ([VentasPorEmpleado] = @Original_VentasPorEmpleado)"& _ 
                " AND ([ResumenPorSalones] = @Original_ResumenPorSalones) AND ([Email_Destinatario"& _ 
                "] = @Original_Email_Destinatario) AND ([EfectivoCajonAutomatico] = @Original_Efec"& _ 
                "tivoCajonAutomatico) AND ([ResumenTotalCierresCentralizados] = @Original_ResumenT"& _ 
                "otalCierresCentralizados));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Terminal, ImporteTotalCaja, ProduccionBa"& _ 
                "rra, ProduccionMesa, ProduccionAlbaranes, ProduccionTotal, InvitacionesBarra, Inv"& _ 
                "itacionesMesa, InvitacionesTotal, AnulacionesBarra, AnulacionesMesa, AnulacionesT"& _ 
                "otal, VentasPorEmpleado, ResumenPorSalones, Email_Destinatario, EfectivoCajonAuto"& _ 
                "matico, ResumenTotalCierresCentralizados FROM Config_InformeEmailPersonalizadoCie"& _ 
                "rre WHERE (Terminal = @Terminal)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ImporteTotalCaja", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ImporteTotalCaja", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProduccionBarra", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProduccionBarra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProduccionMesa", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProduccionMesa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProduccionAlbaranes", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProduccionAlbaranes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProduccionTotal", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProduccionTotal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InvitacionesBarra", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InvitacionesBarra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InvitacionesMesa", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InvitacionesMesa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InvitacionesTotal", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InvitacionesTotal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AnulacionesBarra", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AnulacionesBarra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AnulacionesMesa", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AnulacionesMesa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AnulacionesTotal", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AnulacionesTotal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VentasPorEmpleado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VentasPorEmpleado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ResumenPorSalones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ResumenPorSalones", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Email_Destinatario", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Email_Destinatario", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EfectivoCajonAutomatico", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EfectivoCajonAutomatico", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ResumenTotalCierresCentralizados", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ResumenTotalCierresCentralizados", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ImporteTotalCaja", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ImporteTotalCaja", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ProduccionBarra", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProduccionBarra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ProduccionMesa", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProduccionMesa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ProduccionAlbaranes", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProduccionAlbaranes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ProduccionTotal", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProduccionTotal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InvitacionesBarra", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InvitacionesBarra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InvitacionesMesa", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InvitacionesMesa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InvitacionesTotal", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InvitacionesTotal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AnulacionesBarra", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AnulacionesBarra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AnulacionesMesa", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AnulacionesMesa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AnulacionesTotal", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AnulacionesTotal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_VentasPorEmpleado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VentasPorEmpleado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ResumenPorSalones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ResumenPorSalones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Email_Destinatario", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Email_Destinatario", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EfectivoCajonAutomatico", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EfectivoCajonAutomatico", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ResumenTotalCierresCentralizados", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ResumenTotalCierresCentralizados", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.CapaDatos.My.MySettings.Default.CapaDatosConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        Terminal, ImporteTotalCaja, ProduccionBarra, ProduccionMesa, Pr"& _ 
                "oduccionAlbaranes, ProduccionTotal, InvitacionesBarra, InvitacionesMesa, Invitaci"& _ 
                "onesTotal, AnulacionesBarra, AnulacionesMesa, AnulacionesTotal, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         "& _ 
                "VentasPorEmpleado, ResumenPorSalones, Email_Destinatario, EfectivoCajonAutomatico"& _ 
                ", ResumenTotalCierresCentralizados"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            Config_InformeEmailPersonalizadoCi"& _ 
                "erre"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsConfig_InformeEmailPersonalizadoCierre.Config_InformeEmailPersonalizadoCierreDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsConfig_InformeEmailPersonalizadoCierre.Config_InformeEmailPersonalizadoCierreDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsConfig_InformeEmailPersonalizadoCierre.Config_InformeEmailPersonalizadoCierreDataTable = New DsConfig_InformeEmailPersonalizadoCierre.Config_InformeEmailPersonalizadoCierreDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsConfig_InformeEmailPersonalizadoCierre.Config_InformeEmailPersonalizadoCierreDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsConfig_InformeEmailPersonalizadoCierre) As Integer
            Return Me.Adapter.Update(dataSet, "Config_InformeEmailPersonalizadoCierre")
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
        Public Overloads Overridable Function Delete(ByVal Original_Terminal As Decimal, ByVal Original_ImporteTotalCaja As Boolean, ByVal Original_ProduccionBarra As Boolean, ByVal Original_ProduccionMesa As Boolean, ByVal Original_ProduccionAlbaranes As Boolean, ByVal Original_ProduccionTotal As Boolean, ByVal Original_InvitacionesBarra As Boolean, ByVal Original_InvitacionesMesa As Boolean, ByVal Original_InvitacionesTotal As Boolean, ByVal Original_AnulacionesBarra As Boolean, ByVal Original_AnulacionesMesa As Boolean, ByVal Original_AnulacionesTotal As Boolean, ByVal Original_VentasPorEmpleado As Boolean, ByVal Original_ResumenPorSalones As Boolean, ByVal Original_Email_Destinatario As String, ByVal Original_EfectivoCajonAutomatico As Boolean, ByVal Original_ResumenTotalCierresCentralizados As Boolean) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Terminal,Decimal)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_ImporteTotalCaja,Boolean)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_ProduccionBarra,Boolean)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_ProduccionMesa,Boolean)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_ProduccionAlbaranes,Boolean)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_ProduccionTotal,Boolean)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_InvitacionesBarra,Boolean)
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_InvitacionesMesa,Boolean)
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_InvitacionesTotal,Boolean)
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_AnulacionesBarra,Boolean)
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_AnulacionesMesa,Boolean)
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_AnulacionesTotal,Boolean)
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_VentasPorEmpleado,Boolean)
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_ResumenPorSalones,Boolean)
            If (Original_Email_Destinatario Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Email_Destinatario")
            Else
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_Email_Destinatario,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_EfectivoCajonAutomatico,Boolean)
            Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_ResumenTotalCierresCentralizados,Boolean)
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
        Public Overloads Overridable Function Insert(ByVal Terminal As Decimal, ByVal ImporteTotalCaja As Boolean, ByVal ProduccionBarra As Boolean, ByVal ProduccionMesa As Boolean, ByVal ProduccionAlbaranes As Boolean, ByVal ProduccionTotal As Boolean, ByVal InvitacionesBarra As Boolean, ByVal InvitacionesMesa As Boolean, ByVal InvitacionesTotal As Boolean, ByVal AnulacionesBarra As Boolean, ByVal AnulacionesMesa As Boolean, ByVal AnulacionesTotal As Boolean, ByVal VentasPorEmpleado As Boolean, ByVal ResumenPorSalones As Boolean, ByVal Email_Destinatario As String, ByVal EfectivoCajonAutomatico As Boolean, ByVal ResumenTotalCierresCentralizados As Boolean) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Terminal,Decimal)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(ImporteTotalCaja,Boolean)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(ProduccionBarra,Boolean)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(ProduccionMesa,Boolean)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(ProduccionAlbaranes,Boolean)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(ProduccionTotal,Boolean)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(InvitacionesBarra,Boolean)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(InvitacionesMesa,Boolean)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(InvitacionesTotal,Boolean)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(AnulacionesBarra,Boolean)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(AnulacionesMesa,Boolean)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(AnulacionesTotal,Boolean)
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(VentasPorEmpleado,Boolean)
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(ResumenPorSalones,Boolean)
            If (Email_Destinatario Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Email_Destinatario")
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(Email_Destinatario,String)
            End If
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(EfectivoCajonAutomatico,Boolean)
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(ResumenTotalCierresCentralizados,Boolean)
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
        Public Overloads Overridable Function Update(ByVal Terminal As Decimal, ByVal ImporteTotalCaja As Boolean, ByVal ProduccionBarra As Boolean, ByVal ProduccionMesa As Boolean, ByVal ProduccionAlbaranes As Boolean, ByVal ProduccionTotal As Boolean, ByVal InvitacionesBarra As Boolean, ByVal InvitacionesMesa As Boolean, ByVal InvitacionesTotal As Boolean, ByVal AnulacionesBarra As Boolean, ByVal AnulacionesMesa As Boolean, ByVal AnulacionesTotal As Boolean, ByVal VentasPorEmpleado As Boolean, ByVal ResumenPorSalones As Boolean, ByVal Email_Destinatario As String, ByVal EfectivoCajonAutomatico As Boolean, ByVal ResumenTotalCierresCentralizados As Boolean, ByVal Original_Terminal As Decimal, ByVal Original_ImporteTotalCaja As Boolean, ByVal Original_ProduccionBarra As Boolean, ByVal Original_ProduccionMesa As Boolean, ByVal Original_ProduccionAlbaranes As Boolean, ByVal Original_ProduccionTotal As Boolean, ByVal Original_InvitacionesBarra As Boolean, ByVal Original_InvitacionesMesa As Boolean, ByVal Original_InvitacionesTotal As Boolean, ByVal Original_AnulacionesBarra As Boolean, ByVal Original_AnulacionesMesa As Boolean, ByVal Original_AnulacionesTotal As Boolean, ByVal Original_VentasPorEmpleado As Boolean, ByVal Original_ResumenPorSalones As Boolean, ByVal Original_Email_Destinatario As String, ByVal Original_EfectivoCajonAutomatico As Boolean, ByVal Original_ResumenTotalCierresCentralizados As Boolean) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Terminal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(ImporteTotalCaja,Boolean)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(ProduccionBarra,Boolean)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(ProduccionMesa,Boolean)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(ProduccionAlbaranes,Boolean)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(ProduccionTotal,Boolean)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(InvitacionesBarra,Boolean)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(InvitacionesMesa,Boolean)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(InvitacionesTotal,Boolean)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(AnulacionesBarra,Boolean)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(AnulacionesMesa,Boolean)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(AnulacionesTotal,Boolean)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(VentasPorEmpleado,Boolean)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(ResumenPorSalones,Boolean)
            If (Email_Destinatario Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Email_Destinatario")
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Email_Destinatario,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(EfectivoCajonAutomatico,Boolean)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(ResumenTotalCierresCentralizados,Boolean)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_Terminal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_ImporteTotalCaja,Boolean)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_ProduccionBarra,Boolean)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_ProduccionMesa,Boolean)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_ProduccionAlbaranes,Boolean)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_ProduccionTotal,Boolean)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_InvitacionesBarra,Boolean)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_InvitacionesMesa,Boolean)
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_InvitacionesTotal,Boolean)
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_AnulacionesBarra,Boolean)
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_AnulacionesMesa,Boolean)
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_AnulacionesTotal,Boolean)
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_VentasPorEmpleado,Boolean)
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Original_ResumenPorSalones,Boolean)
            If (Original_Email_Destinatario Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Email_Destinatario")
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Original_Email_Destinatario,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Original_EfectivoCajonAutomatico,Boolean)
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Original_ResumenTotalCierresCentralizados,Boolean)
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
        Public Overloads Overridable Function Update(ByVal ImporteTotalCaja As Boolean, ByVal ProduccionBarra As Boolean, ByVal ProduccionMesa As Boolean, ByVal ProduccionAlbaranes As Boolean, ByVal ProduccionTotal As Boolean, ByVal InvitacionesBarra As Boolean, ByVal InvitacionesMesa As Boolean, ByVal InvitacionesTotal As Boolean, ByVal AnulacionesBarra As Boolean, ByVal AnulacionesMesa As Boolean, ByVal AnulacionesTotal As Boolean, ByVal VentasPorEmpleado As Boolean, ByVal ResumenPorSalones As Boolean, ByVal Email_Destinatario As String, ByVal EfectivoCajonAutomatico As Boolean, ByVal ResumenTotalCierresCentralizados As Boolean, ByVal Original_Terminal As Decimal, ByVal Original_ImporteTotalCaja As Boolean, ByVal Original_ProduccionBarra As Boolean, ByVal Original_ProduccionMesa As Boolean, ByVal Original_ProduccionAlbaranes As Boolean, ByVal Original_ProduccionTotal As Boolean, ByVal Original_InvitacionesBarra As Boolean, ByVal Original_InvitacionesMesa As Boolean, ByVal Original_InvitacionesTotal As Boolean, ByVal Original_AnulacionesBarra As Boolean, ByVal Original_AnulacionesMesa As Boolean, ByVal Original_AnulacionesTotal As Boolean, ByVal Original_VentasPorEmpleado As Boolean, ByVal Original_ResumenPorSalones As Boolean, ByVal Original_Email_Destinatario As String, ByVal Original_EfectivoCajonAutomatico As Boolean, ByVal Original_ResumenTotalCierresCentralizados As Boolean) As Integer
            Return Me.Update(Original_Terminal, ImporteTotalCaja, ProduccionBarra, ProduccionMesa, ProduccionAlbaranes, ProduccionTotal, InvitacionesBarra, InvitacionesMesa, InvitacionesTotal, AnulacionesBarra, AnulacionesMesa, AnulacionesTotal, VentasPorEmpleado, ResumenPorSalones, Email_Destinatario, EfectivoCajonAutomatico, ResumenTotalCierresCentralizados, Original_Terminal, Original_ImporteTotalCaja, Original_ProduccionBarra, Original_ProduccionMesa, Original_ProduccionAlbaranes, Original_ProduccionTotal, Original_InvitacionesBarra, Original_InvitacionesMesa, Original_InvitacionesTotal, Original_AnulacionesBarra, Original_AnulacionesMesa, Original_AnulacionesTotal, Original_VentasPorEmpleado, Original_ResumenPorSalones, Original_Email_Destinatario, Original_EfectivoCajonAutomatico, Original_ResumenTotalCierresCentralizados)
        End Function
    End Class
    
End Namespace
