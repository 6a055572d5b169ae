Imports System.ComponentModel
Imports CapaRecursos

''' <summary>
''' Makes Value, not Text, the property that data binding uses by default.
''' </summary>
<DefaultBindingProperty("Value")> _
Public Class TellaNoLabelFormat
    Inherits Label

#Region "Privado"
    ''' <summary>
    ''' Raw value. Its runtime type picks the formatter in StringFormateado, so the same number
    ''' stored as Decimal or as Integer is formatted differently.
    ''' </summary>
    Private xValue As Object
    Private xVerDecimales As zFormatStr.TipoDecimales = zFormatStr.TipoDecimales.Basico
    ''' <summary>
    ''' The default of -1 is passed unchanged to zFormatStr.sDecimal, which decides what it means.
    ''' </summary>
    Private xVerDecimales2 As Integer = -1
    Private xVerMoneda As Boolean = False
    Private xVerCeros As Boolean = True
    Private xVerFechaComo As zFormatStr.TipoFecha = zFormatStr.TipoFecha.SoloFecha
    ''' <summary>
    ''' Starts as DateTime.MinValue until it is set. It is passed only to zFormatStr.sFecha.
    ''' </summary>
    Private xVerFechaLimite As DateTime
#End Region

    ''' <summary>
    ''' Turns mnemonics off, so an "&amp;" in the value is shown literally.
    ''' </summary>
    Sub New()
        ResetUseMnemonic()
    End Sub

