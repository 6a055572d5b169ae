Option Strict Off
Option Explicit On

Namespace DsConfig_AutofacturaTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Consola_ErroresAutoFacturaTableAdapter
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
            tableMapping.DataSetTable = "Consola_ErroresAutoFactura"
            tableMapping.ColumnMappings.Add("ID", "ID")
            tableMapping.ColumnMappings.Add("Terminal", "Terminal")
            tableMapping.ColumnMappings.Add("Serie", "Serie")
            tableMapping.ColumnMappings.Add("Numero", "Numero")
            tableMapping.ColumnMappings.Add("Codigo_Cliente", "Codigo_Cliente")
            tableMapping.ColumnMappings.Add("NombreApellido_RazonFiscal", "NombreApellido_RazonFiscal")
            tableMapping.ColumnMappings.Add("Direccion", "Direccion")
            tableMapping.ColumnMappings.Add("CodigoPostal", "CodigoPostal")
            tableMapping.ColumnMappings.Add("Poblacion", "Poblacion")
            tableMapping.ColumnMappings.Add("ID_Pais", "ID_Pais")
            tableMapping.ColumnMappings.Add("ID_TipoDocumento", "ID_TipoDocumento")
            tableMapping.ColumnMappings.Add("NIF", "NIF")
            tableMapping.ColumnMappings.Add("Email", "Email")
            tableMapping.ColumnMappings.Add("Nombre_Fiscal_Largo", "Nombre_Fiscal_Largo")
            tableMapping.ColumnMappings.Add("FechaOperacion", "FechaOperacion")
            tableMapping.ColumnMappings.Add("HoraOperacion", "HoraOperacion")
            tableMapping.ColumnMappings.Add("DescripcionError", "DescripcionError")
            tableMapping.ColumnMappings.Add("SerieSustitutiva", "SerieSustitutiva")
            tableMapping.ColumnMappings.Add("NumeroSustitutiva", "NumeroSustitutiva")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [Consola_ErroresAutoFactura] WHERE (([ID] = @Original_ID) AND ([Term"& _ 
                "inal] = @Original_Terminal) AND ([Serie] = @Original_Serie) AND ([Numero] = @Ori"& _ 
                "ginal_Numero) AND ([Codigo_Cliente] = @Original_Codigo_Cliente) AND ([NombreApel"& _ 
                "lido_RazonFiscal] = @Original_NombreApellido_RazonFiscal) AND ([Direccion] = @Ori"& _ 
                "ginal_Direccion) AND ([CodigoPostal] = @Original_CodigoPostal) AND ([Poblacion] "& _ 
                "= @Original_Poblacion) AND ([ID_Pais] = @Original_ID_Pais) AND ([ID_TipoDocument"& _ 
                "o] = @Original_ID_TipoDocumento) AND ([NIF] = @Original_NIF) AND ([Email] = @Orig"& _ 
                "inal_Email) AND ([Nombre_Fiscal_Largo] = @Original_Nombre_Fiscal_Largo) AND ([Fe"& _ 
                "chaOperacion] = @Original_FechaOperacion) AND ([HoraOperacion] = @Original_HoraO"& _ 
                "peracion) AND ([DescripcionError] = @Original_DescripcionError) AND ([SerieSustit"& _ 
                "utiva] = @Original_SerieSustitutiva) AND ([NumeroSustitutiva] = @Original_NumeroS"& _ 
                "ustitutiva))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Serie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Numero", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 0, "Numero", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Cliente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo_Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NombreApellido_RazonFiscal", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NombreApellido_RazonFiscal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Direccion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Direccion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodigoPostal", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodigoPostal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Poblacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Poblacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ID_Pais", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID_Pais", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ID_TipoDocumento", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "ID_TipoDocumento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NIF", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NIF", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Email", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Email", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Fiscal_Largo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Fiscal_Largo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FechaOperacion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FechaOperacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_HoraOperacion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HoraOperacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DescripcionError", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DescripcionError", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SerieSustitutiva", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SerieSustitutiva", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NumeroSustitutiva", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 0, "NumeroSustitutiva", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [Consola_ErroresAutoFactura] ([ID], [Terminal], [Serie], [Numero], ["& _ 
                "Codigo_Cliente], [NombreApellido_RazonFiscal], [Direccion], [CodigoPostal], [Pob"& _ 
                "lacion], [ID_Pais], [ID_TipoDocumento], [NIF], [Email], [Nombre_Fiscal_Largo], ["& _ 
                "FechaOperacion], [HoraOperacion], [DescripcionError], [SerieSustitutiva], [Numero"& _ 
                "Sustitutiva]) VALUES (@ID, @Terminal, @Serie, @Numero, @Codigo_Cliente, @Nombre"& _ 
                "Apellido_RazonFiscal, @Direccion, @CodigoPostal, @Poblacion, @ID_Pais, @ID_TipoD"& _ 
                "ocumento, @NIF, @Email, @Nombre_Fiscal_Largo, @FechaOperacion, @HoraOperacion, @"& _ 
                "DescripcionError, @SerieSustitutiva, @NumeroSustitutiva);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT ID, Terminal, Serie, Numero, Codigo_Cliente, NombreAp"& _ 
                "ellido_RazonFiscal, Direccion, CodigoPostal, Poblacion, ID_Pais, ID_TipoDocument"& _ 
                "o, NIF, Email, Nombre_Fiscal_Largo, FechaOperacion, HoraOperacion, DescripcionErr"& _ 
                "or, SerieSustitutiva, NumeroSustitutiva FROM Consola_ErroresAutoFactura WHERE (I"& _ 
                "D = @ID)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Serie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Numero", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 0, "Numero", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Cliente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NombreApellido_RazonFiscal", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NombreApellido_RazonFiscal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Direccion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Direccion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodigoPostal", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodigoPostal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Poblacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Poblacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ID_Pais", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID_Pais", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ID_TipoDocumento", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "ID_TipoDocumento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NIF", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NIF", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Email", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Email", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Fiscal_Largo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Fiscal_Largo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FechaOperacion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FechaOperacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HoraOperacion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HoraOperacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DescripcionError", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DescripcionError", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SerieSustitutiva", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SerieSustitutiva", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NumeroSustitutiva", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 0, "NumeroSustitutiva", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [Consola_ErroresAutoFactura] SET [ID] = @ID, [Terminal] = @Terminal, [Ser"& _ 
                "ie] = @Serie, [Numero] = @Numero, [Codigo_Cliente] = @Codigo_Cliente, [NombreApe"& _ 
                "llido_RazonFiscal] = @NombreApellido_RazonFiscal, [Direccion] = @Direccion, [Cod"& _ 
                "igoPostal] = @CodigoPostal, [Poblacion] = @Poblacion, [ID_Pais] = @ID_Pais, [ID_"& _ 
                "TipoDocumento] = @ID_TipoDocumento, [NIF] = @NIF, [Email] = @Email, [Nombre_Fisc"& _ 
                "al_Largo] = @Nombre_Fiscal_Largo, [FechaOperacion] = @FechaOperacion, [HoraOpera"& _ 
                "cion] = @HoraOperacion, [DescripcionError] = @DescripcionError, [SerieSustitutiva"& _ 
                "] = @SerieSustitutiva, [NumeroSustitutiva] = @NumeroSustitutiva WHERE (([ID] = @O"& _ 
                "riginal_ID) AND ([Terminal] = @Original_Terminal) AND ([Serie] = @Original_Serie)"& _ 
                " AND ([Numero] = @Original_Numero) AND ([Codigo_Cliente] = @Original_Codigo_Clie"& _ 
                "nte) AND ([NombreApellido_RazonFiscal] = @Original_NombreApellido_RazonFiscal) A"& _ 
                "ND ([Direccion] = @Original_Direccion) AND ([CodigoPostal] = @Original_CodigoPos"& _ 
                "tal) AND ([Poblacion] = @Original_Poblacion) AND ([ID_Pais] = @Original_ID_Pais)"& _ 
                " AND ([ID_TipoDocumento] = @Original_ID_TipoDocumento) AND ([NIF] = @Original_NI"& _ 
                "F) AND ([Email] = @Original_Email) AND ([Nombre_Fiscal_Largo] = @Original_Nombre"& _ 
                "_Fiscal_Largo) AND ([FechaOperacion] = @Original_FechaOperacion) AND ([HoraOpera"& _ 
                "cion] = @Original_HoraOperacion) AND ([DescripcionError] = @Original_Descripcion"& _ 
                "Error) AND ([SerieSustitutiva] = @Original_SerieSustitutiva) AND ([NumeroSustitut"& _ 
                "iva] = @Original_NumeroSustitutiva));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT ID, Terminal, Serie, Numero, "& _ 
                "Codigo_Cliente, NombreApellido_RazonFiscal, Direccion, CodigoPostal, Poblacion, "& _ 
                "ID_Pais, ID_TipoDocumento, NIF, Email, Nombre_Fiscal_Largo, FechaOperacion, Hora"& _ 
                "Operacion, DescripcionError, SerieSustitutiva, NumeroSustitutiva FROM Consola_Er"& _ 
                "roresAutoFactura WHERE (ID = @ID)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Serie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Numero", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 0, "Numero", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Cliente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NombreApellido_RazonFiscal", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NombreApellido_RazonFiscal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Direccion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Direccion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodigoPostal", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodigoPostal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Poblacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Poblacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ID_Pais", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID_Pais", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ID_TipoDocumento", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "ID_TipoDocumento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NIF", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NIF", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Email", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Email", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Fiscal_Largo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Fiscal_Largo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FechaOperacion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FechaOperacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HoraOperacion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HoraOperacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DescripcionError", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DescripcionError", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SerieSustitutiva", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SerieSustitutiva", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NumeroSustitutiva", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 0, "NumeroSustitutiva", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Serie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Numero", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 0, "Numero", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Cliente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo_Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NombreApellido_RazonFiscal", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NombreApellido_RazonFiscal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Direccion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Direccion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodigoPostal", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodigoPostal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Poblacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Poblacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ID_Pais", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID_Pais", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ID_TipoDocumento", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "ID_TipoDocumento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NIF", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NIF", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Email", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Email", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Fiscal_Largo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Fiscal_Largo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FechaOperacion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FechaOperacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_HoraOperacion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HoraOperacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DescripcionError", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DescripcionError", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SerieSustitutiva", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SerieSustitutiva", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NumeroSustitutiva", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 0, "NumeroSustitutiva", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT        ID, Terminal, Serie, Numero, Codigo_Cliente, NombreApellido_RazonF"& _ 
                "iscal, Direccion, CodigoPostal, Poblacion, ID_Pais, ID_TipoDocumento, NIF, Email,"& _ 
                " Nombre_Fiscal_Largo, FechaOperacion, HoraOperacion, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        "& _ 
                " DescripcionError, SerieSustitutiva, NumeroSustitutiva"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            Consol"& _ 
                "a_ErroresAutoFactura"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsConfig_Autofactura.Consola_ErroresAutoFacturaDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsConfig_Autofactura.Consola_ErroresAutoFacturaDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsConfig_Autofactura.Consola_ErroresAutoFacturaDataTable = New DsConfig_Autofactura.Consola_ErroresAutoFacturaDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsConfig_Autofactura.Consola_ErroresAutoFacturaDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsConfig_Autofactura) As Integer
            Return Me.Adapter.Update(dataSet, "Consola_ErroresAutoFactura")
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
        Public Overloads Overridable Function Delete(ByVal Original_ID As Integer, ByVal Original_Terminal As Decimal, ByVal Original_Serie As String, ByVal Original_Numero As Decimal, ByVal Original_Codigo_Cliente As Decimal, ByVal Original_NombreApellido_RazonFiscal As String, ByVal Original_Direccion As String, ByVal Original_CodigoPostal As String, ByVal Original_Poblacion As String, ByVal Original_ID_Pais As Integer, ByVal Original_ID_TipoDocumento As Decimal, ByVal Original_NIF As String, ByVal Original_Email As String, ByVal Original_Nombre_Fiscal_Largo As String, ByVal Original_FechaOperacion As Date, ByVal Original_HoraOperacion As Date, ByVal Original_DescripcionError As String, ByVal Original_SerieSustitutiva As String, ByVal Original_NumeroSustitutiva As Decimal) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_ID,Integer)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Terminal,Decimal)
            If (Original_Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Serie")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Serie,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Numero,Decimal)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Codigo_Cliente,Decimal)
            If (Original_NombreApellido_RazonFiscal Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_NombreApellido_RazonFiscal")
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_NombreApellido_RazonFiscal,String)
            End If
            If (Original_Direccion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Direccion")
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Direccion,String)
            End If
            If (Original_CodigoPostal Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CodigoPostal")
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_CodigoPostal,String)
            End If
            If (Original_Poblacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Poblacion")
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Poblacion,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_ID_Pais,Integer)
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_ID_TipoDocumento,Decimal)
            If (Original_NIF Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_NIF")
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_NIF,String)
            End If
            If (Original_Email Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Email")
            Else
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Email,String)
            End If
            If (Original_Nombre_Fiscal_Largo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Fiscal_Largo")
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_Nombre_Fiscal_Largo,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_FechaOperacion,Date)
            Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_HoraOperacion,Date)
            If (Original_DescripcionError Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DescripcionError")
            Else
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_DescripcionError,String)
            End If
            If (Original_SerieSustitutiva Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SerieSustitutiva")
            Else
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_SerieSustitutiva,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_NumeroSustitutiva,Decimal)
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
        Public Overloads Overridable Function Insert(ByVal ID As Integer, ByVal Terminal As Decimal, ByVal Serie As String, ByVal Numero As Decimal, ByVal Codigo_Cliente As Decimal, ByVal NombreApellido_RazonFiscal As String, ByVal Direccion As String, ByVal CodigoPostal As String, ByVal Poblacion As String, ByVal ID_Pais As Integer, ByVal ID_TipoDocumento As Decimal, ByVal NIF As String, ByVal Email As String, ByVal Nombre_Fiscal_Largo As String, ByVal FechaOperacion As Date, ByVal HoraOperacion As Date, ByVal DescripcionError As String, ByVal SerieSustitutiva As String, ByVal NumeroSustitutiva As Decimal) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(ID,Integer)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(Terminal,Decimal)
            If (Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Serie")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Serie,String)
            End If
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(Numero,Decimal)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(Codigo_Cliente,Decimal)
            If (NombreApellido_RazonFiscal Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NombreApellido_RazonFiscal")
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(NombreApellido_RazonFiscal,String)
            End If
            If (Direccion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Direccion")
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(Direccion,String)
            End If
            If (CodigoPostal Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CodigoPostal")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(CodigoPostal,String)
            End If
            If (Poblacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Poblacion")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(Poblacion,String)
            End If
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(ID_Pais,Integer)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(ID_TipoDocumento,Decimal)
            If (NIF Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NIF")
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(NIF,String)
            End If
            If (Email Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Email")
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(Email,String)
            End If
            If (Nombre_Fiscal_Largo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Fiscal_Largo")
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(Nombre_Fiscal_Largo,String)
            End If
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(FechaOperacion,Date)
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(HoraOperacion,Date)
            If (DescripcionError Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DescripcionError")
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(DescripcionError,String)
            End If
            If (SerieSustitutiva Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SerieSustitutiva")
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(SerieSustitutiva,String)
            End If
            Me.Adapter.InsertCommand.Parameters(18).Value = CType(NumeroSustitutiva,Decimal)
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
        Public Overloads Overridable Function Update(ByVal ID As Integer, ByVal Terminal As Decimal, ByVal Serie As String, ByVal Numero As Decimal, ByVal Codigo_Cliente As Decimal, ByVal NombreApellido_RazonFiscal As String, ByVal Direccion As String, ByVal CodigoPostal As String, ByVal Poblacion As String, ByVal ID_Pais As Integer, ByVal ID_TipoDocumento As Decimal, ByVal NIF As String, ByVal Email As String, ByVal Nombre_Fiscal_Largo As String, ByVal FechaOperacion As Date, ByVal HoraOperacion As Date, ByVal DescripcionError As String, ByVal SerieSustitutiva As String, ByVal NumeroSustitutiva As Decimal, ByVal Original_ID As Integer, ByVal Original_Terminal As Decimal, ByVal Original_Serie As String, ByVal Original_Numero As Decimal, ByVal Original_Codigo_Cliente As Decimal, ByVal Original_NombreApellido_RazonFiscal As String, ByVal Original_Direccion As String, ByVal Original_CodigoPostal As String, ByVal Original_Poblacion As String, ByVal Original_ID_Pais As Integer, ByVal Original_ID_TipoDocumento As Decimal, ByVal Original_NIF As String, ByVal Original_Email As String, ByVal Original_Nombre_Fiscal_Largo As String, ByVal Original_FechaOperacion As Date, ByVal Original_HoraOperacion As Date, ByVal Original_DescripcionError As String, ByVal Original_SerieSustitutiva As String, ByVal Original_NumeroSustitutiva As Decimal) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(ID,Integer)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Terminal,Decimal)
            If (Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Serie")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Serie,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Numero,Decimal)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Codigo_Cliente,Decimal)
            If (NombreApellido_RazonFiscal Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NombreApellido_RazonFiscal")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(NombreApellido_RazonFiscal,String)
            End If
            If (Direccion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Direccion")
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Direccion,String)
            End If
            If (CodigoPostal Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CodigoPostal")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(CodigoPostal,String)
            End If
            If (Poblacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Poblacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Poblacion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(ID_Pais,Integer)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(ID_TipoDocumento,Decimal)
            If (NIF Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NIF")
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(NIF,String)
            End If
            If (Email Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Email")
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Email,String)
            End If
            If (Nombre_Fiscal_Largo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Fiscal_Largo")
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Nombre_Fiscal_Largo,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(FechaOperacion,Date)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(HoraOperacion,Date)
            If (DescripcionError Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DescripcionError")
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(DescripcionError,String)
            End If
            If (SerieSustitutiva Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SerieSustitutiva")
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(SerieSustitutiva,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(NumeroSustitutiva,Decimal)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_ID,Integer)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_Terminal,Decimal)
            If (Original_Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Serie")
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_Serie,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_Numero,Decimal)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_Codigo_Cliente,Decimal)
            If (Original_NombreApellido_RazonFiscal Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_NombreApellido_RazonFiscal")
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_NombreApellido_RazonFiscal,String)
            End If
            If (Original_Direccion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Direccion")
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_Direccion,String)
            End If
            If (Original_CodigoPostal Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CodigoPostal")
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_CodigoPostal,String)
            End If
            If (Original_Poblacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Poblacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_Poblacion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_ID_Pais,Integer)
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_ID_TipoDocumento,Decimal)
            If (Original_NIF Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_NIF")
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Original_NIF,String)
            End If
            If (Original_Email Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Email")
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Original_Email,String)
            End If
            If (Original_Nombre_Fiscal_Largo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Fiscal_Largo")
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Original_Nombre_Fiscal_Largo,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Original_FechaOperacion,Date)
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Original_HoraOperacion,Date)
            If (Original_DescripcionError Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DescripcionError")
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Original_DescripcionError,String)
            End If
            If (Original_SerieSustitutiva Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SerieSustitutiva")
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Original_SerieSustitutiva,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Original_NumeroSustitutiva,Decimal)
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
        Public Overloads Overridable Function Update(ByVal Terminal As Decimal, ByVal Serie As String, ByVal Numero As Decimal, ByVal Codigo_Cliente As Decimal, ByVal NombreApellido_RazonFiscal As String, ByVal Direccion As String, ByVal CodigoPostal As String, ByVal Poblacion As String, ByVal ID_Pais As Integer, ByVal ID_TipoDocumento As Decimal, ByVal NIF As String, ByVal Email As String, ByVal Nombre_Fiscal_Largo As String, ByVal FechaOperacion As Date, ByVal HoraOperacion As Date, ByVal DescripcionError As String, ByVal SerieSustitutiva As String, ByVal NumeroSustitutiva As Decimal, ByVal Original_ID As Integer, ByVal Original_Terminal As Decimal, ByVal Original_Serie As String, ByVal Original_Numero As Decimal, ByVal Original_Codigo_Cliente As Decimal, ByVal Original_NombreApellido_RazonFiscal As String, ByVal Original_Direccion As String, ByVal Original_CodigoPostal As String, ByVal Original_Poblacion As String, ByVal Original_ID_Pais As Integer, ByVal Original_ID_TipoDocumento As Decimal, ByVal Original_NIF As String, ByVal Original_Email As String, ByVal Original_Nombre_Fiscal_Largo As String, ByVal Original_FechaOperacion As Date, ByVal Original_HoraOperacion As Date, ByVal Original_DescripcionError As String, ByVal Original_SerieSustitutiva As String, ByVal Original_NumeroSustitutiva As Decimal) As Integer
            Return Me.Update(Original_ID, Terminal, Serie, Numero, Codigo_Cliente, NombreApellido_RazonFiscal, Direccion, CodigoPostal, Poblacion, ID_Pais, ID_TipoDocumento, NIF, Email, Nombre_Fiscal_Largo, FechaOperacion, HoraOperacion, DescripcionError, SerieSustitutiva, NumeroSustitutiva, Original_ID, Original_Terminal, Original_Serie, Original_Numero, Original_Codigo_Cliente, Original_NombreApellido_RazonFiscal, Original_Direccion, Original_CodigoPostal, Original_Poblacion, Original_ID_Pais, Original_ID_TipoDocumento, Original_NIF, Original_Email, Original_Nombre_Fiscal_Largo, Original_FechaOperacion, Original_HoraOperacion, Original_DescripcionError, Original_SerieSustitutiva, Original_NumeroSustitutiva)
        End Function
    End Class
    
End Namespace
