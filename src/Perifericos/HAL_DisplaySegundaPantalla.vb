''' <summary>
''' Shows sale events on an on-screen control instead of a serial device. The control has six
''' fields: concept, amount and currency for each of two lines. Most events clear all six through
''' Borrar and then write new values, wrapped in SuspendLayout/ResumeLayout so the control lays out
''' once per event. Borrar itself does not suspend layout, and refunds change nothing.
''' </summary>
Public Class HAL_DisplaySegundaPantalla
    Inherits HAL_DisplayBase

    ''' <summary>
    ''' Referencia al control que representa la pantalla del display para manipularlo
    ''' </summary>
    Private mCtrlDisplay As DisplayPantalla

    ''' <summary>
    ''' Sets fixed unit literals and the subtotal and change labels before storing the control, and
    ''' marks this instance as a second-screen display.
    ''' </summary>
    Public Sub New(ByVal Ctrl As DisplayPantalla)
        Me.EstablecerLiteralesUnidades("€", "", "Kg")
        Me.EstablecerLiterales(sSubtotal, sCambio)

        Me.mCtrlDisplay = Ctrl
        Me.mEsDisplaySegundaPantalla = True
    End Sub

    ''' <summary>
    ''' Shows the voided concept with its amount and the subtotal. Units, price, the negative amount
    ''' and the weight flag are ignored.
    ''' </summary>
    Public Overloads Overrides Sub Anulacion(ByVal ConceptoArticulo As String, ByVal Unidades As String, ByVal Precio As String, ByVal Importe As String, ByVal ImporteNeg As String, ByVal Peso As Boolean, ByVal Subtotal As String)
        mCtrlDisplay.SuspendLayout()

        Me.Borrar()
        mCtrlDisplay.zLinea1Concepto = ConceptoArticulo
        mCtrlDisplay.zLinea1Importe = Importe
        mCtrlDisplay.zLinea1Moneda = mCadenaMoneda
        mCtrlDisplay.zLinea2Concepto = mConceptoSubtotal
        mCtrlDisplay.zLinea2Importe = Subtotal
        mCtrlDisplay.zLinea2Moneda = mCadenaMoneda

        mCtrlDisplay.ResumeLayout()
    End Sub

    ''' <summary>
    ''' Intentionally empty: a refund leaves the current content on screen.
    ''' </summary>
    Public Overloads Overrides Sub Devolucion(ByVal ConceptoArticulo As String, ByVal Unidades As String, ByVal Precio As String, ByVal Importe As String, ByVal Peso As Boolean)
    End Sub

    ''' <summary>
    ''' Clears both lines field by field. Callers that change several fields suspend layout around
    ''' the call.
    ''' </summary>
    Public Overloads Overrides Sub Borrar()
        mCtrlDisplay.zLinea1Concepto = ""
        mCtrlDisplay.zLinea1Importe = ""
        mCtrlDisplay.zLinea1Moneda = ""

        mCtrlDisplay.zLinea2Importe = ""
        mCtrlDisplay.zLinea2Concepto = ""
        mCtrlDisplay.zLinea2Moneda = ""
    End Sub

    Public Overloads Overrides Sub Total(ByVal ConceptoTotal As String, ByVal Total As String, ByVal Cambio As String)
        Me.mCtrlDisplay.SuspendLayout()

        Me.Borrar()

        Me.mCtrlDisplay.zLinea1Concepto = ConceptoTotal
        Me.mCtrlDisplay.zLinea1Importe = Total
        Me.mCtrlDisplay.zLinea1Moneda = mCadenaMoneda
        'Gestión del literal del cambio
        If String.IsNullOrEmpty(Cambio) Then
            Me.mCtrlDisplay.zLinea2Concepto = ""
        Else
            Me.mCtrlDisplay.zLinea2Concepto = mConceptoCambio
            Me.mCtrlDisplay.zLinea2Moneda = mCadenaMoneda
        End If

        Me.mCtrlDisplay.zLinea2Importe = Cambio
        Me.mCtrlDisplay.ResumeLayout()
    End Sub

    Public Overloads Overrides Sub Subtotal(ByVal Total As String)
        Me.mCtrlDisplay.SuspendLayout()
        Me.Borrar()
        Me.mCtrlDisplay.zLinea1Concepto = Me.mConceptoSubtotal
        Me.mCtrlDisplay.zLinea1Importe = Total
        Me.mCtrlDisplay.zLinea1Moneda = mCadenaMoneda
        Me.mCtrlDisplay.zLinea2Concepto = ""
        Me.mCtrlDisplay.ResumeLayout()
    End Sub

    Public Overloads Overrides Sub MensajeCortesia(ByVal Linea1 As String, ByVal Linea2 As String)
        Me.mCtrlDisplay.SuspendLayout()
        Me.Borrar()

        Me.mCtrlDisplay.zLinea1Concepto = Linea1
        Me.mCtrlDisplay.zLinea2Concepto = Linea2

        Me.mCtrlDisplay.ResumeLayout()
    End Sub

    Public Overloads Overrides Sub Articulo(ByVal ConceptoArticulo As String, ByVal Importe As String, ByVal Subtotal As String, Invitacion As Boolean, Regalo As Boolean)
        Me.mCtrlDisplay.SuspendLayout()
        Me.Borrar()
        Me.mCtrlDisplay.zLinea1Concepto = ConceptoArticulo
        ' The invitation literal wins over the gift literal when both flags are set.
        If Invitacion Then
            Me.mCtrlDisplay.zLinea1Importe = sInvita
        ElseIf Regalo Then
            Me.mCtrlDisplay.zLinea1Importe = sRegalo
        Else
            Me.mCtrlDisplay.zLinea1Importe = Importe
        End If
        Me.mCtrlDisplay.zLinea1Moneda = mCadenaMoneda

        Me.mCtrlDisplay.zLinea2Concepto = mConceptoSubtotal
        Me.mCtrlDisplay.zLinea2Importe = Subtotal
        Me.mCtrlDisplay.zLinea2Moneda = mCadenaMoneda
        Me.mCtrlDisplay.ResumeLayout()

    End Sub

    Public Overloads Overrides Sub ArticuloPeso(ByVal ConceptoArticulo As String, ByVal Peso As String, ByVal Precio As String, ByVal Importe As String, Invitacion As Boolean, Regalo As Boolean)
        Me.mCtrlDisplay.SuspendLayout()
        Me.Borrar()
        Me.mCtrlDisplay.zLinea1Concepto = Peso + " " + ConceptoArticulo
        If Invitacion Then
            Me.mCtrlDisplay.zLinea1Importe = sInvita
        ElseIf Regalo Then
            Me.mCtrlDisplay.zLinea1Importe = sRegalo
        Else
            Me.mCtrlDisplay.zLinea1Importe = Importe
        End If
        Me.mCtrlDisplay.zLinea1Moneda = mCadenaMoneda

        Me.mCtrlDisplay.zLinea2Concepto = Precio
        Me.mCtrlDisplay.zLinea2Importe = ""
        Me.mCtrlDisplay.zLinea2Moneda = mCadenaMoneda
        Me.mCtrlDisplay.ResumeLayout()

    End Sub

    Public Overrides ReadOnly Property RequiereVinculoLineasComanda As Boolean
        Get
            Return False
        End Get
    End Property

End Class
