Namespace DsProveedoresTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class ProveedoresTableAdapter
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
            tableMapping.DataSetTable = "Proveedores"
            tableMapping.ColumnMappings.Add("Codigo", "Codigo")
            tableMapping.ColumnMappings.Add("Nombre", "Nombre")
            tableMapping.ColumnMappings.Add("Direccion", "Direccion")
            tableMapping.ColumnMappings.Add("Codigo_Postal", "Codigo_Postal")
            tableMapping.ColumnMappings.Add("Poblacion", "Poblacion")
            tableMapping.ColumnMappings.Add("Provincia", "Provincia")
            tableMapping.ColumnMappings.Add("Nif", "Nif")
            tableMapping.ColumnMappings.Add("Telefono", "Telefono")
            tableMapping.ColumnMappings.Add("Fax", "Fax")
            tableMapping.ColumnMappings.Add("E_Mail", "E_Mail")
            tableMapping.ColumnMappings.Add("Dto_Factura", "Dto_Factura")
            tableMapping.ColumnMappings.Add("Forma_Pago", "Forma_Pago")
            tableMapping.ColumnMappings.Add("Observaciones", "Observaciones")
            tableMapping.ColumnMappings.Add("Recargo_Equivalencia", "Recargo_Equivalencia")
            tableMapping.ColumnMappings.Add("Cuenta_PGC", "Cuenta_PGC")
            tableMapping.ColumnMappings.Add("Responsable_Trazabilidad", "Responsable_Trazabilidad")
            tableMapping.ColumnMappings.Add("Direccion_Trazabilidad", "Direccion_Trazabilidad")
            tableMapping.ColumnMappings.Add("Codigo_Postal_Trazabilidad", "Codigo_Postal_Trazabilidad")
            tableMapping.ColumnMappings.Add("Poblacion_Trazabilidad", "Poblacion_Trazabilidad")
            tableMapping.ColumnMappings.Add("Telefono1_Trazabilidad", "Telefono1_Trazabilidad")
            tableMapping.ColumnMappings.Add("Telefono2_Trazabilidad", "Telefono2_Trazabilidad")
            tableMapping.ColumnMappings.Add("EMail_Trazabilidad", "EMail_Trazabilidad")
            tableMapping.ColumnMappings.Add("Enviar_Email_Publicidad", "Enviar_Email_Publicidad")
            tableMapping.ColumnMappings.Add("Cuenta_PGC_Gastos", "Cuenta_PGC_Gastos")
            tableMapping.ColumnMappings.Add("Inicio_Cta_IBAN", "Inicio_Cta_IBAN")
            tableMapping.ColumnMappings.Add("Cuenta_Corriente", "Cuenta_Corriente")
            tableMapping.ColumnMappings.Add("BIC", "BIC")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [Proveedores] WHERE (([Codigo] = @Original_Codigo) AND ([Nombre] = @O"& _ 
                "riginal_Nombre) AND ([Direccion] = @Original_Direccion) AND ([Codigo_Postal] = @"& _ 
                "Original_Codigo_Postal) AND ([Poblacion] = @Original_Poblacion) AND ([Provincia]"& _ 
                " = @Original_Provincia) AND ([Nif] = @Original_Nif) AND ([Telefono] = @Original_"& _ 
                "Telefono) AND ([Fax] = @Original_Fax) AND ([E_Mail] = @Original_E_Mail) AND ([Dt"& _ 
                "o_Factura] = @Original_Dto_Factura) AND ([Forma_Pago] = @Original_Forma_Pago) AN"& _ 
                "D ([Observaciones] = @Original_Observaciones) AND ([Recargo_Equivalencia] = @Orig"& _ 
                "inal_Recargo_Equivalencia) AND ([Cuenta_PGC] = @Original_Cuenta_PGC) AND ([Respo"& _ 
                "nsable_Trazabilidad] = @Original_Responsable_Trazabilidad) AND ([Direccion_Trazab"& _ 
                "ilidad] = @Original_Direccion_Trazabilidad) AND ([Codigo_Postal_Trazabilidad] = @"& _ 
                "Original_Codigo_Postal_Trazabilidad) AND ([Poblacion_Trazabilidad] = @Original_P"& _ 
                "oblacion_Trazabilidad) AND ([Telefono1_Trazabilidad] = @Original_Telefono1_Traza"& _ 
                "bilidad) AND ([Telefono2_Trazabilidad] = @Original_Telefono2_Trazabilidad) AND ("& _ 
                "[EMail_Trazabilidad] = @Original_EMail_Trazabilidad) AND ([Enviar_Email_Publicid"& _ 
                "ad] = @Original_Enviar_Email_Publicidad) AND ([Cuenta_PGC_Gastos] = @Original_Cue"& _ 
                "nta_PGC_Gastos) AND ([Inicio_Cta_IBAN] = @Original_Inicio_Cta_IBAN) AND ([Cuenta"& _ 
                "_Corriente] = @Original_Cuenta_Corriente) AND ([BIC] = @Original_BIC))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 9, 0, "Codigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Direccion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Direccion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Postal", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Postal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Poblacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Poblacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Provincia", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Provincia", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nif", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nif", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Telefono", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Telefono", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fax", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fax", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_E_Mail", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "E_Mail", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dto_Factura", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 4, 2, "Dto_Factura", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Forma_Pago", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Forma_Pago", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Observaciones", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Observaciones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Recargo_Equivalencia", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Recargo_Equivalencia", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cuenta_PGC", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cuenta_PGC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Responsable_Trazabilidad", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Responsable_Trazabilidad", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Direccion_Trazabilidad", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Direccion_Trazabilidad", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Postal_Trazabilidad", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Postal_Trazabilidad", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Poblacion_Trazabilidad", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Poblacion_Trazabilidad", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Telefono1_Trazabilidad", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Telefono1_Trazabilidad", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Telefono2_Trazabilidad", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Telefono2_Trazabilidad", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EMail_Trazabilidad", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EMail_Trazabilidad", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Enviar_Email_Publicidad", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Enviar_Email_Publicidad", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cuenta_PGC_Gastos", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cuenta_PGC_Gastos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Inicio_Cta_IBAN", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Inicio_Cta_IBAN", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cuenta_Corriente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cuenta_Corriente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_BIC", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BIC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [Proveedores] ([Codigo], [Nombre], [Direccion], [Codigo_Postal], [Pob"& _ 
                "lacion], [Provincia], [Nif], [Telefono], [Fax], [E_Mail], [Dto_Factura], [Forma_"& _ 
                "Pago], [Observaciones], [Recargo_Equivalencia], [Cuenta_PGC], [Responsable_Trazab"& _ 
                "ilidad], [Direccion_Trazabilidad], [Codigo_Postal_Trazabilidad], [Poblacion_Traza"& _ 
                "bilidad], [Telefono1_Trazabilidad], [Telefono2_Trazabilidad], [EMail_Trazabilida"& _ 
                "d], [Enviar_Email_Publicidad], [Cuenta_PGC_Gastos], [Inicio_Cta_IBAN], [Cuenta_Co"& _ 
                "rriente], [BIC]) VALUES (@Codigo, @Nombre, @Direccion, @Codigo_Postal, @Poblacio"& _ 
                "n, @Provincia, @Nif, @Telefono, @Fax, @E_Mail, @Dto_Factura, @Forma_Pago, @Obser"& _ 
                "vaciones, @Recargo_Equivalencia, @Cuenta_PGC, @Responsable_Trazabilidad, @Direcc"& _ 
                "ion_Trazabilidad, @Codigo_Postal_Trazabilidad, @Poblacion_Trazabilidad, @Telefon"& _ 
                "o1_Trazabilidad, @Telefono2_Trazabilidad, @EMail_Trazabilidad, @Enviar_Email_Pub"& _ 
                "licidad, @Cuenta_PGC_Gastos, @Inicio_Cta_IBAN, @Cuenta_Corriente, @BIC);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Codigo, Nombre, Di"& _ 
                "reccion, Codigo_Postal, Poblacion, Provincia, Nif, Telefono, Fax, E_Mail, Dto_Fa"& _ 
                "ctura, Forma_Pago, Observaciones, Recargo_Equivalencia, Cuenta_PGC, Responsable_"& _ 
                "Trazabilidad, Direccion_Trazabilidad, Codigo_Postal_Trazabilidad, Poblacion_Traz"& _ 
                "abilidad, Telefono1_Trazabilidad, Telefono2_Trazabilidad, EMail_Trazabilidad, En"& _ 
                "viar_Email_Publicidad, Cuenta_PGC_Gastos, Inicio_Cta_IBAN, Cuenta_Corriente, BIC"& _ 
                " FROM Proveedores WHERE (Codigo = @Codigo)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 9, 0, "Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Direccion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Direccion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Postal", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Postal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Poblacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Poblacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Provincia", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Provincia", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nif", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nif", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Telefono", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Telefono", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fax", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fax", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@E_Mail", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "E_Mail", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dto_Factura", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 4, 2, "Dto_Factura", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Forma_Pago", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Forma_Pago", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Observaciones", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Observaciones", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Recargo_Equivalencia", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Recargo_Equivalencia", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cuenta_PGC", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cuenta_PGC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Responsable_Trazabilidad", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Responsable_Trazabilidad", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Direccion_Trazabilidad", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Direccion_Trazabilidad", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Postal_Trazabilidad", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Postal_Trazabilidad", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Poblacion_Trazabilidad", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Poblacion_Trazabilidad", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Telefono1_Trazabilidad", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Telefono1_Trazabilidad", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Telefono2_Trazabilidad", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Telefono2_Trazabilidad", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EMail_Trazabilidad", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EMail_Trazabilidad", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Enviar_Email_Publicidad", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Enviar_Email_Publicidad", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cuenta_PGC_Gastos", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cuenta_PGC_Gastos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Inicio_Cta_IBAN", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Inicio_Cta_IBAN", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cuenta_Corriente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cuenta_Corriente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BIC", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BIC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [Proveedores] SET [Codigo] = @Codigo, [Nombre] = @Nombre, [Direccion] = @D"& _ 
                "ireccion, [Codigo_Postal] = @Codigo_Postal, [Poblacion] = @Poblacion, [Provincia"& _ 
                "] = @Provincia, [Nif] = @Nif, [Telefono] = @Telefono, [Fax] = @Fax, [E_Mail] = @"& _ 
                "E_Mail, [Dto_Factura] = @Dto_Factura, [Forma_Pago] = @Forma_Pago, [Observaciones"& _ 
                "] = @Observaciones, [Recargo_Equivalencia] = @Recargo_Equivalencia, [Cuenta_PGC]"& _ 
                " = @Cuenta_PGC, [Responsable_Trazabilidad] = @Responsable_Trazabilidad, [Direccio"& _ 
                "n_Trazabilidad] = @Direccion_Trazabilidad, [Codigo_Postal_Trazabilidad] = @Codigo"& _ 
                "_Postal_Trazabilidad, [Poblacion_Trazabilidad] = @Poblacion_Trazabilidad, [Telefo"& _ 
                "no1_Trazabilidad] = @Telefono1_Trazabilidad, [Telefono2_Trazabilidad] = @Telefono"& _ 
                "2_Trazabilidad, [EMail_Trazabilidad] = @EMail_Trazabilidad, [Enviar_Email_Publici"& _ 
                "dad] = @Enviar_Email_Publicidad, [Cuenta_PGC_Gastos] = @Cuenta_PGC_Gastos, [Inici"& _ 
                "o_Cta_IBAN] = @Inicio_Cta_IBAN, [Cuenta_Corriente] = @Cuenta_Corriente, [BIC] = "& _ 
                "@BIC WHERE (([Codigo] = @Original_Codigo) AND ([Nombre] = @Original_Nombre) AND "& _ 
                "([Direccion] = @Original_Direccion) AND ([Codigo_Postal] = @Original_Codigo_Posta"& _ 
                "l) AND ([Poblacion] = @Original_Poblacion) AND ([Provincia] = @Original_Provincia"& _ 
                ") AND ([Nif] = @Original_Nif) AND ([Telefono] = @Original_Telefono) AND ([Fax] = "& _ 
                "@Original_Fax) AND ([E_Mail] = @Original_E_Mail) AND ([Dto_Factura] = @Original_"& _ 
                "Dto_Factura) AND ([Forma_Pago] = @Original_Forma_Pago) AND ([Observaciones] = @O"& _ 
                "riginal_Observaciones) AND ([Recargo_Equivalencia] = @Original_Recargo_Equivalen"& _ 
                "cia) AND ([Cuenta_PGC] = @Original_Cuenta_PGC) AND ([Responsable_Trazabilidad] ="& _ 
                " @Original_Responsable_Trazabilidad) AND ([Direccion_Trazabilidad] = @Original_Di"& _ 
                "reccion_Trazabilidad) AND ([Codigo_Postal_Trazabilidad] = @Original_Codigo_Posta"& _ 
                "l_Trazabilidad) AND ([Poblacion_Trazabilidad] = @Original_Poblacion_Trazabilidad"& _ 
                ") AND ([Telefono1_Trazabilidad] = @Original_Telefono1_Trazabilidad) AND ([Telefo"& _ 
                "no2_Trazabilidad] = @Original_Telefono2_Trazabilidad) AND ([EMail_Trazabilidad] "& _ 
                "= @Original_EMail_Trazabilidad) AND ([Enviar_Email_Publicidad] = @Original_Enviar"& _ 
                "_Email_Publicidad) AND ([Cuenta_PGC_Gastos] = @Original_Cuenta_PGC_Gastos) AND (["& _ 
                "Inicio_Cta_IBAN] = @Original_Inicio_Cta_IBAN) AND ([Cuenta_Corriente] = @Origina"& _ 
                "l_Cuenta_Corriente) AND ([BIC] = @Original_BIC));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Cod"& _ 
                "igo, Nombre, Direccion, Codigo_Postal, Poblacion, Provincia, Nif, Telefono, Fax,"& _ 
                " E_Mail, Dto_Factura, Forma_Pago, Observaciones, Recargo_Equivalencia, Cuenta_PG"& _ 
                "C, Responsable_Trazabilidad, Direccion_Trazabilidad, Codigo_Postal_Trazabilidad,"& _ 
                " Poblacion_Trazabilidad, Telefono1_Trazabilidad, Telefono2_Trazabilidad, EMail_Tr"& _ 
                "azabilidad, Enviar_Email_Publicidad, Cuenta_PGC_Gastos, Inicio_Cta_IBAN, Cuenta_C"& _ 
                "orriente, BIC FROM Proveedores WHERE (Codigo = @Codigo)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 9, 0, "Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Direccion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Direccion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Postal", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Postal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Poblacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Poblacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Provincia", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Provincia", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nif", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nif", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Telefono", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Telefono", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fax", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fax", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@E_Mail", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "E_Mail", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dto_Factura", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 4, 2, "Dto_Factura", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Forma_Pago", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Forma_Pago", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Observaciones", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Observaciones", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Recargo_Equivalencia", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Recargo_Equivalencia", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cuenta_PGC", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cuenta_PGC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Responsable_Trazabilidad", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Responsable_Trazabilidad", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Direccion_Trazabilidad", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Direccion_Trazabilidad", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Postal_Trazabilidad", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Postal_Trazabilidad", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Poblacion_Trazabilidad", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Poblacion_Trazabilidad", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Telefono1_Trazabilidad", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Telefono1_Trazabilidad", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Telefono2_Trazabilidad", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Telefono2_Trazabilidad", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EMail_Trazabilidad", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EMail_Trazabilidad", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Enviar_Email_Publicidad", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Enviar_Email_Publicidad", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cuenta_PGC_Gastos", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cuenta_PGC_Gastos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Inicio_Cta_IBAN", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Inicio_Cta_IBAN", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cuenta_Corriente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cuenta_Corriente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BIC", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BIC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 9, 0, "Codigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Direccion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Direccion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Postal", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Postal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Poblacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Poblacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Provincia", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Provincia", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nif", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nif", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Telefono", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Telefono", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fax", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fax", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_E_Mail", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "E_Mail", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dto_Factura", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 4, 2, "Dto_Factura", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Forma_Pago", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Forma_Pago", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Observaciones", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Observaciones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Recargo_Equivalencia", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Recargo_Equivalencia", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cuenta_PGC", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cuenta_PGC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Responsable_Trazabilidad", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Responsable_Trazabilidad", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Direccion_Trazabilidad", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Direccion_Trazabilidad", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Postal_Trazabilidad", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Postal_Trazabilidad", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Poblacion_Trazabilidad", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Poblacion_Trazabilidad", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Telefono1_Trazabilidad", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Telefono1_Trazabilidad", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Telefono2_Trazabilidad", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Telefono2_Trazabilidad", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EMail_Trazabilidad", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EMail_Trazabilidad", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Enviar_Email_Publicidad", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Enviar_Email_Publicidad", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cuenta_PGC_Gastos", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cuenta_PGC_Gastos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Inicio_Cta_IBAN", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Inicio_Cta_IBAN", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cuenta_Corriente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cuenta_Corriente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_BIC", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BIC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.TpvNetConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        Codigo, Nombre, Direccion, Codigo_Postal, Poblacion, Provincia, Nif,"& _ 
                " Telefono, Fax, E_Mail, Dto_Factura, Forma_Pago, Observaciones, Recargo_Equivale"& _ 
                "ncia, Cuenta_PGC, Responsable_Trazabilidad, Direccion_Trazabilidad, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         "& _ 
                "Codigo_Postal_Trazabilidad, Poblacion_Trazabilidad, Telefono1_Trazabilidad, Telef"& _ 
                "ono2_Trazabilidad, EMail_Trazabilidad, Enviar_Email_Publicidad, Cuenta_PGC_Gastos"& _ 
                ", Inicio_Cta_IBAN, Cuenta_Corriente, BIC"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            "& _ 
                "Proveedores"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsProveedores.ProveedoresDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsProveedores.ProveedoresDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsProveedores.ProveedoresDataTable = New DsProveedores.ProveedoresDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsProveedores.ProveedoresDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsProveedores) As Integer
            Return Me.Adapter.Update(dataSet, "Proveedores")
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
        Public Overloads Overridable Function Delete(ByVal Original_Codigo As Decimal, ByVal Original_Nombre As String, ByVal Original_Direccion As String, ByVal Original_Codigo_Postal As String, ByVal Original_Poblacion As String, ByVal Original_Provincia As String, ByVal Original_Nif As String, ByVal Original_Telefono As String, ByVal Original_Fax As String, ByVal Original_E_Mail As String, ByVal Original_Dto_Factura As Decimal, ByVal Original_Forma_Pago As Decimal, ByVal Original_Observaciones As String, ByVal Original_Recargo_Equivalencia As Boolean, ByVal Original_Cuenta_PGC As String, ByVal Original_Responsable_Trazabilidad As String, ByVal Original_Direccion_Trazabilidad As String, ByVal Original_Codigo_Postal_Trazabilidad As String, ByVal Original_Poblacion_Trazabilidad As String, ByVal Original_Telefono1_Trazabilidad As String, ByVal Original_Telefono2_Trazabilidad As String, ByVal Original_EMail_Trazabilidad As String, ByVal Original_Enviar_Email_Publicidad As Boolean, ByVal Original_Cuenta_PGC_Gastos As String, ByVal Original_Inicio_Cta_IBAN As String, ByVal Original_Cuenta_Corriente As String, ByVal Original_BIC As String) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Codigo,Decimal)
            If (Original_Nombre Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Nombre,String)
            End If
            If (Original_Direccion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Direccion")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Direccion,String)
            End If
            If (Original_Codigo_Postal Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Codigo_Postal")
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Codigo_Postal,String)
            End If
            If (Original_Poblacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Poblacion")
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Poblacion,String)
            End If
            If (Original_Provincia Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Provincia")
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Provincia,String)
            End If
            If (Original_Nif Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nif")
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Nif,String)
            End If
            If (Original_Telefono Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Telefono")
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Telefono,String)
            End If
            If (Original_Fax Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Fax")
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Fax,String)
            End If
            If (Original_E_Mail Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_E_Mail")
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_E_Mail,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Dto_Factura,Decimal)
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_Forma_Pago,Decimal)
            If (Original_Observaciones Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Observaciones")
            Else
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Observaciones,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_Recargo_Equivalencia,Boolean)
            If (Original_Cuenta_PGC Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Cuenta_PGC")
            Else
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_Cuenta_PGC,String)
            End If
            If (Original_Responsable_Trazabilidad Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Responsable_Trazabilidad")
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_Responsable_Trazabilidad,String)
            End If
            If (Original_Direccion_Trazabilidad Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Direccion_Trazabilidad")
            Else
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_Direccion_Trazabilidad,String)
            End If
            If (Original_Codigo_Postal_Trazabilidad Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Codigo_Postal_Trazabilidad")
            Else
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_Codigo_Postal_Trazabilidad,String)
            End If
            If (Original_Poblacion_Trazabilidad Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Poblacion_Trazabilidad")
            Else
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_Poblacion_Trazabilidad,String)
            End If
            If (Original_Telefono1_Trazabilidad Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Telefono1_Trazabilidad")
            Else
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_Telefono1_Trazabilidad,String)
            End If
            If (Original_Telefono2_Trazabilidad Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Telefono2_Trazabilidad")
            Else
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_Telefono2_Trazabilidad,String)
            End If
            If (Original_EMail_Trazabilidad Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_EMail_Trazabilidad")
            Else
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_EMail_Trazabilidad,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_Enviar_Email_Publicidad,Boolean)
            If (Original_Cuenta_PGC_Gastos Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Cuenta_PGC_Gastos")
            Else
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Original_Cuenta_PGC_Gastos,String)
            End If
            If (Original_Inicio_Cta_IBAN Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Inicio_Cta_IBAN")
            Else
                Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_Inicio_Cta_IBAN,String)
            End If
            If (Original_Cuenta_Corriente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Cuenta_Corriente")
            Else
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(Original_Cuenta_Corriente,String)
            End If
            If (Original_BIC Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_BIC")
            Else
                Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_BIC,String)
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
        Public Overloads Overridable Function Insert(ByVal Codigo As Decimal, ByVal Nombre As String, ByVal Direccion As String, ByVal Codigo_Postal As String, ByVal Poblacion As String, ByVal Provincia As String, ByVal Nif As String, ByVal Telefono As String, ByVal Fax As String, ByVal E_Mail As String, ByVal Dto_Factura As Decimal, ByVal Forma_Pago As Decimal, ByVal Observaciones As String, ByVal Recargo_Equivalencia As Boolean, ByVal Cuenta_PGC As String, ByVal Responsable_Trazabilidad As String, ByVal Direccion_Trazabilidad As String, ByVal Codigo_Postal_Trazabilidad As String, ByVal Poblacion_Trazabilidad As String, ByVal Telefono1_Trazabilidad As String, ByVal Telefono2_Trazabilidad As String, ByVal EMail_Trazabilidad As String, ByVal Enviar_Email_Publicidad As Boolean, ByVal Cuenta_PGC_Gastos As String, ByVal Inicio_Cta_IBAN As String, ByVal Cuenta_Corriente As String, ByVal BIC As String) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Codigo,Decimal)
            If (Nombre Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Nombre,String)
            End If
            If (Direccion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Direccion")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Direccion,String)
            End If
            If (Codigo_Postal Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Codigo_Postal")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Codigo_Postal,String)
            End If
            If (Poblacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Poblacion")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Poblacion,String)
            End If
            If (Provincia Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Provincia")
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Provincia,String)
            End If
            If (Nif Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nif")
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(Nif,String)
            End If
            If (Telefono Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Telefono")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(Telefono,String)
            End If
            If (Fax Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Fax")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(Fax,String)
            End If
            If (E_Mail Is Nothing) Then
                Throw New Global.System.ArgumentNullException("E_Mail")
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(E_Mail,String)
            End If
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(Dto_Factura,Decimal)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(Forma_Pago,Decimal)
            If (Observaciones Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Observaciones")
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(Observaciones,String)
            End If
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(Recargo_Equivalencia,Boolean)
            If (Cuenta_PGC Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Cuenta_PGC")
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(Cuenta_PGC,String)
            End If
            If (Responsable_Trazabilidad Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Responsable_Trazabilidad")
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(Responsable_Trazabilidad,String)
            End If
            If (Direccion_Trazabilidad Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Direccion_Trazabilidad")
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(Direccion_Trazabilidad,String)
            End If
            If (Codigo_Postal_Trazabilidad Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Codigo_Postal_Trazabilidad")
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(Codigo_Postal_Trazabilidad,String)
            End If
            If (Poblacion_Trazabilidad Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Poblacion_Trazabilidad")
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(Poblacion_Trazabilidad,String)
            End If
            If (Telefono1_Trazabilidad Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Telefono1_Trazabilidad")
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(Telefono1_Trazabilidad,String)
            End If
            If (Telefono2_Trazabilidad Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Telefono2_Trazabilidad")
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(Telefono2_Trazabilidad,String)
            End If
            If (EMail_Trazabilidad Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EMail_Trazabilidad")
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(EMail_Trazabilidad,String)
            End If
            Me.Adapter.InsertCommand.Parameters(22).Value = CType(Enviar_Email_Publicidad,Boolean)
            If (Cuenta_PGC_Gastos Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Cuenta_PGC_Gastos")
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(Cuenta_PGC_Gastos,String)
            End If
            If (Inicio_Cta_IBAN Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Inicio_Cta_IBAN")
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(Inicio_Cta_IBAN,String)
            End If
            If (Cuenta_Corriente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Cuenta_Corriente")
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(Cuenta_Corriente,String)
            End If
            If (BIC Is Nothing) Then
                Throw New Global.System.ArgumentNullException("BIC")
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(BIC,String)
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
        Public Overloads Overridable Function Update(ByVal Codigo As Decimal, ByVal Nombre As String, ByVal Direccion As String, ByVal Codigo_Postal As String, ByVal Poblacion As String, ByVal Provincia As String, ByVal Nif As String, ByVal Telefono As String, ByVal Fax As String, ByVal E_Mail As String, ByVal Dto_Factura As Decimal, ByVal Forma_Pago As Decimal, ByVal Observaciones As String, ByVal Recargo_Equivalencia As Boolean, ByVal Cuenta_PGC As String, ByVal Responsable_Trazabilidad As String, ByVal Direccion_Trazabilidad As String, ByVal Codigo_Postal_Trazabilidad As String, ByVal Poblacion_Trazabilidad As String, ByVal Telefono1_Trazabilidad As String, ByVal Telefono2_Trazabilidad As String, ByVal EMail_Trazabilidad As String, ByVal Enviar_Email_Publicidad As Boolean, ByVal Cuenta_PGC_Gastos As String, ByVal Inicio_Cta_IBAN As String, ByVal Cuenta_Corriente As String, ByVal BIC As String, ByVal Original_Codigo As Decimal, ByVal Original_Nombre As String, ByVal Original_Direccion As String, ByVal Original_Codigo_Postal As String, ByVal Original_Poblacion As String, ByVal Original_Provincia As String, ByVal Original_Nif As String, ByVal Original_Telefono As String, ByVal Original_Fax As String, ByVal Original_E_Mail As String, ByVal Original_Dto_Factura As Decimal, ByVal Original_Forma_Pago As Decimal, ByVal Original_Observaciones As String, ByVal Original_Recargo_Equivalencia As Boolean, ByVal Original_Cuenta_PGC As String, ByVal Original_Responsable_Trazabilidad As String, ByVal Original_Direccion_Trazabilidad As String, ByVal Original_Codigo_Postal_Trazabilidad As String, ByVal Original_Poblacion_Trazabilidad As String, ByVal Original_Telefono1_Trazabilidad As String, ByVal Original_Telefono2_Trazabilidad As String, ByVal Original_EMail_Trazabilidad As String, ByVal Original_Enviar_Email_Publicidad As Boolean, ByVal Original_Cuenta_PGC_Gastos As String, ByVal Original_Inicio_Cta_IBAN As String, ByVal Original_Cuenta_Corriente As String, ByVal Original_BIC As String) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Codigo,Decimal)
            If (Nombre Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Nombre,String)
            End If
            If (Direccion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Direccion")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Direccion,String)
            End If
            If (Codigo_Postal Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Codigo_Postal")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Codigo_Postal,String)
            End If
            If (Poblacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Poblacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Poblacion,String)
            End If
            If (Provincia Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Provincia")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Provincia,String)
            End If
            If (Nif Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nif")
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Nif,String)
            End If
            If (Telefono Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Telefono")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Telefono,String)
            End If
            If (Fax Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Fax")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Fax,String)
            End If
            If (E_Mail Is Nothing) Then
                Throw New Global.System.ArgumentNullException("E_Mail")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(E_Mail,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Dto_Factura,Decimal)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Forma_Pago,Decimal)
            If (Observaciones Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Observaciones")
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Observaciones,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Recargo_Equivalencia,Boolean)
            If (Cuenta_PGC Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Cuenta_PGC")
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Cuenta_PGC,String)
            End If
            If (Responsable_Trazabilidad Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Responsable_Trazabilidad")
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Responsable_Trazabilidad,String)
            End If
            If (Direccion_Trazabilidad Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Direccion_Trazabilidad")
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Direccion_Trazabilidad,String)
            End If
            If (Codigo_Postal_Trazabilidad Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Codigo_Postal_Trazabilidad")
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Codigo_Postal_Trazabilidad,String)
            End If
            If (Poblacion_Trazabilidad Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Poblacion_Trazabilidad")
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Poblacion_Trazabilidad,String)
            End If
            If (Telefono1_Trazabilidad Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Telefono1_Trazabilidad")
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Telefono1_Trazabilidad,String)
            End If
            If (Telefono2_Trazabilidad Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Telefono2_Trazabilidad")
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Telefono2_Trazabilidad,String)
            End If
            If (EMail_Trazabilidad Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EMail_Trazabilidad")
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(EMail_Trazabilidad,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Enviar_Email_Publicidad,Boolean)
            If (Cuenta_PGC_Gastos Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Cuenta_PGC_Gastos")
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Cuenta_PGC_Gastos,String)
            End If
            If (Inicio_Cta_IBAN Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Inicio_Cta_IBAN")
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Inicio_Cta_IBAN,String)
            End If
            If (Cuenta_Corriente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Cuenta_Corriente")
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Cuenta_Corriente,String)
            End If
            If (BIC Is Nothing) Then
                Throw New Global.System.ArgumentNullException("BIC")
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(BIC,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_Codigo,Decimal)
            If (Original_Nombre Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre")
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_Nombre,String)
            End If
            If (Original_Direccion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Direccion")
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_Direccion,String)
            End If
            If (Original_Codigo_Postal Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Codigo_Postal")
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Original_Codigo_Postal,String)
            End If
            If (Original_Poblacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Poblacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Original_Poblacion,String)
            End If
            If (Original_Provincia Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Provincia")
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Original_Provincia,String)
            End If
            If (Original_Nif Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nif")
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Original_Nif,String)
            End If
            If (Original_Telefono Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Telefono")
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Original_Telefono,String)
            End If
            If (Original_Fax Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Fax")
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Original_Fax,String)
            End If
            If (Original_E_Mail Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_E_Mail")
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Original_E_Mail,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Original_Dto_Factura,Decimal)
            Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Original_Forma_Pago,Decimal)
            If (Original_Observaciones Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Observaciones")
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Original_Observaciones,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Original_Recargo_Equivalencia,Boolean)
            If (Original_Cuenta_PGC Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Cuenta_PGC")
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Original_Cuenta_PGC,String)
            End If
            If (Original_Responsable_Trazabilidad Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Responsable_Trazabilidad")
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Original_Responsable_Trazabilidad,String)
            End If
            If (Original_Direccion_Trazabilidad Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Direccion_Trazabilidad")
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Original_Direccion_Trazabilidad,String)
            End If
            If (Original_Codigo_Postal_Trazabilidad Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Codigo_Postal_Trazabilidad")
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Original_Codigo_Postal_Trazabilidad,String)
            End If
            If (Original_Poblacion_Trazabilidad Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Poblacion_Trazabilidad")
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Original_Poblacion_Trazabilidad,String)
            End If
            If (Original_Telefono1_Trazabilidad Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Telefono1_Trazabilidad")
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Original_Telefono1_Trazabilidad,String)
            End If
            If (Original_Telefono2_Trazabilidad Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Telefono2_Trazabilidad")
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Original_Telefono2_Trazabilidad,String)
            End If
            If (Original_EMail_Trazabilidad Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_EMail_Trazabilidad")
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Original_EMail_Trazabilidad,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Original_Enviar_Email_Publicidad,Boolean)
            If (Original_Cuenta_PGC_Gastos Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Cuenta_PGC_Gastos")
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Original_Cuenta_PGC_Gastos,String)
            End If
            If (Original_Inicio_Cta_IBAN Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Inicio_Cta_IBAN")
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(Original_Inicio_Cta_IBAN,String)
            End If
            If (Original_Cuenta_Corriente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Cuenta_Corriente")
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Original_Cuenta_Corriente,String)
            End If
            If (Original_BIC Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_BIC")
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(Original_BIC,String)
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
        Public Overloads Overridable Function Update(ByVal Nombre As String, ByVal Direccion As String, ByVal Codigo_Postal As String, ByVal Poblacion As String, ByVal Provincia As String, ByVal Nif As String, ByVal Telefono As String, ByVal Fax As String, ByVal E_Mail As String, ByVal Dto_Factura As Decimal, ByVal Forma_Pago As Decimal, ByVal Observaciones As String, ByVal Recargo_Equivalencia As Boolean, ByVal Cuenta_PGC As String, ByVal Responsable_Trazabilidad As String, ByVal Direccion_Trazabilidad As String, ByVal Codigo_Postal_Trazabilidad As String, ByVal Poblacion_Trazabilidad As String, ByVal Telefono1_Trazabilidad As String, ByVal Telefono2_Trazabilidad As String, ByVal EMail_Trazabilidad As String, ByVal Enviar_Email_Publicidad As Boolean, ByVal Cuenta_PGC_Gastos As String, ByVal Inicio_Cta_IBAN As String, ByVal Cuenta_Corriente As String, ByVal BIC As String, ByVal Original_Codigo As Decimal, ByVal Original_Nombre As String, ByVal Original_Direccion As String, ByVal Original_Codigo_Postal As String, ByVal Original_Poblacion As String, ByVal Original_Provincia As String, ByVal Original_Nif As String, ByVal Original_Telefono As String, ByVal Original_Fax As String, ByVal Original_E_Mail As String, ByVal Original_Dto_Factura As Decimal, ByVal Original_Forma_Pago As Decimal, ByVal Original_Observaciones As String, ByVal Original_Recargo_Equivalencia As Boolean, ByVal Original_Cuenta_PGC As String, ByVal Original_Responsable_Trazabilidad As String, ByVal Original_Direccion_Trazabilidad As String, ByVal Original_Codigo_Postal_Trazabilidad As String, ByVal Original_Poblacion_Trazabilidad As String, ByVal Original_Telefono1_Trazabilidad As String, ByVal Original_Telefono2_Trazabilidad As String, ByVal Original_EMail_Trazabilidad As String, ByVal Original_Enviar_Email_Publicidad As Boolean, ByVal Original_Cuenta_PGC_Gastos As String, ByVal Original_Inicio_Cta_IBAN As String, ByVal Original_Cuenta_Corriente As String, ByVal Original_BIC As String) As Integer
            Return Me.Update(Original_Codigo, Nombre, Direccion, Codigo_Postal, Poblacion, Provincia, Nif, Telefono, Fax, E_Mail, Dto_Factura, Forma_Pago, Observaciones, Recargo_Equivalencia, Cuenta_PGC, Responsable_Trazabilidad, Direccion_Trazabilidad, Codigo_Postal_Trazabilidad, Poblacion_Trazabilidad, Telefono1_Trazabilidad, Telefono2_Trazabilidad, EMail_Trazabilidad, Enviar_Email_Publicidad, Cuenta_PGC_Gastos, Inicio_Cta_IBAN, Cuenta_Corriente, BIC, Original_Codigo, Original_Nombre, Original_Direccion, Original_Codigo_Postal, Original_Poblacion, Original_Provincia, Original_Nif, Original_Telefono, Original_Fax, Original_E_Mail, Original_Dto_Factura, Original_Forma_Pago, Original_Observaciones, Original_Recargo_Equivalencia, Original_Cuenta_PGC, Original_Responsable_Trazabilidad, Original_Direccion_Trazabilidad, Original_Codigo_Postal_Trazabilidad, Original_Poblacion_Trazabilidad, Original_Telefono1_Trazabilidad, Original_Telefono2_Trazabilidad, Original_EMail_Trazabilidad, Original_Enviar_Email_Publicidad, Original_Cuenta_PGC_Gastos, Original_Inicio_Cta_IBAN, Original_Cuenta_Corriente, Original_BIC)
        End Function
    End Class
    
End Namespace
