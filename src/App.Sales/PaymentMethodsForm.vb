' Lays out the footer of the payment-methods form. DistribuirBotonesPie reads the visibility flags
' held in the fields below, picks a grid of three or four columns and one or two rows, and moves
' each chosen button onto a cell of that grid. The grid is measured from where CancelButton,
' DeliveryNoteButton and SendEmailButton currently sit, so those controls must already be
' positioned before the method runs. Email and receipt buttons, when enabled, take an extra row
' below the main ones. The footer panel and the form are then resized by the same amount, so the
' form follows the number of rows used.
Imports CapaUtil

Partial Public Class PaymentMethodsForm

#Region "Propiedades"
    ''' <summary>
    ''' The close-without-print and gift-ticket flags decide, together with the other Ver fields,
    ''' whether DistribuirBotonesPie uses three or four columns and whether a second row is needed.
    ''' </summary>
    Dim VerBotonCierreSinImprimir As Boolean
    Dim VerBotonTicketRegaloconVentas As Boolean
    ''' <summary>
    ''' When either of these is set, DistribuirBotonesPie adds one extra footer row for the email
    ''' and receipt buttons.
    ''' </summary>
    Dim _VerBotonEmail As Boolean
    Dim _VerBotonesRecever As Boolean
    Dim VerBotonDevoluIVA As Boolean
    Dim VerBotonNoMasTickets As Boolean

    'FIDELITZACIO
    Dim VerBotonEasyGOband As Boolean
    Dim ComprobarSaldoEasyGOband As Boolean
    Dim _VerBotonLoyalty As Boolean
    Dim _VerMasLoyaltyTelevenda As Boolean

    Dim MostrarPagar As Boolean
    ''' <summary>
    ''' Used only when the new layout and shop-version flags are off; it then forces the plain
    ''' cancel, delete and close row.
    ''' </summary>
    Dim VerBotonesEntregaCuenta As Boolean
    ''' <summary>
    ''' These three flags select the branch of the new footer layout; close-without-print is only
    ''' placed in branches where VerBotonCerrar is also set.
    ''' </summary>
    Dim VerBotonCerrar As Boolean
    Dim VerBotonAlbaran As Boolean
    Dim VerBotonAlbaranyFactura As Boolean

    Dim ImporteDocumento As Decimal
    ''' <summary>
    ''' Controls only SendEmailLabel; the email button itself follows _VerBotonEmail.
    ''' </summary>
    Dim ClienteConEmail As Boolean
    Dim EsperandoComprobarEstado As Boolean

    Dim _TipoImpresionDocumentos As ModTiposTpv.TiposImpresionDocumentos 'variable que contiene el tipo de opciones de impresion de documentos que puede tener.
    Dim _ClienteDevoluIVA As String
    Dim _ClienteNMT As String
    Dim _TicketNMT As Boolean
    Dim ImpresoraCliente As String
    Dim UsarTeclasFPExtendido As Boolean
    Dim _FormasPagoEnDatatable As CapaDatos.DsParametrosTpv.FormasDePagoDataTable

    Private ReadOnly _TiposImpresionPorFuncion As Dictionary(Of Integer, ModTiposTpv.TiposImpresionDocumentos)
    Dim _TipoImpresionSeleccionado As ModTiposTpv.TiposImpresionDocumentos
    Private ReadOnly TipoVisualizacion As Integer
    Dim FormaPagoIdPendiente As Integer
    Dim UsuarioLoyalty As String
    Dim EstamEsperantConfirmarDeshabilitarBotons As Boolean
    ''' <summary>
    ''' Shared, so one value is seen by every instance of the form rather than by each open window.
    ''' </summary>
    Private Shared _ConfirmandoNoMasTickets As Boolean
    Dim ClienteLoyalty As CapaDatosProcesos.Loyalty.Models.Cliente
