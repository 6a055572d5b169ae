Option Strict Off
Option Explicit On

Namespace DsFacturasSustitutivasTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class FacturasSustitutivas_CabeceraTableAdapter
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
            tableMapping.DataSetTable = "FacturasSustitutivas_Cabecera"
            tableMapping.ColumnMappings.Add("Serie", "Serie")
            tableMapping.ColumnMappings.Add("Numero", "Numero")
            tableMapping.ColumnMappings.Add("Fecha", "Fecha")
            tableMapping.ColumnMappings.Add("Codigo_Cliente", "Codigo_Cliente")
            tableMapping.ColumnMappings.Add("Nombre_Cliente", "Nombre_Cliente")
            tableMapping.ColumnMappings.Add("Direccion_Cliente", "Direccion_Cliente")
            tableMapping.ColumnMappings.Add("CP_Cliente", "CP_Cliente")
            tableMapping.ColumnMappings.Add("Poblacion_Cliente", "Poblacion_Cliente")
            tableMapping.ColumnMappings.Add("NIF_Cliente", "NIF_Cliente")
            tableMapping.ColumnMappings.Add("TipoDocumento_Cliente", "TipoDocumento_Cliente")
            tableMapping.ColumnMappings.Add("CodigoPaisResidencia_Cliente", "CodigoPaisResidencia_Cliente")
            tableMapping.ColumnMappings.Add("ControlFiscalIdentificativo", "ControlFiscalIdentificativo")
            tableMapping.ColumnMappings.Add("ControlFiscalQR", "ControlFiscalQR")
            tableMapping.ColumnMappings.Add("ControlFiscalIdentificativo1", "ControlFiscalIdentificativo1")
            tableMapping.ColumnMappings.Add("ControlFiscalIdentificativo2", "ControlFiscalIdentificativo2")
            tableMapping.ColumnMappings.Add("Email", "Email")
            tableMapping.ColumnMappings.Add("VendedorNIF", "VendedorNIF")
            tableMapping.ColumnMappings.Add("Fecha_Sistema", "Fecha_Sistema")
            tableMapping.ColumnMappings.Add("Nombre_Fiscal_Largo", "Nombre_Fiscal_Largo")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [FacturasSustitutivas_Cabecera] WHERE (([Serie] = @Original_Serie) A"& _ 
                "ND ([Numero] = @Original_Numero) AND ([Fecha] = @Original_Fecha) AND ([Codigo_Cl"& _ 
                "iente] = @Original_Codigo_Cliente) AND ([Nombre_Cliente] = @Original_Nombre_Clie"& _ 
                "nte) AND ([Direccion_Cliente] = @Original_Direccion_Cliente) AND ([CP_Cliente] ="& _ 
                " @Original_CP_Cliente) AND ([Poblacion_Cliente] = @Original_Poblacion_Cliente) A"& _ 
                "ND ([NIF_Cliente] = @Original_NIF_Cliente) AND ([TipoDocumento_Cliente] = @Origin"& _ 
                "al_TipoDocumento_Cliente) AND ([CodigoPaisResidencia_Cliente] = @Original_CodigoP"& _ 
                "aisResidencia_Cliente) AND ([ControlFiscalIdentificativo] = @Original_ControlFis"& _ 
                "calIdentificativo) AND ([ControlFiscalQR] = @Original_ControlFiscalQR) AND ([Cont"& _ 
                "rolFiscalIdentificativo1] = @Original_ControlFiscalIdentificativo1) AND ([Control"& _ 
                "FiscalIdentificativo2] = @Original_ControlFiscalIdentificativo2) AND ([Email] = @"& _ 
                "Original_Email) AND ([VendedorNIF] = @Original_VendedorNIF) AND ([Fecha_Sistema]"& _ 
                " = @Original_Fecha_Sistema) AND ([Nombre_Fiscal_Largo] = @Original_Nombre_Fiscal"& _ 
                "_Largo))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Serie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Numero", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 8, 0, "Numero", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Cliente", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo_Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Direccion_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Direccion_Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CP_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CP_Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Poblacion_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Poblacion_Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NIF_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NIF_Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TipoDocumento_Cliente", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "TipoDocumento_Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodigoPaisResidencia_Cliente", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodigoPaisResidencia_Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ControlFiscalIdentificativo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ControlFiscalIdentificativo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ControlFiscalQR", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ControlFiscalQR", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ControlFiscalIdentificativo1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ControlFiscalIdentificativo1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ControlFiscalIdentificativo2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ControlFiscalIdentificativo2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Email", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Email", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_VendedorNIF", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VendedorNIF", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Sistema", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Sistema", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Fiscal_Largo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Fiscal_Largo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [FacturasSustitutivas_Cabecera] ([Serie], [Numero], [Fecha], [Codigo"& _ 
                "_Cliente], [Nombre_Cliente], [Direccion_Cliente], [CP_Cliente], [Poblacion_Clien"& _ 
                "te], [NIF_Cliente], [TipoDocumento_Cliente], [CodigoPaisResidencia_Cliente], [Con"& _ 
                "trolFiscalIdentificativo], [ControlFiscalQR], [ControlFiscalIdentificativo1], [C"& _ 
                "ontrolFiscalIdentificativo2], [Email], [VendedorNIF], [Fecha_Sistema], [Nombre_F"& _ 
                "iscal_Largo]) VALUES (@Serie, @Numero, @Fecha, @Codigo_Cliente, @Nombre_Cliente,"& _ 
                " @Direccion_Cliente, @CP_Cliente, @Poblacion_Cliente, @NIF_Cliente, @TipoDocumen"& _ 
                "to_Cliente, @CodigoPaisResidencia_Cliente, @ControlFiscalIdentificativo, @Contro"& _ 
                "lFiscalQR, @ControlFiscalIdentificativo1, @ControlFiscalIdentificativo2, @Email,"& _ 
                " @VendedorNIF, @Fecha_Sistema, @Nombre_Fiscal_Largo);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Serie, Numero, Fecha, Codigo_Client"& _ 
                "e, Nombre_Cliente, Direccion_Cliente, CP_Cliente, Poblacion_Cliente, NIF_Cliente"& _ 
                ", TipoDocumento_Cliente, CodigoPaisResidencia_Cliente, ControlFiscalIdentificativ"& _ 
                "o, ControlFiscalQR, ControlFiscalIdentificativo1, ControlFiscalIdentificativo2, "& _ 
                "Email, VendedorNIF, Fecha_Sistema, Nombre_Fiscal_Largo FROM FacturasSustitutivas"& _ 
                "_Cabecera WHERE (Numero = @Numero) AND (Serie = @Serie)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Serie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Numero", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 8, 0, "Numero", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Cliente", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Direccion_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Direccion_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CP_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CP_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Poblacion_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Poblacion_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NIF_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NIF_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoDocumento_Cliente", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "TipoDocumento_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodigoPaisResidencia_Cliente", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodigoPaisResidencia_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ControlFiscalIdentificativo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ControlFiscalIdentificativo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ControlFiscalQR", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ControlFiscalQR", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ControlFiscalIdentificativo1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ControlFiscalIdentificativo1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ControlFiscalIdentificativo2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ControlFiscalIdentificativo2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Email", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Email", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VendedorNIF", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VendedorNIF", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Sistema", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Sistema", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Fiscal_Largo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Fiscal_Largo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [FacturasSustitutivas_Cabecera] SET [Serie] = @Serie, [Numero] = @Numero, "& _ 
                "[Fecha] = @Fecha, [Codigo_Cliente] = @Codigo_Cliente, [Nombre_Cliente] = @Nombre"& _ 
                "_Cliente, [Direccion_Cliente] = @Direccion_Cliente, [CP_Cliente] = @CP_Cliente, "& _ 
                "[Poblacion_Cliente] = @Poblacion_Cliente, [NIF_Cliente] = @NIF_Cliente, [TipoDoc"& _ 
                "umento_Cliente] = @TipoDocumento_Cliente, [CodigoPaisResidencia_Cliente] = @Codi"& _ 
                "goPaisResidencia_Cliente, [ControlFiscalIdentificativo] = @ControlFiscalIdentifi"& _ 
                "cativo, [ControlFiscalQR] = @ControlFiscalQR, [ControlFiscalIdentificativo1] = @"& _ 
                "ControlFiscalIdentificativo1, [ControlFiscalIdentificativo2] = @ControlFiscalIde"& _ 
                "ntificativo2, [Email] = @Email, [VendedorNIF] = @VendedorNIF, [Fecha_Sistema] = "& _ 
                "@Fecha_Sistema, [Nombre_Fiscal_Largo] = @Nombre_Fiscal_Largo WHERE (([Serie] = @"& _ 
                "Original_Serie) AND ([Numero] = @Original_Numero) AND ([Fecha] = @Original_Fecha"& _ 
                ") AND ([Codigo_Cliente] = @Original_Codigo_Cliente) AND ([Nombre_Cliente] = @Ori"& _ 
                "ginal_Nombre_Cliente) AND ([Direccion_Cliente] = @Original_Direccion_Cliente) AN"& _ 
                "D ([CP_Cliente] = @Original_CP_Cliente) AND ([Poblacion_Cliente] = @Original_Pob"& _ 
                "lacion_Cliente) AND ([NIF_Cliente] = @Original_NIF_Cliente) AND ([TipoDocumento_"& _ 
                "Cliente] = @Original_TipoDocumento_Cliente) AND ([CodigoPaisResidencia_Cliente] "& _ 
                "= @Original_CodigoPaisResidencia_Cliente) AND ([ControlFiscalIdentificativo] = @O"& _ 
                "riginal_ControlFiscalIdentificativo) AND ([ControlFiscalQR] = @Original_ControlF"& _ 
                "iscalQR) AND ([ControlFiscalIdentificativo1] = @Original_ControlFiscalIdentifica"& _ 
                "tivo1) AND ([ControlFiscalIdentificativo2] = @Original_ControlFiscalIdentificati"& _ 
                "vo2) AND ([Email] = @Original_Email) AND ([VendedorNIF] = @Original_VendedorNIF)"& _ 
                " AND ([Fecha_Sistema] = @Original_Fecha_Sistema) AND ([Nombre_Fiscal_Largo] = @O"& _ 
                "riginal_Nombre_Fiscal_Largo));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Serie, Numero, Fecha, Codigo_Client"& _ 
                "e, Nombre_Cliente, Direccion_Cliente, CP_Cliente, Poblacion_Cliente, NIF_Cliente"& _ 
                ", TipoDocumento_Cliente, CodigoPaisResidencia_Cliente, ControlFiscalIdentificativ"& _ 
                "o, ControlFiscalQR, ControlFiscalIdentificativo1, ControlFiscalIdentificativo2, "& _ 
                "Email, VendedorNIF, Fecha_Sistema, Nombre_Fiscal_Largo FROM FacturasSustitutivas"& _ 
                "_Cabecera WHERE (Numero = @Numero) AND (Serie = @Serie)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Serie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Numero", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 8, 0, "Numero", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Cliente", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Direccion_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Direccion_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CP_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CP_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Poblacion_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Poblacion_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NIF_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NIF_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoDocumento_Cliente", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "TipoDocumento_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodigoPaisResidencia_Cliente", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodigoPaisResidencia_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ControlFiscalIdentificativo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ControlFiscalIdentificativo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ControlFiscalQR", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ControlFiscalQR", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ControlFiscalIdentificativo1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ControlFiscalIdentificativo1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ControlFiscalIdentificativo2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ControlFiscalIdentificativo2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Email", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Email", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VendedorNIF", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VendedorNIF", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Sistema", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Sistema", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Fiscal_Largo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Fiscal_Largo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Serie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Numero", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 8, 0, "Numero", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Cliente", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo_Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Direccion_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Direccion_Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CP_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CP_Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Poblacion_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Poblacion_Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NIF_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NIF_Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TipoDocumento_Cliente", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "TipoDocumento_Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodigoPaisResidencia_Cliente", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodigoPaisResidencia_Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ControlFiscalIdentificativo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ControlFiscalIdentificativo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ControlFiscalQR", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ControlFiscalQR", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ControlFiscalIdentificativo1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ControlFiscalIdentificativo1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ControlFiscalIdentificativo2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ControlFiscalIdentificativo2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Email", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Email", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_VendedorNIF", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VendedorNIF", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Sistema", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Sistema", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT        Serie, Numero, Fecha, Codigo_Cliente, Nombre_Cliente, Direccion_C"& _ 
                "liente, CP_Cliente, Poblacion_Cliente, NIF_Cliente, TipoDocumento_Cliente, Codig"& _ 
                "oPaisResidencia_Cliente, ControlFiscalIdentificativo, ControlFiscalQR, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                "& _ 
                "         ControlFiscalIdentificativo1, ControlFiscalIdentificativo2, Email, VendedorNI"& _ 
                "F, Fecha_Sistema, Nombre_Fiscal_Largo"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            FacturasSustitutivas_C"& _ 
                "abecera"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsFacturasSustitutivas.FacturasSustitutivas_CabeceraDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsFacturasSustitutivas.FacturasSustitutivas_CabeceraDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsFacturasSustitutivas.FacturasSustitutivas_CabeceraDataTable = New DsFacturasSustitutivas.FacturasSustitutivas_CabeceraDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsFacturasSustitutivas.FacturasSustitutivas_CabeceraDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsFacturasSustitutivas) As Integer
            Return Me.Adapter.Update(dataSet, "FacturasSustitutivas_Cabecera")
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
        Public Overloads Overridable Function Delete(ByVal Original_Serie As String, ByVal Original_Numero As Decimal, ByVal Original_Fecha As Date, ByVal Original_Codigo_Cliente As Decimal, ByVal Original_Nombre_Cliente As String, ByVal Original_Direccion_Cliente As String, ByVal Original_CP_Cliente As String, ByVal Original_Poblacion_Cliente As String, ByVal Original_NIF_Cliente As String, ByVal Original_TipoDocumento_Cliente As Decimal, ByVal Original_CodigoPaisResidencia_Cliente As Integer, ByVal Original_ControlFiscalIdentificativo As String, ByVal Original_ControlFiscalQR As String, ByVal Original_ControlFiscalIdentificativo1 As String, ByVal Original_ControlFiscalIdentificativo2 As String, ByVal Original_Email As String, ByVal Original_VendedorNIF As String, ByVal Original_Fecha_Sistema As Date, ByVal Original_Nombre_Fiscal_Largo As String) As Integer
            If (Original_Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Serie")
            Else
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Serie,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Numero,Decimal)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Fecha,Date)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Codigo_Cliente,Decimal)
            If (Original_Nombre_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Cliente")
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Nombre_Cliente,String)
            End If
            If (Original_Direccion_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Direccion_Cliente")
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Direccion_Cliente,String)
            End If
            If (Original_CP_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CP_Cliente")
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_CP_Cliente,String)
            End If
            If (Original_Poblacion_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Poblacion_Cliente")
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Poblacion_Cliente,String)
            End If
            If (Original_NIF_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_NIF_Cliente")
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_NIF_Cliente,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_TipoDocumento_Cliente,Decimal)
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_CodigoPaisResidencia_Cliente,Integer)
            If (Original_ControlFiscalIdentificativo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ControlFiscalIdentificativo")
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_ControlFiscalIdentificativo,String)
            End If
            If (Original_ControlFiscalQR Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ControlFiscalQR")
            Else
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_ControlFiscalQR,String)
            End If
            If (Original_ControlFiscalIdentificativo1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ControlFiscalIdentificativo1")
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_ControlFiscalIdentificativo1,String)
            End If
            If (Original_ControlFiscalIdentificativo2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ControlFiscalIdentificativo2")
            Else
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_ControlFiscalIdentificativo2,String)
            End If
            If (Original_Email Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Email")
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_Email,String)
            End If
            If (Original_VendedorNIF Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_VendedorNIF")
            Else
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_VendedorNIF,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_Fecha_Sistema,Date)
            If (Original_Nombre_Fiscal_Largo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Fiscal_Largo")
            Else
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_Nombre_Fiscal_Largo,String)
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
        Public Overloads Overridable Function Insert(ByVal Serie As String, ByVal Numero As Decimal, ByVal Fecha As Date, ByVal Codigo_Cliente As Decimal, ByVal Nombre_Cliente As String, ByVal Direccion_Cliente As String, ByVal CP_Cliente As String, ByVal Poblacion_Cliente As String, ByVal NIF_Cliente As String, ByVal TipoDocumento_Cliente As Decimal, ByVal CodigoPaisResidencia_Cliente As Integer, ByVal ControlFiscalIdentificativo As String, ByVal ControlFiscalQR As String, ByVal ControlFiscalIdentificativo1 As String, ByVal ControlFiscalIdentificativo2 As String, ByVal Email As String, ByVal VendedorNIF As String, ByVal Fecha_Sistema As Date, ByVal Nombre_Fiscal_Largo As String) As Integer
            If (Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Serie")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(Serie,String)
            End If
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(Numero,Decimal)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(Fecha,Date)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(Codigo_Cliente,Decimal)
            If (Nombre_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Cliente")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Nombre_Cliente,String)
            End If
            If (Direccion_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Direccion_Cliente")
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Direccion_Cliente,String)
            End If
            If (CP_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CP_Cliente")
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(CP_Cliente,String)
            End If
            If (Poblacion_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Poblacion_Cliente")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(Poblacion_Cliente,String)
            End If
            If (NIF_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NIF_Cliente")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(NIF_Cliente,String)
            End If
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(TipoDocumento_Cliente,Decimal)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(CodigoPaisResidencia_Cliente,Integer)
            If (ControlFiscalIdentificativo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ControlFiscalIdentificativo")
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(ControlFiscalIdentificativo,String)
            End If
            If (ControlFiscalQR Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ControlFiscalQR")
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(ControlFiscalQR,String)
            End If
            If (ControlFiscalIdentificativo1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ControlFiscalIdentificativo1")
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(ControlFiscalIdentificativo1,String)
            End If
            If (ControlFiscalIdentificativo2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ControlFiscalIdentificativo2")
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(ControlFiscalIdentificativo2,String)
            End If
            If (Email Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Email")
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(Email,String)
            End If
            If (VendedorNIF Is Nothing) Then
                Throw New Global.System.ArgumentNullException("VendedorNIF")
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(VendedorNIF,String)
            End If
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(Fecha_Sistema,Date)
            If (Nombre_Fiscal_Largo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Fiscal_Largo")
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(Nombre_Fiscal_Largo,String)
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
        Public Overloads Overridable Function Update(ByVal Serie As String, ByVal Numero As Decimal, ByVal Fecha As Date, ByVal Codigo_Cliente As Decimal, ByVal Nombre_Cliente As String, ByVal Direccion_Cliente As String, ByVal CP_Cliente As String, ByVal Poblacion_Cliente As String, ByVal NIF_Cliente As String, ByVal TipoDocumento_Cliente As Decimal, ByVal CodigoPaisResidencia_Cliente As Integer, ByVal ControlFiscalIdentificativo As String, ByVal ControlFiscalQR As String, ByVal ControlFiscalIdentificativo1 As String, ByVal ControlFiscalIdentificativo2 As String, ByVal Email As String, ByVal VendedorNIF As String, ByVal Fecha_Sistema As Date, ByVal Nombre_Fiscal_Largo As String, ByVal Original_Serie As String, ByVal Original_Numero As Decimal, ByVal Original_Fecha As Date, ByVal Original_Codigo_Cliente As Decimal, ByVal Original_Nombre_Cliente As String, ByVal Original_Direccion_Cliente As String, ByVal Original_CP_Cliente As String, ByVal Original_Poblacion_Cliente As String, ByVal Original_NIF_Cliente As String, ByVal Original_TipoDocumento_Cliente As Decimal, ByVal Original_CodigoPaisResidencia_Cliente As Integer, ByVal Original_ControlFiscalIdentificativo As String, ByVal Original_ControlFiscalQR As String, ByVal Original_ControlFiscalIdentificativo1 As String, ByVal Original_ControlFiscalIdentificativo2 As String, ByVal Original_Email As String, ByVal Original_VendedorNIF As String, ByVal Original_Fecha_Sistema As Date, ByVal Original_Nombre_Fiscal_Largo As String) As Integer
            If (Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Serie")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Serie,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Numero,Decimal)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Fecha,Date)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Codigo_Cliente,Decimal)
            If (Nombre_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Nombre_Cliente,String)
            End If
            If (Direccion_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Direccion_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Direccion_Cliente,String)
            End If
            If (CP_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CP_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(CP_Cliente,String)
            End If
            If (Poblacion_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Poblacion_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Poblacion_Cliente,String)
            End If
            If (NIF_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NIF_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(NIF_Cliente,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(TipoDocumento_Cliente,Decimal)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(CodigoPaisResidencia_Cliente,Integer)
            If (ControlFiscalIdentificativo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ControlFiscalIdentificativo")
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(ControlFiscalIdentificativo,String)
            End If
            If (ControlFiscalQR Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ControlFiscalQR")
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(ControlFiscalQR,String)
            End If
            If (ControlFiscalIdentificativo1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ControlFiscalIdentificativo1")
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(ControlFiscalIdentificativo1,String)
            End If
            If (ControlFiscalIdentificativo2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ControlFiscalIdentificativo2")
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(ControlFiscalIdentificativo2,String)
            End If
            If (Email Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Email")
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Email,String)
            End If
            If (VendedorNIF Is Nothing) Then
                Throw New Global.System.ArgumentNullException("VendedorNIF")
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(VendedorNIF,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Fecha_Sistema,Date)
            If (Nombre_Fiscal_Largo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Fiscal_Largo")
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Nombre_Fiscal_Largo,String)
            End If
            If (Original_Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Serie")
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_Serie,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_Numero,Decimal)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_Fecha,Date)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_Codigo_Cliente,Decimal)
            If (Original_Nombre_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_Nombre_Cliente,String)
            End If
            If (Original_Direccion_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Direccion_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_Direccion_Cliente,String)
            End If
            If (Original_CP_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CP_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_CP_Cliente,String)
            End If
            If (Original_Poblacion_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Poblacion_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_Poblacion_Cliente,String)
            End If
            If (Original_NIF_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_NIF_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_NIF_Cliente,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_TipoDocumento_Cliente,Decimal)
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_CodigoPaisResidencia_Cliente,Integer)
            If (Original_ControlFiscalIdentificativo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ControlFiscalIdentificativo")
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Original_ControlFiscalIdentificativo,String)
            End If
            If (Original_ControlFiscalQR Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ControlFiscalQR")
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Original_ControlFiscalQR,String)
            End If
            If (Original_ControlFiscalIdentificativo1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ControlFiscalIdentificativo1")
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Original_ControlFiscalIdentificativo1,String)
            End If
            If (Original_ControlFiscalIdentificativo2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ControlFiscalIdentificativo2")
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Original_ControlFiscalIdentificativo2,String)
            End If
            If (Original_Email Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Email")
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Original_Email,String)
            End If
            If (Original_VendedorNIF Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_VendedorNIF")
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Original_VendedorNIF,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Original_Fecha_Sistema,Date)
            If (Original_Nombre_Fiscal_Largo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Fiscal_Largo")
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Original_Nombre_Fiscal_Largo,String)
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
        Public Overloads Overridable Function Update(ByVal Fecha As Date, ByVal Codigo_Cliente As Decimal, ByVal Nombre_Cliente As String, ByVal Direccion_Cliente As String, ByVal CP_Cliente As String, ByVal Poblacion_Cliente As String, ByVal NIF_Cliente As String, ByVal TipoDocumento_Cliente As Decimal, ByVal CodigoPaisResidencia_Cliente As Integer, ByVal ControlFiscalIdentificativo As String, ByVal ControlFiscalQR As String, ByVal ControlFiscalIdentificativo1 As String, ByVal ControlFiscalIdentificativo2 As String, ByVal Email As String, ByVal VendedorNIF As String, ByVal Fecha_Sistema As Date, ByVal Nombre_Fiscal_Largo As String, ByVal Original_Serie As String, ByVal Original_Numero As Decimal, ByVal Original_Fecha As Date, ByVal Original_Codigo_Cliente As Decimal, ByVal Original_Nombre_Cliente As String, ByVal Original_Direccion_Cliente As String, ByVal Original_CP_Cliente As String, ByVal Original_Poblacion_Cliente As String, ByVal Original_NIF_Cliente As String, ByVal Original_TipoDocumento_Cliente As Decimal, ByVal Original_CodigoPaisResidencia_Cliente As Integer, ByVal Original_ControlFiscalIdentificativo As String, ByVal Original_ControlFiscalQR As String, ByVal Original_ControlFiscalIdentificativo1 As String, ByVal Original_ControlFiscalIdentificativo2 As String, ByVal Original_Email As String, ByVal Original_VendedorNIF As String, ByVal Original_Fecha_Sistema As Date, ByVal Original_Nombre_Fiscal_Largo As String) As Integer
            Return Me.Update(Original_Serie, Original_Numero, Fecha, Codigo_Cliente, Nombre_Cliente, Direccion_Cliente, CP_Cliente, Poblacion_Cliente, NIF_Cliente, TipoDocumento_Cliente, CodigoPaisResidencia_Cliente, ControlFiscalIdentificativo, ControlFiscalQR, ControlFiscalIdentificativo1, ControlFiscalIdentificativo2, Email, VendedorNIF, Fecha_Sistema, Nombre_Fiscal_Largo, Original_Serie, Original_Numero, Original_Fecha, Original_Codigo_Cliente, Original_Nombre_Cliente, Original_Direccion_Cliente, Original_CP_Cliente, Original_Poblacion_Cliente, Original_NIF_Cliente, Original_TipoDocumento_Cliente, Original_CodigoPaisResidencia_Cliente, Original_ControlFiscalIdentificativo, Original_ControlFiscalQR, Original_ControlFiscalIdentificativo1, Original_ControlFiscalIdentificativo2, Original_Email, Original_VendedorNIF, Original_Fecha_Sistema, Original_Nombre_Fiscal_Largo)
        End Function
    End Class
    
End Namespace
