''' <summary>
''' Variant of the serial display for a device with a one-line right area and a two-line left area,
''' each selected by its own control sequence. It keeps the inherited formatting of sale events and
''' overrides only the output hooks, routing each formatted line to one area or the other.
''' HAL_SelectorDisplay creates it when the row's "Activar_Display" equals a fixed sequence. Refunds
''' still fall to the empty base hook.
''' </summary>
Public Class HAL_DisplayRS_AP701A
    Inherits HAL_DisplayRS

    Public Sub New(ByVal drImpresora As DataRow)
        MyBase.New(drImpresora)
    End Sub

    Public Overrides Sub TxtArticulo(ByVal Linea1 As String, ByVal Linea2 As String)
        ImprimirDisplayAP701A_Derecha(Linea1)
        ImprimirDisplayAP701A_Izquierda(Linea2, "") 'El precio se imprime en diferido (lo hace la impresora)
    End Sub

    Public Overrides Sub TxtArticuloPeso(ByVal Linea1 As String, ByVal Linea2 As String)
        ImprimirDisplayAP701A_Derecha(Linea1)
        ' A weighed item writes the weight and price line to the left-hand area.
        ImprimirDisplayAP701A_Izquierda(Linea2, "")
    End Sub


    ''' <summary>
    ''' The right area gets the bare article name rather than the name-plus-amount line. The left
    ''' area gets the subtotal.
    ''' </summary>
    Public Overrides Sub TxtAnulacion(LineaArticuloImporte As String, LineaSubtotal As String, LineaArticulo As String, Unidades As String, Precio As String, Importe As String)
        ImprimirDisplayAP701A_Derecha(LineaArticulo)
        ImprimirDisplayAP701A_Izquierda(LineaSubtotal, "")
    End Sub

    Public Overrides Sub TxtMensajeCortesia(ByVal Linea1 As String, ByVal Linea2 As String)
        ImprimirDisplayAP701A_Izquierda(Linea1, Linea2)
    End Sub

    ''' <summary>
    ''' Borrar runs first, so anything left in the right area is cleared before the total and change
    ''' are written on the left.
    ''' </summary>
    Public Overrides Sub TxtTotal(ByVal Linea1 As String, ByVal Linea2 As String)
        Me.Borrar()
        ImprimirDisplayAP701A_Izquierda(Linea1, Linea2)
    End Sub

    ''' <summary>
    ''' Text goes through AppendCaracterControl like the control codes, and the area is closed with
    ''' a carriage return. Nothing is sent when the first width is 0.
    ''' </summary>
    Private Sub ImprimirDisplayAP701A_Derecha(ByVal Linea As String)
        If Me.mAnchoDisplay > 0 Then
            Dim s As New StringBuilderImpresion
            s.AppendCaracterControl(Me.CaracteresDeControl.AP701AActivar)
            s.AppendCaracterControl(Me.CaracteresDeControl.AP701AImprimirDer)
            s.AppendCaracterControl(Linea.PadRight(Me.mAnchoDisplay))
            s.AppendCaracterControl(ControlChars.Cr)
            HAL_SelectorPrnMatrix.ImprimirSeguro(impresora, s, mDispositivoOrigen)
        End If
    End Sub

    Private Sub ImprimirDisplayAP701A_Izquierda(ByVal Linea1 As String, ByVal Linea2 As String)
        If Me.mAnchoDisplay > 0 Then
            Dim s As New StringBuilderImpresion
            s.AppendCaracterControl(Me.CaracteresDeControl.AP701AActivar)
            s.AppendCaracterControl(Me.CaracteresDeControl.AP701AImprimirIzqLin1)
            s.AppendCaracterControl(Linea1.PadRight(Me.mAnchoDisplay))
            s.AppendCaracterControl(ControlChars.Cr)
            s.AppendCaracterControl(Me.CaracteresDeControl.AP701AImprimirIzqLin2)
            s.AppendCaracterControl(Linea2.PadRight(Me.mAnchoDisplay2))
            s.AppendCaracterControl(ControlChars.Cr)
            HAL_SelectorPrnMatrix.ImprimirSeguro(impresora, s, mDispositivoOrigen)
        End If
    End Sub

    Public Overrides ReadOnly Property RequiereVinculoLineasComanda As Boolean
        Get
            Return False
        End Get
    End Property

End Class