#End Region

    ''' <summary>
    ''' Each branch fills botones with cell positions, and a Nothing value reserves a cell without a
    ''' button. Every branch puts CancelButton in the first column of the first row, which equals
    ''' its current location, so the grid origin stays the same across calls.
    ''' </summary>
    Private Sub DistribuirBotonesPie()
        Dim izquierda As Integer = CancelButton.Left
        ' ancho works out to DeliveryNoteButton.Left minus CancelButton.Left. Example: lefts of 10
        ' and 310 give ancho 300, columnas4 {10, 110, 210, 310} and columnas3 {10, 160, 310}.
        Dim ancho As Integer = DeliveryNoteButton.Right - izquierda - DeliveryNoteButton.Width
        Dim columnas4 As Integer() = New Integer() {izquierda, CInt(izquierda + ancho / 3), CInt(izquierda + 2 * ancho / 3), izquierda + ancho}
        izquierda = CancelButton.Left
        ancho = DeliveryNoteButton.Right - izquierda - DeliveryNoteButton.Width
        ' CInt rounds halves to even, so with an odd span such as 301 the middle column lands at
        ' 150 from the left, not 151.
        Dim columnas3 As Integer() = New Integer() {izquierda, CInt(izquierda + ancho / 2), izquierda + ancho}
        Dim arriba As Integer = CancelButton.Top
        ' alto is SendEmailButton.Top minus CancelButton.Top; with tops of 5 and 105, filas is {5,
        ' 55, 105}. SendEmailButton is moved further down, so a later call measures the rows from
        ' its new top.
        Dim alto As Integer = SendEmailButton.Bottom - arriba - SendEmailButton.Height
        Dim filas As Integer() = New Integer() {arriba, CInt(arriba + alto / 2), arriba + alto}
        ' Keyed by cell position, and Dictionary.Add throws on a repeated key, so each branch must
        ' use distinct cells.
        Dim botones As New Dictionary(Of Point, TellaNoBotonSinFoco)
        Dim numFilas, numColumnas As Integer

        If FeatureFlags.NuevaDistribucionPie() Then
            If VerBotonCerrar AndAlso VerBotonAlbaran AndAlso VerBotonAlbaranyFactura Then
                If VerBotonCierreSinImprimir Then
                    botones.Add(New Point(columnas3(0), filas(0)), CancelButton)
                    botones.Add(New Point(columnas3(1), filas(0)), CloseDocumentButton)
                    botones.Add(New Point(columnas3(2), filas(0)), DeliveryNoteButton)
                    botones.Add(New Point(columnas3(0), filas(1)), DeleteButton)
                    botones.Add(New Point(columnas3(1), filas(1)), CloseWithoutPrintButton)
                    botones.Add(New Point(columnas3(2), filas(1)), InvoiceDeliveryNoteButton)
                    numFilas = 2
                    numColumnas = 3
                Else
                    botones.Add(New Point(columnas3(0), filas(0)), CancelButton)
                    botones.Add(New Point(columnas3(1), filas(0)), CloseDocumentButton)
                    botones.Add(New Point(columnas3(2), filas(0)), DeliveryNoteButton)
                    botones.Add(New Point(columnas3(0), filas(1)), DeleteButton)
                    ' The empty middle cell keeps the invoice button under the delivery-note
                    ' column.
                    botones.Add(New Point(columnas3(1), filas(1)), Nothing)
                    botones.Add(New Point(columnas3(2), filas(1)), InvoiceDeliveryNoteButton)
                    numFilas = 2
                    numColumnas = 3
                End If
            ElseIf VerBotonCerrar AndAlso VerBotonAlbaran Then
                If VerBotonCierreSinImprimir Then
                    botones.Add(New Point(columnas3(0), filas(0)), CancelButton)
                    botones.Add(New Point(columnas3(1), filas(0)), CloseDocumentButton)
                    botones.Add(New Point(columnas3(2), filas(0)), DeliveryNoteButton)
                    botones.Add(New Point(columnas3(0), filas(1)), DeleteButton)
                    botones.Add(New Point(columnas3(1), filas(1)), CloseWithoutPrintButton)
                    numFilas = 2
                    numColumnas = 3
                Else
                    botones.Add(New Point(columnas4(0), filas(0)), CancelButton)
                    botones.Add(New Point(columnas4(1), filas(0)), DeleteButton)
                    botones.Add(New Point(columnas4(2), filas(0)), CloseDocumentButton)
                    botones.Add(New Point(columnas4(3), filas(0)), DeliveryNoteButton)
                    numFilas = 1
                    numColumnas = 4
                End If
            ElseIf VerBotonCerrar AndAlso VerBotonAlbaranyFactura Then
                If VerBotonCierreSinImprimir Then
                    botones.Add(New Point(columnas3(0), filas(0)), CancelButton)
                    botones.Add(New Point(columnas3(1), filas(0)), CloseDocumentButton)
                    botones.Add(New Point(columnas3(2), filas(0)), InvoiceDeliveryNoteButton)
                    botones.Add(New Point(columnas3(0), filas(1)), DeleteButton)
                    botones.Add(New Point(columnas3(1), filas(1)), CloseWithoutPrintButton)
                    numFilas = 2
                    numColumnas = 3
                Else
                    botones.Add(New Point(columnas4(0), filas(0)), CancelButton)
                    botones.Add(New Point(columnas4(1), filas(0)), DeleteButton)
                    botones.Add(New Point(columnas4(2), filas(0)), CloseDocumentButton)
                    botones.Add(New Point(columnas4(3), filas(0)), InvoiceDeliveryNoteButton)
                    numFilas = 1
                    numColumnas = 4
                End If
            ElseIf VerBotonAlbaranyFactura AndAlso VerBotonAlbaran Then
                botones.Add(New Point(columnas4(0), filas(0)), CancelButton)
                botones.Add(New Point(columnas4(1), filas(0)), DeleteButton)
                botones.Add(New Point(columnas4(2), filas(0)), DeliveryNoteButton)
                botones.Add(New Point(columnas4(3), filas(0)), InvoiceDeliveryNoteButton)
                numFilas = 1
            ElseIf VerBotonAlbaran Then
                botones.Add(New Point(columnas3(0), filas(0)), CancelButton)
                botones.Add(New Point(columnas3(1), filas(0)), DeleteButton)
                botones.Add(New Point(columnas3(2), filas(0)), DeliveryNoteButton)
                numFilas = 1
                numColumnas = 3
            ElseIf VerBotonAlbaranyFactura Then
                botones.Add(New Point(columnas3(0), filas(0)), CancelButton)
                botones.Add(New Point(columnas3(1), filas(0)), DeleteButton)
                botones.Add(New Point(columnas3(2), filas(0)), InvoiceDeliveryNoteButton)
                numFilas = 1
                numColumnas = 3
            ElseIf VerBotonCerrar Then
                If VerBotonCierreSinImprimir Then
                    botones.Add(New Point(columnas4(0), filas(0)), CancelButton)
                    botones.Add(New Point(columnas4(1), filas(0)), DeleteButton)
                    botones.Add(New Point(columnas4(2), filas(0)), CloseDocumentButton)
                    botones.Add(New Point(columnas4(3), filas(0)), CloseWithoutPrintButton)
                    numFilas = 1
                    numColumnas = 4
                Else
                    botones.Add(New Point(columnas3(0), filas(0)), CancelButton)
                    botones.Add(New Point(columnas3(1), filas(0)), DeleteButton)
                    botones.Add(New Point(columnas3(2), filas(0)), CloseDocumentButton)
                    numFilas = 1
                    numColumnas = 3
                End If
            Else
                botones.Add(New Point(columnas3(0), filas(0)), CancelButton)
                botones.Add(New Point(columnas3(1), filas(0)), DeleteButton)
                ' The placeholder third cell keeps three-column spacing while only two buttons are
                ' visible.
                botones.Add(New Point(columnas3(2), filas(0)), Nothing)
                numFilas = 1
                numColumnas = 3
            End If
        ElseIf FeatureFlags.EsVersion_Tienda() Then
            If VerBotonTicketRegaloconVentas Then
                botones.Add(New Point(columnas4(0), filas(0)), CancelButton)
                botones.Add(New Point(columnas4(1), filas(0)), DeleteButton)
                botones.Add(New Point(columnas4(2), filas(0)), CloseDocumentButton)
                botones.Add(New Point(columnas4(3), filas(0)), GiftTicketButton)
                numFilas = 1
                numColumnas = 4
            Else
                botones.Add(New Point(columnas3(0), filas(0)), CancelButton)
                botones.Add(New Point(columnas3(1), filas(0)), DeleteButton)
                botones.Add(New Point(columnas3(2), filas(0)), CloseDocumentButton)
                numFilas = 1
                numColumnas = 3
            End If
        ElseIf VerBotonesEntregaCuenta Then
            botones.Add(New Point(columnas3(0), filas(0)), CancelButton)
            botones.Add(New Point(columnas3(1), filas(0)), DeleteButton)
            botones.Add(New Point(columnas3(2), filas(0)), CloseDocumentButton)
            numFilas = 1
            numColumnas = 3
        ElseIf Not VerBotonCierreSinImprimir AndAlso Not VerBotonTicketRegaloconVentas Then
            botones.Add(New Point(columnas3(0), filas(0)), CancelButton)
            botones.Add(New Point(columnas3(1), filas(0)), DeleteButton)
            botones.Add(New Point(columnas3(2), filas(0)), CloseDocumentButton)
            numFilas = 1
            numColumnas = 3
        ElseIf Not VerBotonTicketRegaloconVentas Then
            botones.Add(New Point(columnas4(0), filas(0)), CancelButton)
            botones.Add(New Point(columnas4(1), filas(0)), DeleteButton)
            botones.Add(New Point(columnas4(2), filas(0)), CloseDocumentButton)
            botones.Add(New Point(columnas4(3), filas(0)), CloseWithoutPrintButton)
            numFilas = 1
            numColumnas = 4
        ElseIf Not VerBotonCierreSinImprimir Then
            botones.Add(New Point(columnas4(0), filas(0)), CancelButton)
            botones.Add(New Point(columnas4(1), filas(0)), DeleteButton)
            botones.Add(New Point(columnas4(2), filas(0)), CloseDocumentButton)
            botones.Add(New Point(columnas4(3), filas(0)), GiftTicketButton)
            numFilas = 1
            numColumnas = 4
        Else
            botones.Add(New Point(columnas3(0), filas(0)), CancelButton)
            botones.Add(New Point(columnas3(1), filas(0)), CloseDocumentButton)
            botones.Add(New Point(columnas3(2), filas(0)), CloseWithoutPrintButton)
            botones.Add(New Point(columnas3(0), filas(1)), DeleteButton)
            botones.Add(New Point(columnas3(1), filas(1)), GiftTicketButton)
            numFilas = 2
            numColumnas = 3
        End If

        ' Every footer button is hidden first, so any button left out of the chosen layout stays
        ' hidden; the loop then shows only the buttons that were placed.
        DeliveryNoteButton.Visible = False
        DeleteButton.Visible = False
        CloseDocumentButton.Visible = False
        CloseWithoutPrintButton.Visible = False
        InvoiceDeliveryNoteButton.Visible = False
        CancelButton.Visible = False
        GiftTicketButton.Visible = False

        Dim altoPieAnterior As Integer
        For Each boton As KeyValuePair(Of Point, TellaNoBotonSinFoco) In botones
            If boton.Value IsNot Nothing Then
                boton.Value.Location = boton.Key
                boton.Value.Visible = True
            End If
        Next

        ' These buttons go in the row after the last one used, filas(numFilas), and numFilas is at
        ' most 2 here, the last index of filas. When both flags are off, this block is skipped and
        ' the buttons keep their previous visibility.
        If _VerBotonEmail OrElse _VerBotonesRecever Then
            Dim columna As Integer = 0
            If _VerBotonEmail Then
                SendEmailButton.Location = New Point(columnas3(columna), filas(numFilas))
                ' Right-aligns the label within the width of a footer button in the email cell, at
                ' the row's top.
                SendEmailLabel.Location = New Point(columnas3(columna) + CancelButton.Width - SendEmailLabel.Width, filas(numFilas))
                SendEmailButton.Visible = True
                SendEmailLabel.Visible = ClienteConEmail
                columna += 1
            Else
                SendEmailButton.Visible = False
            End If
            If _VerBotonesRecever Then
                ' Email takes column 0, so the receipt buttons take the next two columns, or
                ' columns 0 and 1 when email is off. Example: with four columns and email on, they
                ' land at columnas4(1) and columnas4(2), leaving the last column empty.
                If numColumnas = 3 Then
                    ReceiptButton.Location = New Point(columnas3(columna), filas(numFilas))
                    IReceiverButton.Location = New Point(columnas3(columna + 1), filas(numFilas))
                Else
                    ReceiptButton.Location = New Point(columnas4(columna), filas(numFilas))
                    IReceiverButton.Location = New Point(columnas4(columna + 1), filas(numFilas))
                End If
                ReceiptButton.Visible = True
                IReceiverButton.Visible = True
            Else
                ReceiptButton.Visible = False
                IReceiverButton.Visible = False
            End If
            ' Counts the extra row so the panel height below includes it.
            numFilas += 1
        End If

        altoPieAnterior = PanelPie.Height
        ' The height is the top of the last used row, plus arriba again as a bottom margin, plus
        ' one button height. Example: with filas {5, 55, 105}, two rows and a button height of 45,
        ' the height is 55 + 5 + 45 = 105.
        PanelPie.Height = filas(numFilas - 1) + arriba + CancelButton.Height
        ' The form changes by the same amount as the panel, so it shrinks when fewer rows are used
        ' than before and grows when more are used.
        Me.Height = Me.Height - (altoPieAnterior - PanelPie.Height)
    End Sub

End Class
