Option Strict Off
Option Explicit On

Namespace DsPresupuestosTpvTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class PresupuestosTpv_CabeceraTableAdapter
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
            tableMapping.DataSetTable = "PresupuestosTpv_Cabecera"
            tableMapping.ColumnMappings.Add("Numero", "Numero")
            tableMapping.ColumnMappings.Add("Fecha", "Fecha")
            tableMapping.ColumnMappings.Add("Codigo_Cliente", "Codigo_Cliente")
            tableMapping.ColumnMappings.Add("Nombre_Cliente", "Nombre_Cliente")
            tableMapping.ColumnMappings.Add("Telefono_Cliente", "Telefono_Cliente")
            tableMapping.ColumnMappings.Add("Importe", "Importe")
            tableMapping.ColumnMappings.Add("Empleado", "Empleado")
            tableMapping.ColumnMappings.Add("Dto_Pct", "Dto_Pct")
            tableMapping.ColumnMappings.Add("Nota_Cabecera1", "Nota_Cabecera1")
            tableMapping.ColumnMappings.Add("Nota_Cabecera2", "Nota_Cabecera2")
            tableMapping.ColumnMappings.Add("Nota_Cabecera3", "Nota_Cabecera3")
            tableMapping.ColumnMappings.Add("PasadoA_Comanda", "PasadoA_Comanda")
            tableMapping.ColumnMappings.Add("NombreFiscal_Cliente", "NombreFiscal_Cliente")
            tableMapping.ColumnMappings.Add("Pais_Cliente", "Pais_Cliente")
            tableMapping.ColumnMappings.Add("CP_Cliente", "CP_Cliente")
            tableMapping.ColumnMappings.Add("Direccion_Cliente", "Direccion_Cliente")
            tableMapping.ColumnMappings.Add("NIF_Cliente", "NIF_Cliente")
            tableMapping.ColumnMappings.Add("Poblacion_Cliente", "Poblacion_Cliente")
            tableMapping.ColumnMappings.Add("Provincia_Cliente", "Provincia_Cliente")
            tableMapping.ColumnMappings.Add("CodigoPais_Cliente", "CodigoPais_Cliente")
            tableMapping.ColumnMappings.Add("Email_Cliente", "Email_Cliente")
            tableMapping.ColumnMappings.Add("TipoDocumento_Cliente", "TipoDocumento_Cliente")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[PresupuestosTpv_Cabecera] WHERE (([Numero] = @Original_Numero"& _ 
                ") AND ([Fecha] = @Original_Fecha) AND ([Codigo_Cliente] = @Original_Codigo_Clie"& _ 
                "nte) AND ([Nombre_Cliente] = @Original_Nombre_Cliente) AND ([Telefono_Cliente] "& _ 
                "= @Original_Telefono_Cliente) AND ([Importe] = @Original_Importe) AND ([Empleado"& _ 
                "] = @Original_Empleado) AND ([Dto_Pct] = @Original_Dto_Pct) AND ([Nota_Cabecera"& _ 
                "1] = @Original_Nota_Cabecera1) AND ([Nota_Cabecera2] = @Original_Nota_Cabecera2)"& _ 
                " AND ([Nota_Cabecera3] = @Original_Nota_Cabecera3) AND ([PasadoA_Comanda] = @Ori"& _ 
                "ginal_PasadoA_Comanda) AND ([NombreFiscal_Cliente] = @Original_NombreFiscal_Clie"& _ 
                "nte) AND ([Pais_Cliente] = @Original_Pais_Cliente) AND ([CP_Cliente] = @Original"& _ 
                "_CP_Cliente) AND ([Direccion_Cliente] = @Original_Direccion_Cliente) AND ([NIF_"& _ 
                "Cliente] = @Original_NIF_Cliente) AND ([Poblacion_Cliente] = @Original_Poblacion"& _ 
                "_Cliente) AND ([Provincia_Cliente] = @Original_Provincia_Cliente) AND ([Codigo"& _ 
                "Pais_Cliente] = @Original_CodigoPais_Cliente) AND ([Email_Cliente] = @Original_E"& _ 
                "mail_Cliente) AND ([TipoDocumento_Cliente] = @Original_TipoDocumento_Cliente))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Numero", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 0, "Numero", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Cliente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo_Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Telefono_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Telefono_Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Empleado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Empleado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dto_Pct", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "Dto_Pct", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nota_Cabecera1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nota_Cabecera1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nota_Cabecera2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nota_Cabecera2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nota_Cabecera3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nota_Cabecera3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PasadoA_Comanda", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PasadoA_Comanda", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NombreFiscal_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NombreFiscal_Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pais_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pais_Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CP_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CP_Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Direccion_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Direccion_Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NIF_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NIF_Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Poblacion_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Poblacion_Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Provincia_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Provincia_Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodigoPais_Cliente", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodigoPais_Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Email_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Email_Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TipoDocumento_Cliente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "TipoDocumento_Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[PresupuestosTpv_Cabecera] ([Numero], [Fecha], [Codigo_Cliente]"& _ 
                ", [Nombre_Cliente], [Telefono_Cliente], [Importe], [Empleado], [Dto_Pct], [Nota_"& _ 
                "Cabecera1], [Nota_Cabecera2], [Nota_Cabecera3], [PasadoA_Comanda], [NombreFiscal"& _ 
                "_Cliente], [Pais_Cliente], [CP_Cliente], [Direccion_Cliente], [NIF_Cliente], [Po"& _ 
                "blacion_Cliente], [Provincia_Cliente], [CodigoPais_Cliente], [Email_Cliente], ["& _ 
                "TipoDocumento_Cliente]) VALUES (@Numero, @Fecha, @Codigo_Cliente, @Nombre_Client"& _ 
                "e, @Telefono_Cliente, @Importe, @Empleado, @Dto_Pct, @Nota_Cabecera1, @Nota_Cabe"& _ 
                "cera2, @Nota_Cabecera3, @PasadoA_Comanda, @NombreFiscal_Cliente, @Pais_Cliente, "& _ 
                "@CP_Cliente, @Direccion_Cliente, @NIF_Cliente, @Poblacion_Cliente, @Provincia_Cl"& _ 
                "iente, @CodigoPais_Cliente, @Email_Cliente, @TipoDocumento_Cliente);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "SELECT Numero, Fecha, Codigo_Cliente, Nombre_Cliente, Telefono_Cliente, Importe,"& _ 
                " Empleado, Dto_Pct, Nota_Cabecera1, Nota_Cabecera2, Nota_Cabecera3, PasadoA_Coma"& _ 
                "nda, NombreFiscal_Cliente, Pais_Cliente, CP_Cliente, Direccion_Cliente, NIF_Clie"& _ 
                "nte, Poblacion_Cliente, Provincia_Cliente, CodigoPais_Cliente, Email_Cliente, Ti"& _ 
                "poDocumento_Cliente FROM PresupuestosTpv_Cabecera WHERE (Numero = @Numero)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Numero", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 0, "Numero", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Cliente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Telefono_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Telefono_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Empleado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Empleado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dto_Pct", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "Dto_Pct", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nota_Cabecera1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nota_Cabecera1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nota_Cabecera2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nota_Cabecera2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nota_Cabecera3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nota_Cabecera3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PasadoA_Comanda", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PasadoA_Comanda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NombreFiscal_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NombreFiscal_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pais_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pais_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CP_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CP_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Direccion_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Direccion_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NIF_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NIF_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Poblacion_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Poblacion_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Provincia_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Provincia_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodigoPais_Cliente", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodigoPais_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Email_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Email_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoDocumento_Cliente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "TipoDocumento_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[PresupuestosTpv_Cabecera] SET [Numero] = @Numero, [Fecha] = @Fecha,"& _ 
                " [Codigo_Cliente] = @Codigo_Cliente, [Nombre_Cliente] = @Nombre_Cliente, [Telefo"& _ 
                "no_Cliente] = @Telefono_Cliente, [Importe] = @Importe, [Empleado] = @Empleado, ["& _ 
                "Dto_Pct] = @Dto_Pct, [Nota_Cabecera1] = @Nota_Cabecera1, [Nota_Cabecera2] = @Not"& _ 
                "a_Cabecera2, [Nota_Cabecera3] = @Nota_Cabecera3, [PasadoA_Comanda] = @PasadoA_Co"& _ 
                "manda, [NombreFiscal_Cliente] = @NombreFiscal_Cliente, [Pais_Cliente] = @Pais_Cl"& _ 
                "iente, [CP_Cliente] = @CP_Cliente, [Direccion_Cliente] = @Direccion_Cliente, [NI"& _ 
                "F_Cliente] = @NIF_Cliente, [Poblacion_Cliente] = @Poblacion_Cliente, [Provincia_"& _ 
                "Cliente] = @Provincia_Cliente, [CodigoPais_Cliente] = @CodigoPais_Cliente, [Emai"& _ 
                "l_Cliente] = @Email_Cliente, [TipoDocumento_Cliente] = @TipoDocumento_Cliente WH"& _ 
                "ERE (([Numero] = @Original_Numero) AND ([Fecha] = @Original_Fecha) AND ([Codigo_"& _ 
                "Cliente] = @Original_Codigo_Cliente) AND ([Nombre_Cliente] = @Original_Nombre_Cl"& _ 
                "iente) AND ([Telefono_Cliente] = @Original_Telefono_Cliente) AND ([Importe] = @O"& _ 
                "riginal_Importe) AND ([Empleado] = @Original_Empleado) AND ([Dto_Pct] = @Origina"& _ 
                "l_Dto_Pct) AND ([Nota_Cabecera1] = @Original_Nota_Cabecera1) AND ([Nota_Cabecera"& _ 
                "2] = @Original_Nota_Cabecera2) AND ([Nota_Cabecera3] = @Original_Nota_Cabecera3)"& _ 
                " AND ([PasadoA_Comanda] = @Original_PasadoA_Comanda) AND ([NombreFiscal_Cliente]"& _ 
                " = @Original_NombreFiscal_Cliente) AND ([Pais_Cliente] = @Original_Pais_Cliente)"& _ 
                " AND ([CP_Cliente] = @Original_CP_Cliente) AND ([Direccion_Cliente] = @Original_"& _ 
                "Direccion_Cliente) AND ([NIF_Cliente] = @Original_NIF_Cliente) AND ([Poblacion_Cl"& _ 
                "iente] = @Original_Poblacion_Cliente) AND ([Provincia_Cliente] = @Original_Provi"& _ 
                "ncia_Cliente) AND ([CodigoPais_Cliente] = @Original_CodigoPais_Cliente) AND ([Em"& _ 
                "ail_Cliente] = @Original_Email_Cliente) AND ([TipoDocumento_Cliente] = @Original"& _ 
                "_TipoDocumento_Cliente));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "SELECT Numero, Fecha, Codigo_Cliente, Nombre_Cliente, Telefono_Cliente, Importe,"& _ 
                " Empleado, Dto_Pct, Nota_Cabecera1, Nota_Cabecera2, Nota_Cabecera3, PasadoA_Coma"& _ 
                "nda, NombreFiscal_Cliente, Pais_Cliente, CP_Cliente, Direccion_Cliente, NIF_Clie"& _ 
                "nte, Poblacion_Cliente, Provincia_Cliente, CodigoPais_Cliente, Email_Cliente, Ti"& _ 
                "poDocumento_Cliente FROM PresupuestosTpv_Cabecera WHERE (Numero = @Numero)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Numero", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 0, "Numero", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Cliente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Telefono_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Telefono_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Empleado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Empleado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dto_Pct", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "Dto_Pct", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nota_Cabecera1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nota_Cabecera1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nota_Cabecera2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nota_Cabecera2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nota_Cabecera3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nota_Cabecera3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PasadoA_Comanda", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PasadoA_Comanda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NombreFiscal_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NombreFiscal_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pais_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pais_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CP_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CP_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Direccion_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Direccion_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NIF_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NIF_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Poblacion_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Poblacion_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Provincia_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Provincia_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodigoPais_Cliente", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodigoPais_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Email_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Email_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoDocumento_Cliente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "TipoDocumento_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Numero", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 0, "Numero", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Cliente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo_Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Telefono_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Telefono_Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Empleado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Empleado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dto_Pct", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "Dto_Pct", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nota_Cabecera1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nota_Cabecera1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nota_Cabecera2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nota_Cabecera2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nota_Cabecera3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nota_Cabecera3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PasadoA_Comanda", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PasadoA_Comanda", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NombreFiscal_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NombreFiscal_Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pais_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pais_Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CP_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CP_Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Direccion_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Direccion_Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NIF_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NIF_Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Poblacion_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Poblacion_Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Provincia_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Provincia_Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodigoPais_Cliente", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodigoPais_Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Email_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Email_Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TipoDocumento_Cliente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "TipoDocumento_Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT Numero, Fecha, Codigo_Cliente, Nombre_Cliente, Telefono_Cliente, Importe,"& _ 
                " Empleado, Dto_Pct, Nota_Cabecera1, Nota_Cabecera2, Nota_Cabecera3, PasadoA_Coma"& _ 
                "nda, NombreFiscal_Cliente, Pais_Cliente, CP_Cliente, Direccion_Cliente, NIF_Clie"& _ 
                "nte, Poblacion_Cliente, Provincia_Cliente, CodigoPais_Cliente, Email_Cliente, Ti"& _ 
                "poDocumento_Cliente FROM dbo.PresupuestosTpv_Cabecera"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsPresupuestosTpv.PresupuestosTpv_CabeceraDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsPresupuestosTpv.PresupuestosTpv_CabeceraDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsPresupuestosTpv.PresupuestosTpv_CabeceraDataTable = New DsPresupuestosTpv.PresupuestosTpv_CabeceraDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsPresupuestosTpv.PresupuestosTpv_CabeceraDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsPresupuestosTpv) As Integer
            Return Me.Adapter.Update(dataSet, "PresupuestosTpv_Cabecera")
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
        Public Overloads Overridable Function Delete(ByVal Original_Numero As Decimal, ByVal Original_Fecha As Date, ByVal Original_Codigo_Cliente As Decimal, ByVal Original_Nombre_Cliente As String, ByVal Original_Telefono_Cliente As String, ByVal Original_Importe As Decimal, ByVal Original_Empleado As Decimal, ByVal Original_Dto_Pct As Decimal, ByVal Original_Nota_Cabecera1 As String, ByVal Original_Nota_Cabecera2 As String, ByVal Original_Nota_Cabecera3 As String, ByVal Original_PasadoA_Comanda As Boolean, ByVal Original_NombreFiscal_Cliente As String, ByVal Original_Pais_Cliente As String, ByVal Original_CP_Cliente As String, ByVal Original_Direccion_Cliente As String, ByVal Original_NIF_Cliente As String, ByVal Original_Poblacion_Cliente As String, ByVal Original_Provincia_Cliente As String, ByVal Original_CodigoPais_Cliente As Integer, ByVal Original_Email_Cliente As String, ByVal Original_TipoDocumento_Cliente As Decimal) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Numero,Decimal)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Fecha,Date)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Codigo_Cliente,Decimal)
            If (Original_Nombre_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Cliente")
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Nombre_Cliente,String)
            End If
            If (Original_Telefono_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Telefono_Cliente")
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Telefono_Cliente,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Importe,Decimal)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Empleado,Decimal)
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Dto_Pct,Decimal)
            If (Original_Nota_Cabecera1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nota_Cabecera1")
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Nota_Cabecera1,String)
            End If
            If (Original_Nota_Cabecera2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nota_Cabecera2")
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Nota_Cabecera2,String)
            End If
            If (Original_Nota_Cabecera3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nota_Cabecera3")
            Else
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Nota_Cabecera3,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_PasadoA_Comanda,Boolean)
            If (Original_NombreFiscal_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_NombreFiscal_Cliente")
            Else
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_NombreFiscal_Cliente,String)
            End If
            If (Original_Pais_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Pais_Cliente")
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_Pais_Cliente,String)
            End If
            If (Original_CP_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CP_Cliente")
            Else
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_CP_Cliente,String)
            End If
            If (Original_Direccion_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Direccion_Cliente")
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_Direccion_Cliente,String)
            End If
            If (Original_NIF_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_NIF_Cliente")
            Else
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_NIF_Cliente,String)
            End If
            If (Original_Poblacion_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Poblacion_Cliente")
            Else
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_Poblacion_Cliente,String)
            End If
            If (Original_Provincia_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Provincia_Cliente")
            Else
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_Provincia_Cliente,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_CodigoPais_Cliente,Integer)
            If (Original_Email_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Email_Cliente")
            Else
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_Email_Cliente,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_TipoDocumento_Cliente,Decimal)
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
        Public Overloads Overridable Function Insert(ByVal Numero As Decimal, ByVal Fecha As Date, ByVal Codigo_Cliente As Decimal, ByVal Nombre_Cliente As String, ByVal Telefono_Cliente As String, ByVal Importe As Decimal, ByVal Empleado As Decimal, ByVal Dto_Pct As Decimal, ByVal Nota_Cabecera1 As String, ByVal Nota_Cabecera2 As String, ByVal Nota_Cabecera3 As String, ByVal PasadoA_Comanda As Boolean, ByVal NombreFiscal_Cliente As String, ByVal Pais_Cliente As String, ByVal CP_Cliente As String, ByVal Direccion_Cliente As String, ByVal NIF_Cliente As String, ByVal Poblacion_Cliente As String, ByVal Provincia_Cliente As String, ByVal CodigoPais_Cliente As Integer, ByVal Email_Cliente As String, ByVal TipoDocumento_Cliente As Decimal) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Numero,Decimal)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(Fecha,Date)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(Codigo_Cliente,Decimal)
            If (Nombre_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Cliente")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Nombre_Cliente,String)
            End If
            If (Telefono_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Telefono_Cliente")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Telefono_Cliente,String)
            End If
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(Importe,Decimal)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(Empleado,Decimal)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(Dto_Pct,Decimal)
            If (Nota_Cabecera1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nota_Cabecera1")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(Nota_Cabecera1,String)
            End If
            If (Nota_Cabecera2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nota_Cabecera2")
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(Nota_Cabecera2,String)
            End If
            If (Nota_Cabecera3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nota_Cabecera3")
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(Nota_Cabecera3,String)
            End If
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(PasadoA_Comanda,Boolean)
            If (NombreFiscal_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NombreFiscal_Cliente")
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(NombreFiscal_Cliente,String)
            End If
            If (Pais_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Pais_Cliente")
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(Pais_Cliente,String)
            End If
            If (CP_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CP_Cliente")
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(CP_Cliente,String)
            End If
            If (Direccion_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Direccion_Cliente")
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(Direccion_Cliente,String)
            End If
            If (NIF_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NIF_Cliente")
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(NIF_Cliente,String)
            End If
            If (Poblacion_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Poblacion_Cliente")
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(Poblacion_Cliente,String)
            End If
            If (Provincia_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Provincia_Cliente")
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(Provincia_Cliente,String)
            End If
            Me.Adapter.InsertCommand.Parameters(19).Value = CType(CodigoPais_Cliente,Integer)
            If (Email_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Email_Cliente")
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(Email_Cliente,String)
            End If
            Me.Adapter.InsertCommand.Parameters(21).Value = CType(TipoDocumento_Cliente,Decimal)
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
        Public Overloads Overridable Function Update(ByVal Numero As Decimal, ByVal Fecha As Date, ByVal Codigo_Cliente As Decimal, ByVal Nombre_Cliente As String, ByVal Telefono_Cliente As String, ByVal Importe As Decimal, ByVal Empleado As Decimal, ByVal Dto_Pct As Decimal, ByVal Nota_Cabecera1 As String, ByVal Nota_Cabecera2 As String, ByVal Nota_Cabecera3 As String, ByVal PasadoA_Comanda As Boolean, ByVal NombreFiscal_Cliente As String, ByVal Pais_Cliente As String, ByVal CP_Cliente As String, ByVal Direccion_Cliente As String, ByVal NIF_Cliente As String, ByVal Poblacion_Cliente As String, ByVal Provincia_Cliente As String, ByVal CodigoPais_Cliente As Integer, ByVal Email_Cliente As String, ByVal TipoDocumento_Cliente As Decimal, ByVal Original_Numero As Decimal, ByVal Original_Fecha As Date, ByVal Original_Codigo_Cliente As Decimal, ByVal Original_Nombre_Cliente As String, ByVal Original_Telefono_Cliente As String, ByVal Original_Importe As Decimal, ByVal Original_Empleado As Decimal, ByVal Original_Dto_Pct As Decimal, ByVal Original_Nota_Cabecera1 As String, ByVal Original_Nota_Cabecera2 As String, ByVal Original_Nota_Cabecera3 As String, ByVal Original_PasadoA_Comanda As Boolean, ByVal Original_NombreFiscal_Cliente As String, ByVal Original_Pais_Cliente As String, ByVal Original_CP_Cliente As String, ByVal Original_Direccion_Cliente As String, ByVal Original_NIF_Cliente As String, ByVal Original_Poblacion_Cliente As String, ByVal Original_Provincia_Cliente As String, ByVal Original_CodigoPais_Cliente As Integer, ByVal Original_Email_Cliente As String, ByVal Original_TipoDocumento_Cliente As Decimal) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Numero,Decimal)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Fecha,Date)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Codigo_Cliente,Decimal)
            If (Nombre_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Nombre_Cliente,String)
            End If
            If (Telefono_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Telefono_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Telefono_Cliente,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Importe,Decimal)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Empleado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Dto_Pct,Decimal)
            If (Nota_Cabecera1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nota_Cabecera1")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Nota_Cabecera1,String)
            End If
            If (Nota_Cabecera2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nota_Cabecera2")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Nota_Cabecera2,String)
            End If
            If (Nota_Cabecera3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nota_Cabecera3")
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Nota_Cabecera3,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(PasadoA_Comanda,Boolean)
            If (NombreFiscal_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NombreFiscal_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(NombreFiscal_Cliente,String)
            End If
            If (Pais_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Pais_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Pais_Cliente,String)
            End If
            If (CP_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CP_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(CP_Cliente,String)
            End If
            If (Direccion_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Direccion_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Direccion_Cliente,String)
            End If
            If (NIF_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NIF_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(NIF_Cliente,String)
            End If
            If (Poblacion_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Poblacion_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Poblacion_Cliente,String)
            End If
            If (Provincia_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Provincia_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Provincia_Cliente,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(CodigoPais_Cliente,Integer)
            If (Email_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Email_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Email_Cliente,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(TipoDocumento_Cliente,Decimal)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_Numero,Decimal)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_Fecha,Date)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_Codigo_Cliente,Decimal)
            If (Original_Nombre_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_Nombre_Cliente,String)
            End If
            If (Original_Telefono_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Telefono_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_Telefono_Cliente,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_Importe,Decimal)
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_Empleado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_Dto_Pct,Decimal)
            If (Original_Nota_Cabecera1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nota_Cabecera1")
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Original_Nota_Cabecera1,String)
            End If
            If (Original_Nota_Cabecera2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nota_Cabecera2")
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Original_Nota_Cabecera2,String)
            End If
            If (Original_Nota_Cabecera3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nota_Cabecera3")
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Original_Nota_Cabecera3,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Original_PasadoA_Comanda,Boolean)
            If (Original_NombreFiscal_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_NombreFiscal_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Original_NombreFiscal_Cliente,String)
            End If
            If (Original_Pais_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Pais_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Original_Pais_Cliente,String)
            End If
            If (Original_CP_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CP_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Original_CP_Cliente,String)
            End If
            If (Original_Direccion_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Direccion_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Original_Direccion_Cliente,String)
            End If
            If (Original_NIF_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_NIF_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Original_NIF_Cliente,String)
            End If
            If (Original_Poblacion_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Poblacion_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Original_Poblacion_Cliente,String)
            End If
            If (Original_Provincia_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Provincia_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Original_Provincia_Cliente,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Original_CodigoPais_Cliente,Integer)
            If (Original_Email_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Email_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Original_Email_Cliente,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Original_TipoDocumento_Cliente,Decimal)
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
        Public Overloads Overridable Function Update(ByVal Fecha As Date, ByVal Codigo_Cliente As Decimal, ByVal Nombre_Cliente As String, ByVal Telefono_Cliente As String, ByVal Importe As Decimal, ByVal Empleado As Decimal, ByVal Dto_Pct As Decimal, ByVal Nota_Cabecera1 As String, ByVal Nota_Cabecera2 As String, ByVal Nota_Cabecera3 As String, ByVal PasadoA_Comanda As Boolean, ByVal NombreFiscal_Cliente As String, ByVal Pais_Cliente As String, ByVal CP_Cliente As String, ByVal Direccion_Cliente As String, ByVal NIF_Cliente As String, ByVal Poblacion_Cliente As String, ByVal Provincia_Cliente As String, ByVal CodigoPais_Cliente As Integer, ByVal Email_Cliente As String, ByVal TipoDocumento_Cliente As Decimal, ByVal Original_Numero As Decimal, ByVal Original_Fecha As Date, ByVal Original_Codigo_Cliente As Decimal, ByVal Original_Nombre_Cliente As String, ByVal Original_Telefono_Cliente As String, ByVal Original_Importe As Decimal, ByVal Original_Empleado As Decimal, ByVal Original_Dto_Pct As Decimal, ByVal Original_Nota_Cabecera1 As String, ByVal Original_Nota_Cabecera2 As String, ByVal Original_Nota_Cabecera3 As String, ByVal Original_PasadoA_Comanda As Boolean, ByVal Original_NombreFiscal_Cliente As String, ByVal Original_Pais_Cliente As String, ByVal Original_CP_Cliente As String, ByVal Original_Direccion_Cliente As String, ByVal Original_NIF_Cliente As String, ByVal Original_Poblacion_Cliente As String, ByVal Original_Provincia_Cliente As String, ByVal Original_CodigoPais_Cliente As Integer, ByVal Original_Email_Cliente As String, ByVal Original_TipoDocumento_Cliente As Decimal) As Integer
            Return Me.Update(Original_Numero, Fecha, Codigo_Cliente, Nombre_Cliente, Telefono_Cliente, Importe, Empleado, Dto_Pct, Nota_Cabecera1, Nota_Cabecera2, Nota_Cabecera3, PasadoA_Comanda, NombreFiscal_Cliente, Pais_Cliente, CP_Cliente, Direccion_Cliente, NIF_Cliente, Poblacion_Cliente, Provincia_Cliente, CodigoPais_Cliente, Email_Cliente, TipoDocumento_Cliente, Original_Numero, Original_Fecha, Original_Codigo_Cliente, Original_Nombre_Cliente, Original_Telefono_Cliente, Original_Importe, Original_Empleado, Original_Dto_Pct, Original_Nota_Cabecera1, Original_Nota_Cabecera2, Original_Nota_Cabecera3, Original_PasadoA_Comanda, Original_NombreFiscal_Cliente, Original_Pais_Cliente, Original_CP_Cliente, Original_Direccion_Cliente, Original_NIF_Cliente, Original_Poblacion_Cliente, Original_Provincia_Cliente, Original_CodigoPais_Cliente, Original_Email_Cliente, Original_TipoDocumento_Cliente)
        End Function
    End Class
    
End Namespace
