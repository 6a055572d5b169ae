Imports System.ComponentModel

''' <summary>
''' Currency editor bound through an Object Value, so DBNull can stand for empty. Defaults are a
''' blank prompt, mask "nnnnnn" and white backgrounds.
''' </summary>
<DefaultBindingProperty("Value")>
Public Class TellaNoEditorNumerico
    Inherits Infragistics.Win.UltraWinEditors.UltraCurrencyEditor

    ''' <summary>
    ''' -1 means not computed yet. It is computed once from MaskInput and cached, so later
    ''' MaskInput changes do not recompute it.
    ''' </summary>
    Private DesfaseCursor As Integer = -1

    ''' <summary>
    ''' Only 0 and 1 have behaviour in OnEnter; any other value leaves the caret where the base
    ''' puts it.
    ''' </summary>
    Private ModoEntrarControl As Integer = 1 'Variable estática del archivo MiretoVariables.ini (MiretoVariables /serv) en la que: 0 = izquierda, 1 = seleccionar, 2 = derecha
    Private sStringInicial As String

    Private mModificadoEdicion As Boolean

    Private mRestaurarDataBinding As Boolean

    Private disposedValue As Boolean = False

    Public Sub New()
        MyBase.New()

        ' These calls set the defaults that the matching ShouldSerialize methods treat as
        ' unchanged, so an untouched control writes nothing to the designer.
        ResetPromptChar()
        ResetMaskInput()
        ' The control starts as DBNull, not 0, so an untouched field reads as empty.
        MyBase.ValueObject = DBNull.Value
        ResetBackColor()
        ResetAppearance()
    End Sub


#Region "Definición de las propiedades CPO"

    ''' <summary>
    ''' This can return DBNull; use ValueDecimal or ValueInteger when a number is needed.
    ''' </summary>
    <Bindable(True)>
    <DefaultValue("")>
    Public Shadows Property Value() As Object
        Get
            Return MyBase.ValueObject
        End Get
        Set(value As Object)
            MyBase.ValueObject = value
        End Set
    End Property

    <Browsable(False)>
    Public Shadows Property ValueDecimal() As Decimal
        Get
            Return MyBase.Value
        End Get
        Set(value As Decimal)
            MyBase.Value = value
        End Set
    End Property

    <Browsable(False)>
    Public Property ValueInteger(Optional ByVal ValorSiError As Integer = 0) As Integer
        Get
            Try
                Return Convert.ToInt32(MyBase.Value)
            Catch ex As Exception
                Return ValorSiError
            End Try
        End Get
        Set(value As Integer)
            MyBase.Value = value
        End Set
    End Property


#End Region


#Region "Eventos para modificar ciertas cosas del editor original"


    Protected Overrides Sub OnEnter(e As System.EventArgs)
        MyBase.OnEnter(e)
        'Si se ha manipulado la función de clic con la rueda seleccionar el texto, continuar sin seleccionar el texto 
        If MyBase.IsInEditMode AndAlso ModoEntrarControl = 0 Then
            'Forzar a no tener selección de texto
            MyBase.SelectionLength = 0
            'Forzar el tema cursor desftado
            If MyBase.Appearance.TextHAlign = Infragistics.Win.HAlign.Right Then
                ' 1000 puts the caret at the end of any shorter text; zAplicarDesfaseCursor
                ' then moves it left past the decimals.
                MyBase.SelectionStart = 1000
                zAplicarDesfaseCursor()
            Else
                MyBase.SelectionStart = 0
            End If
        End If
        'Comportamiento por defecto
        If MyBase.IsInEditMode AndAlso ModoEntrarControl = 1 Then
            'Tal como venia haciendose, seleccionar con la avalancha de textChanged (...)
            MyBase.SelectionStart = 0
            MyBase.SelectAll() 'Esto afecta a la propiedad text y lanza el evento TextChanged varias veces

            'No tratemos de forzar cuando exista texto libre aún
            Dim nLimite As Integer = 0
            ' A mask ending in "$" adds two characters, so a selection of up to 2 characters
            ' counts as no real selection.
            If MyBase.MaskInput.EndsWith("$") Then
                nLimite = 2
            End If
            'Si efectivamente no se tiene selección de texto, no pasará de utilizar toda el area
            'posterior sin seleccionar el texto manualmente
            If MyBase.SelectedText.Length <= nLimite Then
                'Forzar a no tener selección de texto
                MyBase.SelectionLength = 0
                'Forzar el tema cursor desftado
                If MyBase.Appearance.TextHAlign = Infragistics.Win.HAlign.Right Then
                    MyBase.SelectionStart = 1000
                    zAplicarDesfaseCursor()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' This sets how many characters left of the end the caret goes in a right-aligned field: 2
    ''' for a trailing "$", plus N+1 for a ".N}" in the mask. Example: a mask with ".2}" that
    ''' ends in "$" gives 2 + 3 = 5.
    ''' </summary>
    Private Sub zAplicarDesfaseCursor()
        'Buscando la representación de la máscara del control en función de los digitos
        'decimales que se mostrarán. Este código es delicado y depende de la máscara equivalente
        'al tipo DM en MIRETO, En MIRETO sólo se da soporte a máscara con decimales
        If DesfaseCursor = -1 Then
            DesfaseCursor = 0
            Dim sMascara As String = MyBase.MaskInput
            If sMascara.EndsWith("$") Then DesfaseCursor += 2
            'Para el tipo de blanco
            If sMascara.IndexOf(".1}") > 0 Then DesfaseCursor += 2
            If sMascara.IndexOf(".2}") > 0 Then DesfaseCursor += 3
            If sMascara.IndexOf(".3}") > 0 Then DesfaseCursor += 4
            If sMascara.IndexOf(".4}") > 0 Then DesfaseCursor += 5
            If sMascara.IndexOf(".5}") > 0 Then DesfaseCursor += 6
            If sMascara.IndexOf(".6}") > 0 Then DesfaseCursor += 7
            If sMascara.IndexOf(".7}") > 0 Then DesfaseCursor += 8
            If sMascara.IndexOf(".8}") > 0 Then DesfaseCursor += 9
            If sMascara.IndexOf(".9}") > 0 Then DesfaseCursor += 10
        End If

        'Aplicando la corrección del cursor desfasado
        If DesfaseCursor > 0 Then
            MyBase.SelectionStart -= DesfaseCursor
        End If
    End Sub