#Region "Propiedades Públicas"
    <Bindable(True), DefaultValue("")> _
    Public Overrides Property Text() As String
        Get
            ' Returns the formatted string, not the raw value, so reading Text and assigning it
            ' back can store a different type.
            Return StringFormateado()
        End Get
        Set(ByVal sValor As String)
            ' Parsing order is date, then number, then plain text. For example, "125" is stored as
            ' Decimal 125 and formatted by sDecimal, while "abc" stays a String. The date branch
            ' goes through Value, which also invalidates the control.
            Try
                If IsDate(sValor) Then
                    Me.Value = CDate(sValor)
                ElseIf zNumericoConvertible(sValor) Then
                    xValue = CDec(sValor)
                Else
                    xValue = sValor
                End If
            Catch ex As Exception
                ' If any conversion throws, the raw string is stored and shown as it is.
                xValue = sValor
            End Try
            ActualizarVisualizacion()
        End Set
    End Property

    ''' <summary>
    ''' Decides whether numeric text becomes a Decimal. Text such as "0042" stays a String when
    ''' zRutinas.IsNumericoPuro accepts it, so its leading zeros survive formatting.
    ''' </summary>
    Private Function zNumericoConvertible(ByVal v As String) As Boolean
        If Not IsNumeric(v) Then
            Return False
        ElseIf v.Length > 1 AndAlso v.StartsWith("0") AndAlso zRutinas.IsNumericoPuro(v) Then
            'Códigos con ceros a la izquierda se conservan como texto
            Return False
        Else
            Return True
        End If
    End Function

    <Bindable(True), DefaultValue("")> _
    Public Property Value() As Object
        Get
            Return xValue
        End Get
        Set(ByVal value As Object)
            xValue = value
            ActualizarVisualizacion()
        End Set
    End Property

    Public Function ValueDecimal() As Decimal
        ' IsNumeric also accepts numeric strings, so a stored "12" returns 12. Any non-numeric
        ' value returns 0.
        If IsNumeric(xValue) Then
            Return CDec(xValue)
        Else
            Return 0
        End If
    End Function

    Public Function ValueInteger() As Integer
        If IsNumeric(xValue) Then
            ' CInt rounds halves to even: a stored 2.5 returns 2 and 3.5 returns 4.
            Return CInt(xValue)
        Else
            Return 0
        End If
    End Function

    Public Function ValueDateTime() As DateTime
        ' Only a value actually stored as DateTime is returned. Anything else gives
        ' DateTime.MinValue.
        If xValue IsNot Nothing AndAlso xValue.GetType() Is GetType(DateTime) Then
            Return CDate(xValue)
        Else
            Return DateTime.MinValue
        End If
    End Function

    <DefaultValue(0)> _
    Public Property VerDecimales() As zFormatStr.TipoDecimales
        Get
            Return xVerDecimales
        End Get
        Set(ByVal value As zFormatStr.TipoDecimales)
            xVerDecimales = value
            ActualizarVisualizacion()
        End Set
    End Property

    <DefaultValue(-1)> _
    Public Property VerDecimales2() As Integer
        Get
            Return xVerDecimales2
        End Get
        Set(ByVal value As Integer)
            xVerDecimales2 = value
            ActualizarVisualizacion()
        End Set
    End Property

    <DefaultValue(False)> _
    Public Property VerMoneda() As Boolean
        Get
            Return xVerMoneda
        End Get
        Set(ByVal value As Boolean)
            xVerMoneda = value
            ActualizarVisualizacion()
        End Set
    End Property

    <DefaultValue(True)> _
    Public Property VerCeros() As Boolean
        Get
            Return xVerCeros
        End Get
        Set(ByVal value As Boolean)
            xVerCeros = value
            ActualizarVisualizacion()
        End Set
    End Property

    ''' <summary>
    ''' Each assignment goes through a property that invalidates, so one call causes four
    ''' invalidations. The parameters named xVerCeros and xVerMoneda hide the fields of the same
    ''' name, so the properties receive the argument values.
    ''' </summary>
    Public Sub ConfigurarDecimales(ByVal tipo As zFormatStr.TipoDecimales, Optional ByVal nDecimales2 As Integer = -1, Optional ByVal xVerCeros As Boolean = True, Optional ByVal xVerMoneda As Boolean = False)
        VerDecimales = tipo
        VerDecimales2 = nDecimales2
        VerCeros = xVerCeros
        VerMoneda = xVerMoneda
    End Sub

    <DefaultValue(1)> _
    Public Property VerFechaComo() As zFormatStr.TipoFecha
        Get
            Return xVerFechaComo
        End Get
        Set(ByVal value As zFormatStr.TipoFecha)
            xVerFechaComo = value
            ActualizarVisualizacion()
        End Set
    End Property

    Public Property VerFechaLimite() As DateTime
        Get
            Return xVerFechaLimite
        End Get
        Set(ByVal value As DateTime)
            xVerFechaLimite = value
            ActualizarVisualizacion()
        End Set
    End Property
#End Region

#Region "Visualización"
    Private Sub ActualizarVisualizacion()
        ' Only marks the control for repainting. The displayed string is rebuilt in the Paint
        ' handler.
        Me.Invalidate()
    End Sub

    Private Function StringFormateado() As String
        ' Types are checked exactly. Nothing and DBNull give "", Decimal, Integer and DateTime use
        ' their zFormatStr formatter, and any other type, such as Long or Double, uses CStr with
        ' no formatting options.
        If xValue Is Nothing OrElse xValue.GetType() Is GetType(DBNull) Then
            Return ""
        ElseIf xValue.GetType() Is GetType(String) Then
            Return CStr(xValue)
        ElseIf xValue.GetType() Is GetType(Decimal) Then
            Return zFormatStr.sDecimal(CDec(xValue), xVerDecimales, xVerDecimales2, xVerCeros, xVerMoneda, 0, zFormatStr.TipoAlineado.Izquierda)
        ElseIf xValue.GetType() Is GetType(Integer) Then
            ' Integers ignore VerDecimales, VerDecimales2 and VerMoneda. Only VerCeros applies.
            Return zFormatStr.sInteger(CInt(xValue), xVerCeros, 0, zFormatStr.TipoAlineado.Izquierda)
        ElseIf xValue.GetType() Is GetType(DateTime) Then
            Return zFormatStr.sFecha(CDate(xValue), xVerFechaComo, xVerFechaLimite, 0, zFormatStr.TipoAlineado.Izquierda)
        Else
            Return CStr(xValue)
        End If
    End Function

    Private Sub zLabelFormat_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles Me.Paint
        ' On each paint the base Text, which the Label draws, is refreshed from the raw value and
        ' the current formatting options.
        MyBase.Text = StringFormateado()
    End Sub

    <DefaultValue(False)> _
    Public Shadows Property UseMnemonic() As Boolean
        Get
            Return MyBase.UseMnemonic
        End Get
        Set(value As Boolean)
            MyBase.UseMnemonic = value
        End Set
    End Property

    Protected Sub ResetUseMnemonic()
        Me.UseMnemonic = False
    End Sub

    ''' <summary>
    ''' Returning False keeps the designer from writing UseMnemonic into form code.
    ''' </summary>
    Protected Function ShouldSerializeUseMnemonic() As Boolean
        Return False
    End Function
#End Region

#Region "IDiposable"
    Private disposedValue As Boolean = False        ' Para detectar llamadas redundantes

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If Not Me.disposedValue Then
            zLiberarRecursos()
        End If
        Me.disposedValue = True

        MyBase.Dispose(disposing)
    End Sub

    Private Sub zLiberarRecursos()
        ' Drops the value and clears the bindings, so a disposed label no longer receives values
        ' from its data source.
        Me.xValue = Nothing
        If Me.DataBindings IsNot Nothing Then
            Me.DataBindings.Clear()
        End If
    End Sub
#End Region

End Class
