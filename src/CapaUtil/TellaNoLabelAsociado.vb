Imports CapaRecursos

''' <summary>
''' Label that shows a value looked up in a database table from the value of its linked control. The
''' lookup runs when the linked control loses focus, but only if that control had no data bindings
''' when it was linked. Otherwise RealizarLectura must be called directly.
''' </summary>
Public Class TellaNoLabelAsociado
    Inherits Label

#Region "Controles"
    ''' <summary>
    ''' Source of the search key. While it is Nothing, RealizarLectura returns without changing
    ''' Text.
    ''' </summary>
    Private CtrlEnlace As Control
#End Region


#Region "Privado"
    Private sTablaSQL As String
    Private sColumaLeer As String
    Private sColumaMostrar As String
    ''' <summary>
    ''' Shared by every instance. It is created on the first lookup and replaced by
    ''' ReenlazarConBaseDatos, so all labels query through the same adapter.
    ''' </summary>
    Private Shared taBusqueda As zTableAdapter
#End Region

#Region "Propiedades Públicas"
    Public Property Cfg01_ControlEnlace As Control
        Get
            Return CtrlEnlace
        End Get
        Set(value As Control)
            CtrlEnlace = value
            Me.UseMnemonic = False 'Que no intente botones de acceso rápido con el caracter "&"
            ' The Leave handler is attached only to controls with no data bindings at the moment
            ' of assignment. Bound controls need an explicit call to RealizarLectura.
            If CtrlEnlace IsNot Nothing AndAlso CtrlEnlace.DataBindings.Count <= 0 Then
                AddHandler CtrlEnlace.Leave, AddressOf GestionLeave
            End If
        End Set
    End Property

    Public Property cfg02_TablaLectura As String
        Get
            Return sTablaSQL
        End Get
        Set(value As String)
            sTablaSQL = value
        End Set
    End Property

    Public Property cfg03_ColumnaLectura As String
        Get
            Return sColumaLeer
        End Get
        Set(value As String)
            sColumaLeer = value
        End Set
    End Property

    Public Property cfg04_ColumnaMostrar As String
        Get
            Return sColumaMostrar
        End Get
        Set(value As String)
            sColumaMostrar = value
        End Set
    End Property
#End Region

    ''' <summary>
    ''' Holds the SQL literal of the last key read, so a Leave with an unchanged value skips both
    ''' the query and the Text update. It starts as "", so an empty key on the first read changes
    ''' nothing.
    ''' </summary>
    Private UltimoValorLeido As String = ""
#Region "Métodos Públicos"
    Public Sub RealizarLectura()
        Dim sNV As String
        Dim sCommand As String
        Dim oAux As Object = Nothing

        If CtrlEnlace Is Nothing Then Exit Sub

        'obtener valor
        sNV = zSQL.ValorToStringSQL(LeerValorControl(CtrlEnlace))

        If taBusqueda Is Nothing Then
            taBusqueda = New zTableAdapter()
        End If

        If UltimoValorLeido <> sNV Then
            If sNV <> "''" AndAlso sNV <> "" Then
                ' With table T, read column C, display column N and literal L, the command is
                ' SELECT N FROM T WHERE C = L. The three names are inserted as stored, so they
                ' must be set through the cfg properties or RestriccionAsignar before the first
                ' lookup.
                sCommand = String.Format("SELECT {0} FROM {1} WHERE {2} = {3}", sColumaMostrar, sTablaSQL, sColumaLeer, sNV)

                oAux = taBusqueda.EjecutarEscalar(sCommand)
            End If

            ' The cache is updated even when no query ran, so an empty key is remembered like any
            ' other.
            UltimoValorLeido = sNV
            ' Text is cleared when the scalar is Nothing or when the query was skipped.
            If oAux IsNot Nothing Then
                Me.Text = oAux.ToString()
            Else
                Me.Text = ""
            End If
        End If
    End Sub

    ''' <summary>
    ''' Copies the three lookup names from the restriction. A Nothing restriction leaves the current
    ''' configuration untouched.
    ''' </summary>
    Public Sub RestriccionAsignar(ByVal rest As zClsRestriccion)
        If rest Is Nothing Then
            Exit Sub
        End If
        sTablaSQL = rest.LabelTabla
        sColumaLeer = rest.LabelBuscar
        sColumaMostrar = rest.LabelMostrar

    End Sub

    ''' <summary>
    ''' The new adapter serves every instance from the next lookup on. UltimoValorLeido is not
    ''' reset, so unchanged keys are still not queried again.
    ''' </summary>
    Public Shared Sub ReenlazarConBaseDatos()
        taBusqueda = New zTableAdapter()
    End Sub
