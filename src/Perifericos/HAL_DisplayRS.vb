''' <summary>
''' Drives a two-line character display reached through a printer channel. Each sale event builds
''' two text lines sized to the configured widths and passes them to an overridable Txt* hook; the
''' events are item, weighed item, void, refund, subtotal, total and courtesy message. The default
''' hooks send the lines through ImprimirDisplayStandard. It wraps them in the control sequences
''' from CaracteresDeControl and hands the result to HAL_SelectorPrnMatrix.ImprimirSeguro with the
''' printer assignment and mDispositivoOrigen. Subclasses change only the hooks or the widths, so
''' formatting stays in the event methods and output stays in the hooks.
''' </summary>
Public Class HAL_DisplayRS
    Inherits HAL_DisplayBase

    ''' <summary>
    ''' Filled from the configuration row in the constructor and used to wrap every message. When
    ''' the row is Nothing it is never filled.
    ''' </summary>
    Protected CaracteresDeControl As STRCaracteresControl
    ''' <summary>
    ''' Value of the row's "Asignacion" column. It is passed as the target of every ImprimirSeguro
    ''' call.
    ''' </summary>
    Protected impresora As String
    ''' <summary>
    ''' Width of the first line, parsed from "Caracteres_Display". It falls back to 0 when the text
    ''' is not an integer, and 0 turns ImprimirDisplayStandard into a no-op.
    ''' </summary>
    Protected mAnchoDisplay As Integer
    Protected mAnchoDisplay2 As Integer ' El display segundo puede tener una anchura distinta para la linea de los importe

    ''' <summary>
    ''' Objeto con el origen de la impresión de este tiket. Si se lanza algún error en la escritura de datos, se podrá derivar el mensaje de error al dispositivo origen
    ''' </summary>
    Protected mDispositivoOrigen As IdenticadorDispositivo

    ''' <summary>
    ''' With a Nothing row no field is set, so both widths stay 0 and impresora and
    ''' mDispositivoOrigen stay Nothing. Subclasses that pass Nothing assign the widths themselves
    ''' afterwards.
    ''' </summary>
    Public Sub New(ByVal drImpresora As DataRow)
        If drImpresora IsNot Nothing Then
            Me.CaracteresDeControl.CopiarParametros(drImpresora)
            Me.impresora = CStr(drImpresora("Asignacion"))
            If Not Integer.TryParse(CStr(drImpresora("Caracteres_Display")), Me.mAnchoDisplay) Then
                Me.mAnchoDisplay = 0
            End If

            'Por defecto, el display secundario tiene la misma anchura
            Me.mAnchoDisplay2 = Me.mAnchoDisplay

            ' Each instance gets its own origin identifier, which travels with every write it
            ' makes.
            Me.mDispositivoOrigen = New IdenticadorDispositivo
        End If
    End Sub

    Public Overloads Overrides Sub Articulo(ByVal ConceptoArticulo As String, ByVal Importe As String, ByVal Subtotal As String, ByVal Invitacion As Boolean, ByVal Regalo As Boolean)
        Dim LineaArticulo, LineaSubtotal As String

        If Invitacion Then
            Importe = sInvita
        ElseIf Regalo Then
            Importe = sRegalo
        End If
        LineaArticulo = CadenaConAlineadoDer(ConceptoArticulo, Importe, Me.mAnchoDisplay, True, True)
        LineaSubtotal = CadenaConAlineadoDer(mConceptoSubtotal, Subtotal, Me.mAnchoDisplay2, True, True)
        TxtArticulo(LineaArticulo, LineaSubtotal)
    End Sub

    Public Overridable Sub TxtArticulo(ByVal Linea1 As String, ByVal Linea2 As String)
        ImprimirDisplayStandard(Linea1, Linea2)
    End Sub

    Public Overloads Overrides Sub ArticuloPeso(ByVal ConceptoArticulo As String, ByVal Peso As String, ByVal Precio As String, ByVal Importe As String, Invitacion As Boolean, Regalo As Boolean)
        Dim Unidades As String = String.Format("{0}kg", Peso)
        Dim PrecioM, ImporteM, LineaArticulo, LineaImporte As String
        Dim ImporteD As Decimal

        If Invitacion Then
            ' PadRight followed by Substring forces exactly 11 and 8 characters. For example, a
            ' 6-character literal becomes 6 characters plus 5 or 2 spaces, and a longer one is
            ' cut.
            PrecioM = sInvita.PadRight(11).Substring(0, 11)
            ImporteM = sInvita.PadRight(8).Substring(0, 8)
        ElseIf Regalo Then
            PrecioM = sRegalo.PadRight(11).Substring(0, 11)
            ImporteM = sRegalo.PadRight(8).Substring(0, 8)
        Else
            PrecioM = String.Format("{0}Eu/kg", Precio)
            If Decimal.TryParse(Importe, ImporteD) Then
                ' Amounts above 999.99 are masked as "******Eu", so "12.50" shows as "12.50Eu" and
                ' 1500 shows the asterisks.
                If Convert.ToDouble(ImporteD) <= 999.99 Then
                    ImporteM = String.Format("{0}Eu", Importe)
                Else
                    ImporteM = "******Eu"
                End If
            Else
                ' Text that does not parse as a decimal is passed to zRight with 6 instead of
                ' getting the currency suffix.
                ImporteM = zRight(Importe, 6, True)
            End If
        End If

        LineaArticulo = CadenaConAlineadoDer(Unidades, PrecioM, Me.mAnchoDisplay, True, True)
        LineaImporte = zLeft(String.Format("{0} {1}", ImporteM, ConceptoArticulo), Me.mAnchoDisplay2, False)
        TxtArticuloPeso(LineaArticulo, LineaImporte)
    End Sub

    Public Overridable Sub TxtArticuloPeso(ByVal Linea1 As String, ByVal Linea2 As String)
        ImprimirDisplayStandard(Linea1, Linea2)
    End Sub

    ''' <summary>
    ''' Builds both the two-line form and the detailed units, price and amount strings, so each hook
    ''' can choose which to show. ImporteNeg is not used.
    ''' </summary>
    Public Overloads Overrides Sub Anulacion(ByVal Articulo As String, ByVal Unidades As String, ByVal Precio As String, ByVal Importe As String, ByVal ImporteNeg As String, ByVal Peso As Boolean, ByVal Subtotal As String)
        Dim LineaArticulo, LineaSubtotal As String

        LineaArticulo = CadenaConAlineadoDer(Articulo, Importe, Me.mAnchoDisplay, True, True)
        LineaSubtotal = CadenaConAlineadoDer(mConceptoSubtotal, Subtotal, Me.mAnchoDisplay2, True, True)

        ' Weighed items get the weight label and weight unit; others get the plain unit. The price
        ' is expressed per that unit in both cases.
        If Peso Then
            Unidades = String.Format(sPeso & ": {0} {1}", Unidades, zMetrologia.UnidadPesajePeso)
            Precio = String.Format(sPrecio & ": {0} {1}/{2}", Precio, zMetrologia.Moneda, zMetrologia.UnidadPesajePeso)
        Else
            Unidades = String.Format("{0} {1}", Unidades, zMetrologia.UnidadPesajeUnit)
            Precio = String.Format(sPrecio & ": {0} {1}/{2}", Precio, zMetrologia.Moneda, zMetrologia.UnidadPesajeUnit)
        End If
        Importe = String.Format(sImporte & ": {0} {1}", Importe, zMetrologia.Moneda)

        TxtAnulacion(LineaArticulo, LineaSubtotal, Articulo, Unidades, Precio, Importe)
    End Sub

    Public Overridable Sub TxtAnulacion(LineaArticuloImporte As String, LineaSubtotal As String, LineaArticulo As String, Unidades As String, Precio As String, Importe As String)
        ImprimirDisplayStandard("", LineaSubtotal)
    End Sub

    ''' <summary>
    ''' The base TxtDevolucion is empty, so a refund shows nothing unless a subclass overrides it.
    ''' </summary>
    Public Overloads Overrides Sub Devolucion(ByVal Articulo As String, ByVal Unidades As String, ByVal Precio As String, ByVal Importe As String, ByVal Peso As Boolean)
        If Peso Then
            Unidades = String.Format(sPeso & ": {0} {1}", Unidades, zMetrologia.UnidadPesajePeso)
            Precio = String.Format(sPrecio & ": {0} {1}/{2}", Precio, zMetrologia.Moneda, zMetrologia.UnidadPesajePeso)
        Else
            Unidades = String.Format("{0} {1}", Unidades, zMetrologia.UnidadPesajeUnit)
            Precio = String.Format(sPrecio & ": {0} {1}/{2}", Precio, zMetrologia.Moneda, zMetrologia.UnidadPesajeUnit)
        End If
        Importe = String.Format(sImporte & ": {0} {1}", Importe, zMetrologia.Moneda)
        TxtDevolucion(Articulo, Unidades, Precio, Importe)
    End Sub

    Public Overridable Sub TxtDevolucion(ByVal Articulo As String, ByVal Unidades As String, ByVal Precio As String, ByVal Importe As String)

    End Sub

    ''' <summary>
    ''' Sends activate, clear and cancel with no text. Unlike ImprimirDisplayStandard it is not
    ''' skipped when the width is 0.
    ''' </summary>
    Public Overloads Overrides Sub Borrar()
        Dim s As New StringBuilderImpresion
        s.AppendCaracterControl(Me.CaracteresDeControl.ActivarDisplay)
        s.AppendCaracterControl(Me.CaracteresDeControl.BorrarDisplay)
        s.AppendCaracterControl(Me.CaracteresDeControl.CancelarDisplay)
        HAL_SelectorPrnMatrix.ImprimirSeguro(impresora, s, mDispositivoOrigen)
    End Sub

    Public Overloads Overrides Sub MensajeCortesia(ByVal Linea1 As String, ByVal Linea2 As String)
        TxtMensajeCortesia(Linea1, Linea2)
    End Sub

    Public Overridable Sub TxtMensajeCortesia(ByVal Linea1 As String, ByVal Linea2 As String)
        ImprimirDisplayStandard(Linea1, Linea2)
    End Sub

    Public Overloads Overrides Sub Subtotal(ByVal Subtotal As String)
        Dim LineaArticulo, LineaSubtotal As String

        LineaArticulo = New String(" "c, Me.mAnchoDisplay)
        LineaSubtotal = CadenaConAlineadoDer(mConceptoSubtotal, Subtotal, Me.mAnchoDisplay2, True, True)
        TxtTotal(LineaArticulo, LineaSubtotal)
    End Sub

    Public Overloads Overrides Sub Total(ByVal ConceptoTotal As String, ByVal Total As String, ByVal Cambio As String)
        Dim LineaArticulo, LineaCambio As String

        LineaArticulo = CadenaConAlineadoDer(ConceptoTotal, Total, Me.mAnchoDisplay, True, True)
        LineaCambio = New String(" "c, Me.mAnchoDisplay2)
        If Cambio.Trim <> "" Then
            LineaCambio = CadenaConAlineadoDer(mConceptoCambio, Cambio, Me.mAnchoDisplay2, True, True)
        End If
        TxtTotal(LineaArticulo, LineaCambio)
    End Sub

    Public Overridable Sub TxtTotal(ByVal Linea1 As String, ByVal Linea2 As String)
        ImprimirDisplayStandard(Linea1, Linea2)
    End Sub

    Protected Sub ImprimirDisplayStandard(ByVal Linea1 As String, ByVal Linea2 As String)
        If Me.mAnchoDisplay > 0 Then
            Dim s As New StringBuilderImpresion
            s.AppendCaracterControl(Me.CaracteresDeControl.ActivarDisplay)
            s.AppendCaracterControl(Me.CaracteresDeControl.BorrarDisplay)
            s.AppendTexto(Linea1.PadRight(Me.mAnchoDisplay))
            s.AppendCaracterControl(Me.CaracteresDeControl.SaltoLineas)
            s.AppendTexto(Linea2.PadRight(Me.mAnchoDisplay2))
            s.AppendCaracterControl(Me.CaracteresDeControl.CancelarDisplay)
            HAL_SelectorPrnMatrix.ImprimirSeguro(impresora, s, mDispositivoOrigen)
        End If
    End Sub

    ''' <summary>
    ''' False: this display is not bound to the order lines.
    ''' </summary>
    Public Overrides ReadOnly Property RequiereVinculoLineasComanda As Boolean
        Get
            Return False
        End Get
    End Property

End Class
