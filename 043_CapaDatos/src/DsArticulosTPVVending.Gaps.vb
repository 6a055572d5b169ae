Option Strict Off
Option Explicit On

' Gaps of the typed DataSet DsArticulosTPVVending: the members, row classes and events that the
' designer pieces of the first commit name but no file holds, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsArticulosTPVVending

    Private tableVistaVendingProporciones As VistaVendingProporcionesDataTable

    Private tableProporcionesVending As ProporcionesVendingDataTable

    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VistaVendingProporciones() As VistaVendingProporcionesDataTable
        Get
            Return Me.tableVistaVendingProporciones
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ProporcionesVending() As ProporcionesVendingDataTable
        Get
            Return Me.tableProporcionesVending
        End Get
    End Property

    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property

    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsArticulosTPVVending = CType(MyBase.Clone,DsArticulosTPVVending)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableVistaVendingProporciones = CType(MyBase.Tables("VistaVendingProporciones"),VistaVendingProporcionesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVistaVendingProporciones) Is Nothing) Then
                Me.tableVistaVendingProporciones.InitVars
            End If
        End If
        Me.tableProporcionesVending = CType(MyBase.Tables("ProporcionesVending"),ProporcionesVendingDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProporcionesVending) Is Nothing) Then
                Me.tableProporcionesVending.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsArticulosTPVVending"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsArticulosTPVVending.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableVistaVendingProporciones = New VistaVendingProporcionesDataTable()
        MyBase.Tables.Add(Me.tableVistaVendingProporciones)
        Me.tableProporcionesVending = New ProporcionesVendingDataTable()
        MyBase.Tables.Add(Me.tableProporcionesVending)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub VistaVendingProporcionesRowChangeEventHandler(ByVal sender As Object, ByVal e As VistaVendingProporcionesRowChangeEvent)

    Public Delegate Sub ProporcionesVendingRowChangeEventHandler(ByVal sender As Object, ByVal e As ProporcionesVendingRowChangeEvent)

    Partial Public Class VistaVendingProporcionesDataTable

        Public Sub New()
            MyBase.New
            Me.TableName = "VistaVendingProporciones"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property PerfilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPerfil
            End Get
        End Property

        Public ReadOnly Property Cod_ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Articulo
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property PVP1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP1
            End Get
        End Property

        Public ReadOnly Property PVP2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP2
            End Get
        End Property

        Public ReadOnly Property PVP3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP3
            End Get
        End Property

        Public ReadOnly Property PVP4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP4
            End Get
        End Property

        Public ReadOnly Property PVP5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP5
            End Get
        End Property

        Public ReadOnly Property Descripcion_Proporcion_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Proporcion_2
            End Get
        End Property

        Public ReadOnly Property Descripcion_Proporcion_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Proporcion_3
            End Get
        End Property

        Public ReadOnly Property Descripcion_Proporcion_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Proporcion_4
            End Get
        End Property

        Public ReadOnly Property Descripcion_Proporcion_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Proporcion_5
            End Get
        End Property

        Public ReadOnly Property Descripcion_Proporcion_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Proporcion_6
            End Get
        End Property

        Public ReadOnly Property Descripcion_Proporcion_7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Proporcion_7
            End Get
        End Property

        Public ReadOnly Property Descripcion_Proporcion_8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Proporcion_8
            End Get
        End Property

        Public ReadOnly Property Descripcion_Proporcion_9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Proporcion_9
            End Get
        End Property

        Public ReadOnly Property PVP1_Proporcion_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP1_Proporcion_2
            End Get
        End Property

        Public ReadOnly Property PVP1_Proporcion_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP1_Proporcion_3
            End Get
        End Property

        Public ReadOnly Property PVP1_Proporcion_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP1_Proporcion_4
            End Get
        End Property

        Public ReadOnly Property PVP1_Proporcion_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP1_Proporcion_5
            End Get
        End Property

        Public ReadOnly Property PVP1_Proporcion_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP1_Proporcion_6
            End Get
        End Property

        Public ReadOnly Property PVP1_Proporcion_7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP1_Proporcion_7
            End Get
        End Property

        Public ReadOnly Property PVP1_Proporcion_9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP1_Proporcion_9
            End Get
        End Property

        Public ReadOnly Property PVP1_Proporcion_8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP1_Proporcion_8
            End Get
        End Property

        Public ReadOnly Property PVP2_Proporcion_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP2_Proporcion_2
            End Get
        End Property

        Public ReadOnly Property PVP2_Proporcion_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP2_Proporcion_3
            End Get
        End Property

        Public ReadOnly Property PVP2_Proporcion_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP2_Proporcion_4
            End Get
        End Property

        Public ReadOnly Property PVP2_Proporcion_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP2_Proporcion_5
            End Get
        End Property

        Public ReadOnly Property PVP2_Proporcion_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP2_Proporcion_6
            End Get
        End Property

        Public ReadOnly Property PVP2_Proporcion_7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP2_Proporcion_7
            End Get
        End Property

        Public ReadOnly Property PVP2_Proporcion_8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP2_Proporcion_8
            End Get
        End Property

        Public ReadOnly Property PVP2_Proporcion_9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP2_Proporcion_9
            End Get
        End Property

        Public ReadOnly Property PVP3_Proporcion_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP3_Proporcion_2
            End Get
        End Property

        Public ReadOnly Property PVP3_Proporcion_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP3_Proporcion_3
            End Get
        End Property

        Public ReadOnly Property PVP3_Proporcion_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP3_Proporcion_4
            End Get
        End Property

        Public ReadOnly Property PVP3_Proporcion_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP3_Proporcion_6
            End Get
        End Property

        Public ReadOnly Property PVP3_Proporcion_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP3_Proporcion_5
            End Get
        End Property

        Public ReadOnly Property PVP3_Proporcion_7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP3_Proporcion_7
            End Get
        End Property

        Public ReadOnly Property PVP3_Proporcion_8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP3_Proporcion_8
            End Get
        End Property

        Public ReadOnly Property PVP3_Proporcion_9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP3_Proporcion_9
            End Get
        End Property

        Public ReadOnly Property PVP4_Proporcion_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP4_Proporcion_2
            End Get
        End Property

        Public ReadOnly Property PVP4_Proporcion_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP4_Proporcion_3
            End Get
        End Property

        Public ReadOnly Property PVP4_Proporcion_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP4_Proporcion_4
            End Get
        End Property

        Public ReadOnly Property PVP4_Proporcion_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP4_Proporcion_5
            End Get
        End Property

        Public ReadOnly Property PVP4_Proporcion_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP4_Proporcion_6
            End Get
        End Property

        Public ReadOnly Property PVP4_Proporcion_7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP4_Proporcion_7
            End Get
        End Property

        Public ReadOnly Property PVP4_Proporcion_8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP4_Proporcion_8
            End Get
        End Property

        Public ReadOnly Property PVP4_Proporcion_9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP4_Proporcion_9
            End Get
        End Property

        Public ReadOnly Property PVP5_Proporcion_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP5_Proporcion_2
            End Get
        End Property

        Public ReadOnly Property PVP5_Proporcion_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP5_Proporcion_3
            End Get
        End Property

        Public ReadOnly Property PVP5_Proporcion_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP5_Proporcion_4
            End Get
        End Property

        Public ReadOnly Property PVP5_Proporcion_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP5_Proporcion_5
            End Get
        End Property

        Public ReadOnly Property PVP5_Proporcion_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP5_Proporcion_6
            End Get
        End Property
    End Class

    Partial Public Class VistaVendingProporcionesRow
        Inherits Global.System.Data.DataRow

        Private tableVistaVendingProporciones As VistaVendingProporcionesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVistaVendingProporciones = CType(Me.Table,VistaVendingProporcionesDataTable)
        End Sub

        Public Property Perfil() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.PerfilColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Perfil' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.PerfilColumn) = value
            End Set
        End Property

        Public Property Cod_Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.Cod_ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Articulo' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.Cod_ArticuloColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.DescripcionColumn) = value
            End Set
        End Property

        Public Property PVP1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.PVP1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP1' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.PVP1Column) = value
            End Set
        End Property

        Public Property PVP2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.PVP2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP2' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.PVP2Column) = value
            End Set
        End Property

        Public Property PVP3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.PVP3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP3' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.PVP3Column) = value
            End Set
        End Property

        Public Property PVP4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.PVP4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP4' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.PVP4Column) = value
            End Set
        End Property

        Public Property PVP5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.PVP5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP5' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.PVP5Column) = value
            End Set
        End Property

        Public Property Descripcion_Proporcion_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.Descripcion_Proporcion_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Proporcion_2' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.Descripcion_Proporcion_2Column) = value
            End Set
        End Property

        Public Property Descripcion_Proporcion_3() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.Descripcion_Proporcion_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Proporcion_3' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.Descripcion_Proporcion_3Column) = value
            End Set
        End Property

        Public Property Descripcion_Proporcion_4() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.Descripcion_Proporcion_4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Proporcion_4' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.Descripcion_Proporcion_4Column) = value
            End Set
        End Property

        Public Property Descripcion_Proporcion_5() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.Descripcion_Proporcion_5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Proporcion_5' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.Descripcion_Proporcion_5Column) = value
            End Set
        End Property

        Public Property Descripcion_Proporcion_6() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.Descripcion_Proporcion_6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Proporcion_6' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.Descripcion_Proporcion_6Column) = value
            End Set
        End Property

        Public Property Descripcion_Proporcion_7() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.Descripcion_Proporcion_7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Proporcion_7' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.Descripcion_Proporcion_7Column) = value
            End Set
        End Property

        Public Property Descripcion_Proporcion_8() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.Descripcion_Proporcion_8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Proporcion_8' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.Descripcion_Proporcion_8Column) = value
            End Set
        End Property

        Public Property Descripcion_Proporcion_9() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.Descripcion_Proporcion_9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Proporcion_9' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.Descripcion_Proporcion_9Column) = value
            End Set
        End Property

        Public Property PVP1_Proporcion_2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.PVP1_Proporcion_2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP1_Proporcion_2' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.PVP1_Proporcion_2Column) = value
            End Set
        End Property

        Public Property PVP1_Proporcion_3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.PVP1_Proporcion_3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP1_Proporcion_3' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.PVP1_Proporcion_3Column) = value
            End Set
        End Property

        Public Property PVP1_Proporcion_4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.PVP1_Proporcion_4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP1_Proporcion_4' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.PVP1_Proporcion_4Column) = value
            End Set
        End Property

        Public Property PVP1_Proporcion_5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.PVP1_Proporcion_5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP1_Proporcion_5' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.PVP1_Proporcion_5Column) = value
            End Set
        End Property

        Public Property PVP1_Proporcion_6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.PVP1_Proporcion_6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP1_Proporcion_6' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.PVP1_Proporcion_6Column) = value
            End Set
        End Property

        Public Property PVP1_Proporcion_7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.PVP1_Proporcion_7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP1_Proporcion_7' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.PVP1_Proporcion_7Column) = value
            End Set
        End Property

        Public Property PVP1_Proporcion_9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.PVP1_Proporcion_9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP1_Proporcion_9' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.PVP1_Proporcion_9Column) = value
            End Set
        End Property

        Public Property PVP1_Proporcion_8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.PVP1_Proporcion_8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP1_Proporcion_8' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.PVP1_Proporcion_8Column) = value
            End Set
        End Property

        Public Property PVP2_Proporcion_2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.PVP2_Proporcion_2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP2_Proporcion_2' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.PVP2_Proporcion_2Column) = value
            End Set
        End Property

        Public Property PVP2_Proporcion_3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.PVP2_Proporcion_3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP2_Proporcion_3' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.PVP2_Proporcion_3Column) = value
            End Set
        End Property

        Public Property PVP2_Proporcion_4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.PVP2_Proporcion_4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP2_Proporcion_4' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.PVP2_Proporcion_4Column) = value
            End Set
        End Property

        Public Property PVP2_Proporcion_5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.PVP2_Proporcion_5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP2_Proporcion_5' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.PVP2_Proporcion_5Column) = value
            End Set
        End Property

        Public Property PVP2_Proporcion_6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.PVP2_Proporcion_6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP2_Proporcion_6' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.PVP2_Proporcion_6Column) = value
            End Set
        End Property

        Public Property PVP2_Proporcion_7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.PVP2_Proporcion_7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP2_Proporcion_7' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.PVP2_Proporcion_7Column) = value
            End Set
        End Property

        Public Property PVP2_Proporcion_8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.PVP2_Proporcion_8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP2_Proporcion_8' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.PVP2_Proporcion_8Column) = value
            End Set
        End Property

        Public Property PVP2_Proporcion_9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.PVP2_Proporcion_9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP2_Proporcion_9' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.PVP2_Proporcion_9Column) = value
            End Set
        End Property

        Public Property PVP3_Proporcion_2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.PVP3_Proporcion_2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP3_Proporcion_2' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.PVP3_Proporcion_2Column) = value
            End Set
        End Property

        Public Property PVP3_Proporcion_3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.PVP3_Proporcion_3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP3_Proporcion_3' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.PVP3_Proporcion_3Column) = value
            End Set
        End Property

        Public Property PVP3_Proporcion_4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.PVP3_Proporcion_4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP3_Proporcion_4' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.PVP3_Proporcion_4Column) = value
            End Set
        End Property

        Public Property PVP3_Proporcion_6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.PVP3_Proporcion_6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP3_Proporcion_6' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.PVP3_Proporcion_6Column) = value
            End Set
        End Property

        Public Property PVP3_Proporcion_5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.PVP3_Proporcion_5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP3_Proporcion_5' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.PVP3_Proporcion_5Column) = value
            End Set
        End Property

        Public Property PVP3_Proporcion_7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.PVP3_Proporcion_7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP3_Proporcion_7' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.PVP3_Proporcion_7Column) = value
            End Set
        End Property

        Public Property PVP3_Proporcion_8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.PVP3_Proporcion_8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP3_Proporcion_8' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.PVP3_Proporcion_8Column) = value
            End Set
        End Property

        Public Property PVP3_Proporcion_9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.PVP3_Proporcion_9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP3_Proporcion_9' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.PVP3_Proporcion_9Column) = value
            End Set
        End Property

        Public Property PVP4_Proporcion_2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.PVP4_Proporcion_2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP4_Proporcion_2' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.PVP4_Proporcion_2Column) = value
            End Set
        End Property

        Public Property PVP4_Proporcion_3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.PVP4_Proporcion_3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP4_Proporcion_3' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.PVP4_Proporcion_3Column) = value
            End Set
        End Property

        Public Property PVP4_Proporcion_4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.PVP4_Proporcion_4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP4_Proporcion_4' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.PVP4_Proporcion_4Column) = value
            End Set
        End Property

        Public Property PVP4_Proporcion_5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.PVP4_Proporcion_5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP4_Proporcion_5' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.PVP4_Proporcion_5Column) = value
            End Set
        End Property

        Public Property PVP4_Proporcion_6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.PVP4_Proporcion_6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP4_Proporcion_6' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.PVP4_Proporcion_6Column) = value
            End Set
        End Property

        Public Property PVP4_Proporcion_7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.PVP4_Proporcion_7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP4_Proporcion_7' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.PVP4_Proporcion_7Column) = value
            End Set
        End Property

        Public Property PVP4_Proporcion_8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.PVP4_Proporcion_8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP4_Proporcion_8' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.PVP4_Proporcion_8Column) = value
            End Set
        End Property

        Public Property PVP4_Proporcion_9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.PVP4_Proporcion_9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP4_Proporcion_9' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.PVP4_Proporcion_9Column) = value
            End Set
        End Property

        Public Property PVP5_Proporcion_2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.PVP5_Proporcion_2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP5_Proporcion_2' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.PVP5_Proporcion_2Column) = value
            End Set
        End Property

        Public Property PVP5_Proporcion_3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.PVP5_Proporcion_3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP5_Proporcion_3' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.PVP5_Proporcion_3Column) = value
            End Set
        End Property

        Public Property PVP5_Proporcion_4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.PVP5_Proporcion_4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP5_Proporcion_4' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.PVP5_Proporcion_4Column) = value
            End Set
        End Property

        Public Property PVP5_Proporcion_5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.PVP5_Proporcion_5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP5_Proporcion_5' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.PVP5_Proporcion_5Column) = value
            End Set
        End Property

        Public Property PVP5_Proporcion_6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.PVP5_Proporcion_6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP5_Proporcion_6' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.PVP5_Proporcion_6Column) = value
            End Set
        End Property

        Public Property PVP5_Proporcion_7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.PVP5_Proporcion_7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP5_Proporcion_7' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.PVP5_Proporcion_7Column) = value
            End Set
        End Property

        Public Property PVP5_Proporcion_8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.PVP5_Proporcion_8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP5_Proporcion_8' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.PVP5_Proporcion_8Column) = value
            End Set
        End Property

        Public Property PVP5_Proporcion_9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.PVP5_Proporcion_9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP5_Proporcion_9' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.PVP5_Proporcion_9Column) = value
            End Set
        End Property

        Public Property Descripcion_Proporcion_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.Descripcion_Proporcion_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Proporcion_1' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.Descripcion_Proporcion_1Column) = value
            End Set
        End Property

        Public Property Activar_Proporcion_2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.Activar_Proporcion_2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activar_Proporcion_2' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.Activar_Proporcion_2Column) = value
            End Set
        End Property

        Public Property Activar_Proporcion_3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.Activar_Proporcion_3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activar_Proporcion_3' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.Activar_Proporcion_3Column) = value
            End Set
        End Property

        Public Property Activar_Proporcion_4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.Activar_Proporcion_4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activar_Proporcion_4' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.Activar_Proporcion_4Column) = value
            End Set
        End Property

        Public Property Activar_Proporcion_5() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.Activar_Proporcion_5Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activar_Proporcion_5' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.Activar_Proporcion_5Column) = value
            End Set
        End Property

        Public Property Activar_Proporcion_6() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.Activar_Proporcion_6Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activar_Proporcion_6' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.Activar_Proporcion_6Column) = value
            End Set
        End Property

        Public Property Activar_Proporcion_7() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.Activar_Proporcion_7Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activar_Proporcion_7' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.Activar_Proporcion_7Column) = value
            End Set
        End Property

        Public Property Activar_Proporcion_8() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.Activar_Proporcion_8Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activar_Proporcion_8' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.Activar_Proporcion_8Column) = value
            End Set
        End Property

        Public Property Activar_Proporcion_9() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableVistaVendingProporciones.Activar_Proporcion_9Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activar_Proporcion_9' in table 'VistaVendingProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaVendingProporciones.Activar_Proporcion_9Column) = value
            End Set
        End Property
    End Class

    Public Class VistaVendingProporcionesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As VistaVendingProporcionesRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As VistaVendingProporcionesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As VistaVendingProporcionesRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class ProporcionesVendingDataTable

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property PVP1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP1
            End Get
        End Property

        Public ReadOnly Property PVP2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP2
            End Get
        End Property

        Public ReadOnly Property PVP3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP3
            End Get
        End Property

        Public ReadOnly Property PVP4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP4
            End Get
        End Property

        Public ReadOnly Property PVP5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP5
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As ProporcionesVendingRow
            Get
                Return CType(Me.Rows(index),ProporcionesVendingRow)
            End Get
        End Property

        Public Overloads Sub AddProporcionesVendingRow(ByVal row As ProporcionesVendingRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddProporcionesVendingRow(ByVal Cod_Articulo As Decimal, ByVal Num_Proporcion As Decimal, ByVal Descripcion As String, ByVal PVP1 As Decimal, ByVal PVP2 As Decimal, ByVal PVP3 As Decimal, ByVal PVP4 As Decimal, ByVal PVP5 As Decimal) As ProporcionesVendingRow
            Dim rowProporcionesVendingRow As ProporcionesVendingRow = CType(Me.NewRow,ProporcionesVendingRow)
            Dim columnValuesArray() As Object = New Object() {Cod_Articulo, Num_Proporcion, Descripcion, PVP1, PVP2, PVP3, PVP4, PVP5}
            rowProporcionesVendingRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowProporcionesVendingRow)
            Return rowProporcionesVendingRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ProporcionesVendingDataTable = CType(MyBase.Clone,ProporcionesVendingDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ProporcionesVendingDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCod_Articulo = MyBase.Columns("Cod_Articulo")
            Me.columnNum_Proporcion = MyBase.Columns("Num_Proporcion")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnPVP1 = MyBase.Columns("PVP1")
            Me.columnPVP2 = MyBase.Columns("PVP2")
            Me.columnPVP3 = MyBase.Columns("PVP3")
            Me.columnPVP4 = MyBase.Columns("PVP4")
            Me.columnPVP5 = MyBase.Columns("PVP5")
        End Sub

        Private Sub InitClass()
            Me.columnCod_Articulo = New Global.System.Data.DataColumn("Cod_Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Articulo)
            Me.columnNum_Proporcion = New Global.System.Data.DataColumn("Num_Proporcion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Proporcion)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnPVP1 = New Global.System.Data.DataColumn("PVP1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP1)
            Me.columnPVP2 = New Global.System.Data.DataColumn("PVP2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP2)
            Me.columnPVP3 = New Global.System.Data.DataColumn("PVP3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP3)
            Me.columnPVP4 = New Global.System.Data.DataColumn("PVP4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP4)
            Me.columnPVP5 = New Global.System.Data.DataColumn("PVP5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP5)
        End Sub

        Public Function NewProporcionesVendingRow() As ProporcionesVendingRow
            Return CType(Me.NewRow,ProporcionesVendingRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ProporcionesVendingRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ProporcionesVendingRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ProporcionesVendingRowChanged(Me, New ProporcionesVendingRowChangeEvent(CType(e.Row,ProporcionesVendingRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ProporcionesVendingRowChanging(Me, New ProporcionesVendingRowChangeEvent(CType(e.Row,ProporcionesVendingRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ProporcionesVendingRowDeleted(Me, New ProporcionesVendingRowChangeEvent(CType(e.Row,ProporcionesVendingRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ProporcionesVendingRowDeleting(Me, New ProporcionesVendingRowChangeEvent(CType(e.Row,ProporcionesVendingRow), e.Action))
        End Sub

        Public Sub RemoveProporcionesVendingRow(ByVal row As ProporcionesVendingRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class ProporcionesVendingRow
        Inherits Global.System.Data.DataRow

        Private tableProporcionesVending As ProporcionesVendingDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableProporcionesVending = CType(Me.Table,ProporcionesVendingDataTable)
        End Sub

        Public Property Cod_Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProporcionesVending.Cod_ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Articulo' in table 'ProporcionesVending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProporcionesVending.Cod_ArticuloColumn) = value
            End Set
        End Property

        Public Property Num_Proporcion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProporcionesVending.Num_ProporcionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num_Proporcion' in table 'ProporcionesVending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProporcionesVending.Num_ProporcionColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableProporcionesVending.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'ProporcionesVending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProporcionesVending.DescripcionColumn) = value
            End Set
        End Property

        Public Property PVP1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProporcionesVending.PVP1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP1' in table 'ProporcionesVending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProporcionesVending.PVP1Column) = value
            End Set
        End Property

        Public Property PVP2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProporcionesVending.PVP2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP2' in table 'ProporcionesVending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProporcionesVending.PVP2Column) = value
            End Set
        End Property

        Public Property PVP3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProporcionesVending.PVP3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP3' in table 'ProporcionesVending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProporcionesVending.PVP3Column) = value
            End Set
        End Property

        Public Property PVP4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProporcionesVending.PVP4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP4' in table 'ProporcionesVending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProporcionesVending.PVP4Column) = value
            End Set
        End Property

        Public Property PVP5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProporcionesVending.PVP5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP5' in table 'ProporcionesVending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProporcionesVending.PVP5Column) = value
            End Set
        End Property

        Public Function IsCod_ArticuloNull() As Boolean
            Return Me.IsNull(Me.tableProporcionesVending.Cod_ArticuloColumn)
        End Function

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableProporcionesVending.DescripcionColumn)
        End Function
    End Class

    Public Class ProporcionesVendingRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As ProporcionesVendingRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As ProporcionesVendingRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As ProporcionesVendingRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