#End Region


#Region "Definición de las propiedades alteradas del control original"

    Public Shadows Property Appearance() As Infragistics.Win.AppearanceBase
        Get
            Return MyBase.Appearance
        End Get
        Set(value As Infragistics.Win.AppearanceBase)
            MyBase.Appearance = value
        End Set
    End Property

    ''' <summary>
    ''' These values must match the checks in ShouldSerializeAppearance, or the designer will
    ''' persist defaults.
    ''' </summary>
    Protected Overloads Sub ResetAppearance()
        MyBase.ResetAppearance()
        MyBase.Appearance.BackColor = Color.White
        MyBase.Appearance.BackColorDisabled = Color.White
    End Sub

    ''' <summary>
    ''' Only these properties are checked; a change to any other appearance property alone is
    ''' not serialized. Appearance is Nothing after disposal.
    ''' </summary>
    Protected Overloads Function ShouldSerializeAppearance() As Boolean
        If MyBase.Appearance Is Nothing Then
            Return False
        ElseIf MyBase.Appearance.BackColor <> Color.White Then
            Return True
        ElseIf MyBase.Appearance.BackColorDisabled <> Color.White Then
            Return True
        ElseIf MyBase.Appearance.ForeColor <> Color.Empty Then
            Return True
        ElseIf MyBase.Appearance.ForeColorDisabled <> Color.Empty Then
            Return True
        ElseIf MyBase.Appearance.ShouldSerializeFontData Then
            Return True
        ElseIf MyBase.Appearance.TextHAlign <> Infragistics.Win.HAlign.Default Then
            Return True
        ElseIf MyBase.Appearance.TextVAlign <> Infragistics.Win.VAlign.Default Then
            Return True
        End If
        Return False
    End Function

    Public Shadows Property BackColor() As System.Drawing.Color
        Get
            Return MyBase.BackColor
        End Get
        Set(value As System.Drawing.Color)
            MyBase.BackColor = value
        End Set
    End Property

    Protected Overloads Sub ResetBackColor()
        MyBase.BackColor = Color.White
    End Sub

    Protected Overloads Function ShouldSerializeBackColor() As Boolean
        If MyBase.BackColor = Color.White Then
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' ValueDecimal and ValueInteger are views of Value and are never serialized.
    ''' </summary>
    Protected Sub ResetValueDecimal()
        'no hacer nada, el value de base nos bastará
    End Sub

    Protected Function ShouldSerializeValueDecimal() As Boolean
        Return False
    End Function

    Protected Sub ResetValueInteger()
        'no hacer nada, el value de base nos bastará
    End Sub

    Protected Function ShouldSerializeValueInteger() As Boolean
        Return False
    End Function

    Public Shadows Property PromptChar() As Char
        Get
            Return MyBase.PromptChar
        End Get
        Set(value As Char)
            MyBase.PromptChar = value
        End Set
    End Property

    ''' <summary>
    ''' The blank prompt pairs with ShouldSerializePromptChar.
    ''' </summary>
    Protected Overloads Sub ResetPromptChar()
        MyBase.PromptChar = " "c
    End Sub

    Protected Overloads Function ShouldSerializePromptChar() As Boolean
        If MyBase.PromptChar = " "c Then
            Return False
        Else
            Return True
        End If
    End Function

    Public Shadows Property MaskInput() As String
        Get
            Return MyBase.MaskInput
        End Get
        Set(value As String)
            MyBase.MaskInput = value
        End Set
    End Property

    ''' <summary>
    ''' "nnnnnn" must match ShouldSerializeMaskInput.
    ''' </summary>
    Protected Overloads Sub ResetMaskInput()
        MyBase.MaskInput = "nnnnnn"
    End Sub

    Protected Overloads Function ShouldSerializeMaskInput() As Boolean
        If MyBase.MaskInput = "nnnnnn" Then
            Return False
        Else
            Return True
        End If
    End Function

    Protected Overrides Sub FireBeforeEnterEditMode(e As System.ComponentModel.CancelEventArgs)
        ' Pending messages are processed before the starting text is recorded; this can run
        ' other event handlers re-entrantly.
        Application.DoEvents()
        'Preparar datos para saber si hay cambios en este edit
        sStringInicial = MyBase.Text
        mModificadoEdicion = False
        If mRestaurarDataBinding Then
            'Reactivar el binding
            For n = 0 To Me.DataBindings.Count - 1
                Me.DataBindings(n).DataSourceUpdateMode = Windows.Forms.DataSourceUpdateMode.OnValidation
            Next
        End If
        mRestaurarDataBinding = False
        'Llamar al evento
        MyBase.FireBeforeEnterEditMode(e)
    End Sub

    ''' <summary>
    ''' If the value changed while editing but the text ended up as it was at entry, every
    ''' binding stops writing back, so the unchanged value is not pushed to the source.
    ''' OnValidated turns writing back on again.
    ''' </summary>
    Protected Overloads Overrides Sub FireBeforeExitEditMode(ByVal e As Infragistics.Win.BeforeExitEditModeEventArgs)
        'Comprobar si hay cambios sin actualizar la property value
        If mModificadoEdicion _
            AndAlso Me.sStringInicial IsNot Nothing _
            AndAlso MyBase.Text IsNot Nothing _
            AndAlso Me.sStringInicial = MyBase.Text _
            AndAlso Me.DataBindings.Count > 0 Then

            'Lo rectificamos
            mModificadoEdicion = False
            'Desactvar antes el binding con el origen de datos
            mRestaurarDataBinding = True
            For n = 0 To Me.DataBindings.Count - 1
                Me.DataBindings(n).DataSourceUpdateMode = Windows.Forms.DataSourceUpdateMode.Never
            Next
        End If

        MyBase.FireBeforeExitEditMode(e)
    End Sub

    Protected Overrides Sub OnValueChanged(sender As Object, args As EventArgs)
        'Marcamos el hecho de que hay discrepancias
        mModificadoEdicion = True
        MyBase.OnValueChanged(sender, args)
    End Sub

    Protected Overrides Sub OnValidated(ByVal e As EventArgs)
        MyBase.OnValidated(e)
        ' Runs after base validation, so the skipped write has already been passed. The mode
        ' is set to OnValidation whatever it was before.
        If mRestaurarDataBinding Then
            'Reactivar el binding
            mRestaurarDataBinding = False
            For n = 0 To Me.DataBindings.Count - 1
                Me.DataBindings(n).DataSourceUpdateMode = Windows.Forms.DataSourceUpdateMode.OnValidation
            Next
        End If
    End Sub

#End Region


#Region "IDisposable Support"

    Protected Overrides Sub Dispose(disposing As Boolean)
        ' Bindings and appearance are released once; Appearance is Nothing afterwards.
        If Not Me.disposedValue AndAlso disposing Then
            Call zLiberarRecursos()
        End If
        Me.disposedValue = True
        MyBase.Dispose(disposing)
    End Sub

    Private Sub zLiberarRecursos()
        'Diverso

        If Me.DataBindings IsNot Nothing Then
            Me.DataBindings.Clear()
        End If

        If MyBase.Appearance IsNot Nothing Then
            MyBase.Appearance.Dispose()
            MyBase.Appearance = Nothing
        End If
    End Sub

#End Region

End Class