#End Region


    Private Sub GestionLeave(sender As Object, e As EventArgs)
        ' A disabled linked control never triggers a lookup.
        If Me.CtrlEnlace IsNot Nothing AndAlso Me.CtrlEnlace.Enabled Then
            realizarLectura()
        End If
    End Sub

    ''' <summary>
    ''' Types are compared exactly, so a subclass of any listed editor falls through to C.Text. An
    ''' indeterminate check state yields Nothing.
    ''' </summary>
    Private Function LeerValorControl(ByVal C As Control) As Object

        If C.[GetType]() Is GetType(TellaNoEditorNumerico) Then
            Return DirectCast(C, TellaNoEditorNumerico).Value
        ElseIf C.[GetType]() Is GetType(TellaNoEditorTexto) Then
            Return DirectCast(C, TellaNoEditorTexto).Text
        ElseIf C.[GetType]() Is GetType(TellaNoEditorFecha) Then
            Return DirectCast(C, TellaNoEditorFecha).Value
        ElseIf C.[GetType]() Is GetType(Infragistics.Win.UltraWinEditors.UltraTextEditor) Then
            Return DirectCast(C, Infragistics.Win.UltraWinEditors.UltraTextEditor).Value
        ElseIf C.[GetType]() Is GetType(Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit) Then
            Return DirectCast(C, Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit).Value
        ElseIf C.[GetType]() Is GetType(Infragistics.Win.UltraWinEditors.UltraDateTimeEditor) Then
            Return DirectCast(C, Infragistics.Win.UltraWinEditors.UltraDateTimeEditor).Value
        ElseIf C.[GetType]() Is GetType(Infragistics.Win.UltraWinEditors.UltraOptionSet) Then
            Return DirectCast(C, Infragistics.Win.UltraWinEditors.UltraOptionSet).Value
        ElseIf C.[GetType]() Is GetType(Infragistics.Win.UltraWinEditors.UltraColorPicker) Then
            Return DirectCast(C, Infragistics.Win.UltraWinEditors.UltraColorPicker).ColorOle
        ElseIf C.[GetType]() Is GetType(Infragistics.Win.UltraWinEditors.UltraCheckEditor) Then
            If DirectCast(C, Infragistics.Win.UltraWinEditors.UltraCheckEditor).CheckState = CheckState.Indeterminate Then
                Return Nothing
            Else
                Return DirectCast(C, Infragistics.Win.UltraWinEditors.UltraCheckEditor).Checked
            End If

        ElseIf C.[GetType]() Is GetType(CheckBox) Then
            If DirectCast(C, CheckBox).CheckState = CheckState.Indeterminate Then
                Return Nothing
            Else
                Return DirectCast(C, CheckBox).Checked
            End If

        Else

            Return C.Text
        End If

    End Function

#Region "IDiposable"
    Private disposedValue As Boolean = False        ' Para detectar llamadas redundantes

    ' Métodos de IDisposable
    ' Visual Basic agrega un código en Finalize() para implementar la interfaz Dispose.
    ' No lo cambie.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' zLiberarRecursos runs only on the first call, while MyBase.Dispose runs on every call.
        If Not Me.disposedValue Then
            zLiberarRecursos()
        End If
        Me.disposedValue = True

        ' Aquí llamamos al código de finalización del formulario heredado mío
        ' Si añado "Implements System.ComponentModel.IDisposable", necesito añadir esta llamada
        MyBase.Dispose(disposing)
    End Sub


    Private Sub zLiberarRecursos()
        Me.CtrlEnlace = Nothing
        Me.sTablaSQL = Nothing
        Me.sColumaLeer = Nothing
        Me.sColumaMostrar = Nothing
        Me.UltimoValorLeido = Nothing

    End Sub

#End Region

End Class
