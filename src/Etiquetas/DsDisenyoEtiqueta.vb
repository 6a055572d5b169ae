''' <summary>
''' Typed DataSet DsDisenyoEtiqueta, written from its callers
''' (tables, columns and members they use).
''' </summary>
<Global.System.Serializable(), Global.System.ComponentModel.DesignerCategory("code"), Global.System.ComponentModel.ToolboxItem(True)>
Partial Public Class DsDisenyoEtiqueta
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Builds a single table. Its TableName must match the string used by the Etiqueta property, or
    ''' that property returns Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Me.DataSetName = "DsDisenyoEtiqueta"
        Me.Tables.Add(New EtiquetaDataTable())
    End Sub

    ''' <summary>
    ''' Returns an empty copy with the same typed table. The cast works because DataSet.Clone
    ''' creates the copy with this object's runtime type.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsDisenyoEtiqueta = CType(MyBase.Clone, DsDisenyoEtiqueta)
        Return cln
    End Function

    <Global.System.ComponentModel.Browsable(False)>
    Public ReadOnly Property Etiqueta() As EtiquetaDataTable
        Get
            ' The table is looked up by name on every access. If it is missing, the property
            ' returns Nothing instead of throwing.
            Return CType(Me.Tables("Etiqueta"), EtiquetaDataTable)
        End Get
    End Property

    Partial Public Class EtiquetaDataTable
        Inherits Global.System.Data.TypedTableBase(Of EtiquetaRow)

        ''' <summary>
        ''' Adds sixteen columns and sets no primary key. As a result every column accepts DBNull,
        ''' duplicate rows are allowed, and Rows.Find throws MissingPrimaryKeyException.
        ''' </summary>
        Public Sub New()
            Me.TableName = "Etiqueta"
            Me.Columns.Add("NombreFichero", GetType(String))
            Me.Columns.Add("Descripcion", GetType(String))
            ' TipoEtiqueta and CodModelo are plain Integer columns. No key or relation in this
            ' dataset checks that they match an existing code.
            Me.Columns.Add("TipoEtiqueta", GetType(Integer))
            Me.Columns.Add("CodModelo", GetType(Integer))
            Me.Columns.Add("ModeloDescripcion", GetType(String))
            ' The label measurements are stored under Modelo* names, not the
            ' EtiquetaEspaciadoV-style names used in DsConfiguracionEtiquetas. Moving values
            ' between the two datasets has to map each column by hand.
            Me.Columns.Add("ModeloEspaciadoV", GetType(Decimal))
            Me.Columns.Add("ModeloEspaciadoH", GetType(Decimal))
            Me.Columns.Add("ModeloAltura", GetType(Decimal))
            Me.Columns.Add("ModeloAnchura", GetType(Decimal))
            ' The column order differs from DsConfiguracionEtiquetas: here the margins come before
            ' paper height and width, and orientation is added last.
            Me.Columns.Add("PapelMargenInferior", GetType(Decimal))
            Me.Columns.Add("PapelMargenSuperior", GetType(Decimal))
            Me.Columns.Add("PapelMargenDerecho", GetType(Decimal))
            Me.Columns.Add("PapelMargenIzquierdo", GetType(Decimal))
            Me.Columns.Add("PapelAltura", GetType(Decimal))
            Me.Columns.Add("PapelAnchura", GetType(Decimal))
            Me.Columns.Add("PapelOrientacionVertical", GetType(Boolean))
        End Sub

        ''' <summary>
        ''' Each accessor looks its column up by name on every call. It returns Nothing if this
        ''' string and the constructor's string diverge.
        ''' </summary>
        Public ReadOnly Property NombreFicheroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("NombreFichero")
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("Descripcion")
            End Get
        End Property

        Public ReadOnly Property TipoEtiquetaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("TipoEtiqueta")
            End Get
        End Property

        Public ReadOnly Property CodModeloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("CodModelo")
            End Get
        End Property

        Public ReadOnly Property ModeloDescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("ModeloDescripcion")
            End Get
        End Property

        Public ReadOnly Property ModeloEspaciadoVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("ModeloEspaciadoV")
            End Get
        End Property

        Public ReadOnly Property ModeloEspaciadoHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("ModeloEspaciadoH")
            End Get
        End Property

        Public ReadOnly Property ModeloAlturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("ModeloAltura")
            End Get
        End Property

        Public ReadOnly Property ModeloAnchuraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("ModeloAnchura")
            End Get
        End Property

        Public ReadOnly Property PapelMargenInferiorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("PapelMargenInferior")
            End Get
        End Property

        Public ReadOnly Property PapelMargenSuperiorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("PapelMargenSuperior")
            End Get
        End Property

        Public ReadOnly Property PapelMargenDerechoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("PapelMargenDerecho")
            End Get
        End Property

        Public ReadOnly Property PapelMargenIzquierdoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("PapelMargenIzquierdo")
            End Get
        End Property

        Public ReadOnly Property PapelAlturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("PapelAltura")
            End Get
        End Property

        Public ReadOnly Property PapelAnchuraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("PapelAnchura")
            End Get
        End Property

        Public ReadOnly Property PapelOrientacionVerticalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("PapelOrientacionVertical")
            End Get
        End Property

        ''' <summary>
        ''' Indexes by position in the collection; there is no key to look rows up by. An index past
        ''' the last row throws IndexOutOfRangeException.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As EtiquetaRow
            Get
                Return CType(Me.Rows(index), EtiquetaRow)
            End Get
        End Property

        ''' <summary>
        ''' The row must come from NewEtiquetaRow. Rows.Add throws ArgumentException for a row that
        ''' already belongs to a table.
        ''' </summary>
        Public Overloads Sub AddEtiquetaRow(ByVal row As EtiquetaRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Takes all sixteen values in column order. The eleven Decimal arguments can be swapped
        ''' without a compile error: the margins run bottom, top, right, left, then paper height,
        ''' width and the orientation flag.
        ''' </summary>
        Public Overloads Function AddEtiquetaRow(ByVal NombreFichero As String, ByVal Descripcion As String, ByVal TipoEtiqueta As Integer, ByVal CodModelo As Integer, ByVal ModeloDescripcion As String, ByVal ModeloEspaciadoV As Decimal, ByVal ModeloEspaciadoH As Decimal, ByVal ModeloAltura As Decimal, ByVal ModeloAnchura As Decimal, ByVal PapelMargenInferior As Decimal, ByVal PapelMargenSuperior As Decimal, ByVal PapelMargenDerecho As Decimal, ByVal PapelMargenIzquierdo As Decimal, ByVal PapelAltura As Decimal, ByVal PapelAnchura As Decimal, ByVal PapelOrientacionVertical As Boolean) As EtiquetaRow
            Dim row As EtiquetaRow = CType(Me.NewRow, EtiquetaRow)
            row("NombreFichero") = NombreFichero
            row("Descripcion") = Descripcion
            row("TipoEtiqueta") = TipoEtiqueta
            row("CodModelo") = CodModelo
            row("ModeloDescripcion") = ModeloDescripcion
            row("ModeloEspaciadoV") = ModeloEspaciadoV
            row("ModeloEspaciadoH") = ModeloEspaciadoH
            row("ModeloAltura") = ModeloAltura
            row("ModeloAnchura") = ModeloAnchura
            row("PapelMargenInferior") = PapelMargenInferior
            row("PapelMargenSuperior") = PapelMargenSuperior
            row("PapelMargenDerecho") = PapelMargenDerecho
            row("PapelMargenIzquierdo") = PapelMargenIzquierdo
            row("PapelAltura") = PapelAltura
            row("PapelAnchura") = PapelAnchura
            row("PapelOrientacionVertical") = PapelOrientacionVertical
            ' With no key, this add never raises a constraint error. Calling it twice with the
            ' same NombreFichero leaves two rows.
            Me.Rows.Add(row)
            Return row
        End Function

        ''' <summary>
        ''' Returns a detached row with every column DBNull. Reading any typed property before
        ''' assigning it throws.
        ''' </summary>
        Public Function NewEtiquetaRow() As EtiquetaRow
            Return CType(Me.NewRow, EtiquetaRow)
        End Function

        ''' <summary>
        ''' Rows.Remove drops the row immediately instead of marking it Deleted, so GetChanges does
        ''' not see it.
        ''' </summary>
        Public Sub RemoveEtiquetaRow(ByVal row As EtiquetaRow)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Keeps DataTable.Clone and Copy returning EtiquetaDataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EtiquetaDataTable()
        End Function

        ''' <summary>
        ''' Makes NewRow build EtiquetaRow, which the casts in Item and NewEtiquetaRow depend on.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EtiquetaRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base class which row type to use for typed row arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EtiquetaRow)
        End Function
    End Class

    Partial Public Class EtiquetaRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Friend access keeps row creation inside the assembly, through the table's NewRow.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property NombreFichero() As String
            Get
                ' Any column here may hold DBNull, even NombreFichero. Converting DBNull to String
                ' throws, so check IsNombreFicheroNull first.
                Return CType(Me("NombreFichero"), String)
            End Get
            Set(ByVal value As String)
                Me("NombreFichero") = value
            End Set
        End Property

        Public Function IsNombreFicheroNull() As Boolean
            Return Me.IsNull("NombreFichero")
        End Function

        Public Sub SetNombreFicheroNull()
            Me("NombreFichero") = Global.System.Convert.DBNull
        End Sub

        Public Property Descripcion() As String
            Get
                Return CType(Me("Descripcion"), String)
            End Get
            Set(ByVal value As String)
                Me("Descripcion") = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull("Descripcion")
        End Function

        Public Sub SetDescripcionNull()
            Me("Descripcion") = Global.System.Convert.DBNull
        End Sub

        Public Property TipoEtiqueta() As Integer
            Get
                ' On DBNull the cast throws InvalidCastException instead of returning 0.
                ' IsTipoEtiquetaNull separates "no type set" from a code of 0.
                Return CType(Me("TipoEtiqueta"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("TipoEtiqueta") = value
            End Set
        End Property

        Public Function IsTipoEtiquetaNull() As Boolean
            Return Me.IsNull("TipoEtiqueta")
        End Function

        Public Sub SetTipoEtiquetaNull()
            Me("TipoEtiqueta") = Global.System.Convert.DBNull
        End Sub

        Public Property CodModelo() As Integer
            Get
                ' As with TipoEtiqueta, an unset code throws on read, so IsCodModeloNull must
                ' guard it.
                Return CType(Me("CodModelo"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("CodModelo") = value
            End Set
        End Property

        Public Function IsCodModeloNull() As Boolean
            Return Me.IsNull("CodModelo")
        End Function

        Public Sub SetCodModeloNull()
            Me("CodModelo") = Global.System.Convert.DBNull
        End Sub

        Public Property ModeloDescripcion() As String
            Get
                ' This holds its own copy of the model description. Nothing here keeps it in step
                ' with CodModelo.
                Return CType(Me("ModeloDescripcion"), String)
            End Get
            Set(ByVal value As String)
                Me("ModeloDescripcion") = value
            End Set
        End Property

        Public Function IsModeloDescripcionNull() As Boolean
            Return Me.IsNull("ModeloDescripcion")
        End Function

        Public Sub SetModeloDescripcionNull()
            Me("ModeloDescripcion") = Global.System.Convert.DBNull
        End Sub

        Public Property ModeloEspaciadoV() As Decimal
            Get
                ' Each measurement getter throws on DBNull, and any Decimal is accepted on write.
                Return CType(Me("ModeloEspaciadoV"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("ModeloEspaciadoV") = value
            End Set
        End Property

        Public Function IsModeloEspaciadoVNull() As Boolean
            Return Me.IsNull("ModeloEspaciadoV")
        End Function

        Public Sub SetModeloEspaciadoVNull()
            Me("ModeloEspaciadoV") = Global.System.Convert.DBNull
        End Sub

        Public Property ModeloEspaciadoH() As Decimal
            Get
                Return CType(Me("ModeloEspaciadoH"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("ModeloEspaciadoH") = value
            End Set
        End Property

        Public Function IsModeloEspaciadoHNull() As Boolean
            Return Me.IsNull("ModeloEspaciadoH")
        End Function

        Public Sub SetModeloEspaciadoHNull()
            Me("ModeloEspaciadoH") = Global.System.Convert.DBNull
        End Sub

        Public Property ModeloAltura() As Decimal
            Get
                Return CType(Me("ModeloAltura"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("ModeloAltura") = value
            End Set
        End Property

        Public Function IsModeloAlturaNull() As Boolean
            Return Me.IsNull("ModeloAltura")
        End Function

        Public Sub SetModeloAlturaNull()
            Me("ModeloAltura") = Global.System.Convert.DBNull
        End Sub

        Public Property ModeloAnchura() As Decimal
            Get
                Return CType(Me("ModeloAnchura"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("ModeloAnchura") = value
            End Set
        End Property

        Public Function IsModeloAnchuraNull() As Boolean
            Return Me.IsNull("ModeloAnchura")
        End Function

        Public Sub SetModeloAnchuraNull()
            Me("ModeloAnchura") = Global.System.Convert.DBNull
        End Sub

        Public Property PapelMargenInferior() As Decimal
            Get
                ' Margins have no range check here; a value of zero or a negative value is stored
                ' as given.
                Return CType(Me("PapelMargenInferior"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("PapelMargenInferior") = value
            End Set
        End Property

        Public Function IsPapelMargenInferiorNull() As Boolean
            Return Me.IsNull("PapelMargenInferior")
        End Function

        Public Sub SetPapelMargenInferiorNull()
            Me("PapelMargenInferior") = Global.System.Convert.DBNull
        End Sub

        Public Property PapelMargenSuperior() As Decimal
            Get
                Return CType(Me("PapelMargenSuperior"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("PapelMargenSuperior") = value
            End Set
        End Property

        Public Function IsPapelMargenSuperiorNull() As Boolean
            Return Me.IsNull("PapelMargenSuperior")
        End Function

        Public Sub SetPapelMargenSuperiorNull()
            Me("PapelMargenSuperior") = Global.System.Convert.DBNull
        End Sub

        Public Property PapelMargenDerecho() As Decimal
            Get
                Return CType(Me("PapelMargenDerecho"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("PapelMargenDerecho") = value
            End Set
        End Property

        Public Function IsPapelMargenDerechoNull() As Boolean
            Return Me.IsNull("PapelMargenDerecho")
        End Function

        Public Sub SetPapelMargenDerechoNull()
            Me("PapelMargenDerecho") = Global.System.Convert.DBNull
        End Sub

        Public Property PapelMargenIzquierdo() As Decimal
            Get
                Return CType(Me("PapelMargenIzquierdo"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("PapelMargenIzquierdo") = value
            End Set
        End Property

        Public Function IsPapelMargenIzquierdoNull() As Boolean
            Return Me.IsNull("PapelMargenIzquierdo")
        End Function

        Public Sub SetPapelMargenIzquierdoNull()
            Me("PapelMargenIzquierdo") = Global.System.Convert.DBNull
        End Sub

        Public Property PapelAltura() As Decimal
            Get
                ' Paper height and width are stored independently of the Modelo* label sizes, and
                ' nothing here checks that one fits within the other.
                Return CType(Me("PapelAltura"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("PapelAltura") = value
            End Set
        End Property

        Public Function IsPapelAlturaNull() As Boolean
            Return Me.IsNull("PapelAltura")
        End Function

        Public Sub SetPapelAlturaNull()
            Me("PapelAltura") = Global.System.Convert.DBNull
        End Sub

        Public Property PapelAnchura() As Decimal
            Get
                Return CType(Me("PapelAnchura"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("PapelAnchura") = value
            End Set
        End Property

        Public Function IsPapelAnchuraNull() As Boolean
            Return Me.IsNull("PapelAnchura")
        End Function

        Public Sub SetPapelAnchuraNull()
            Me("PapelAnchura") = Global.System.Convert.DBNull
        End Sub

        Public Property PapelOrientacionVertical() As Boolean
            Get
                ' A null flag throws rather than reading as False. IsPapelOrientacionVerticalNull
                ' tells the two apart.
                Return CType(Me("PapelOrientacionVertical"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("PapelOrientacionVertical") = value
            End Set
        End Property

        Public Function IsPapelOrientacionVerticalNull() As Boolean
            Return Me.IsNull("PapelOrientacionVertical")
        End Function

        Public Sub SetPapelOrientacionVerticalNull()
            ' Always allowed, since this table puts no constraint on any column.
            Me("PapelOrientacionVertical") = Global.System.Convert.DBNull
        End Sub

    End Class

End Class
