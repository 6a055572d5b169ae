' Shows one prepaid card's movement history. LoadCardData takes the supplied dataset, or a fresh
' empty one, and adds three string columns for display to the movements table. It then sets the
' caption, the totals and the status and expiry badges from the header row. Last, it fills each
' movement row's display columns and binds that table to the grid. mvarDatos holds the dataset
' shown now, and each load replaces it.
Imports Infragistics.Win.UltraWinGrid
Imports CapaDatos.DsClientes
Imports CapaUtil.ModTiposTpv

Public Class CardMovementsForm
    Inherits CapaUtil.FormBaseVisualConPie

    Private mvarDatos As CardMovementsData

    ''' <summary>
    ''' Expiry cutoff: a card whose expiry date is earlier than this is shown as expired.
    ''' </summary>
    Private DiaCaduca As DateTime
    ''' <summary>
    ''' These are the badge colour pairs. The Estado pair is used for a blocked card and for an
    ''' expired card, and the Caducidad pair for a suspended card.
    ''' </summary>
    Private VerEstado As Color
    Private VerEstado_Letra As Color
    Private VerCaducidad As Color
    Private VerCaducidad_Letra As Color

    Private mvarSerieNumeroDocumento As String

    Private Sub LoadCardData(p As CardMovementsData)
        ' A new instance is made first so mvarDatos is never Nothing. It is replaced by p only
        ' when p exists and HayDatos is true.
        mvarDatos = New CardMovementsData(True)

        If Not p Is Nothing AndAlso p.HayDatos Then
            mvarDatos = p
        Else
            mvarDatos.Nuevo(0, 0)
        End If


        ' Each column is added only if missing, so loading the same table again does not fail on a
        ' duplicate column name. The columns hold text so the grid can show formatted amounts and
        ' blanks.
        If Not mvarDatos.Lin(1).Columns.Contains("Nombre_Movimiento") Then
            mvarDatos.Lin(1).Columns.Add("Nombre_Movimiento", GetType(System.String))
        End If

        If Not mvarDatos.Lin(1).Columns.Contains("Importe") Then
            mvarDatos.Lin(1).Columns.Add("Importe", GetType(System.String))
        End If

        If Not mvarDatos.Lin(1).Columns.Contains("Documento") Then
            mvarDatos.Lin(1).Columns.Add("Documento", GetType(System.String))
        End If

        ' Both badges start hidden and inactive, and only the branches below turn them on, so a
        ' reload never keeps a badge from the card shown before.
        LabelStatus.Visible = False
        LabelExpired.Visible = False
        LabelStatus.Activo = False
        LabelExpired.Activo = False
        Dim tarjetaCaducada As Boolean

        ' When Tipo is 0 the caption has no card number, and all totals are 0 with VerCeros off so
        ' the zeros are not shown.
        If mvarDatos.Cab.Tipo = 0 Then
            Me.Text = Traducs.Traducs.Traduc(1730)
            LabelLoads.VerCeros = False
            LabelSales.VerCeros = False
            LabelBalance.VerCeros = False

            LabelLoads.Value = 0
            LabelSales.Value = 0
            LabelBalance.Value = 0
        Else
            If CShort(mvarDatos.Cab.Tipo) = 2 Then
                Me.Text = String.Format(Traducs.Traducs.Traduc(21930), mvarDatos.Cab.Numero)
            Else
                Me.Text = String.Format(Traducs.Traducs.Traduc(21929), mvarDatos.Cab.Numero)
            End If

            LabelLoads.VerCeros = True
            LabelSales.VerCeros = True
            LabelBalance.VerCeros = True

            LabelLoads.Value = mvarDatos.Cab.Total_Cargas
            LabelSales.Value = mvarDatos.Cab.Total_Ventas
            LabelBalance.Value = mvarDatos.Cab.Saldo


            ' Only Blocked and Suspended show a status badge; any other state leaves it hidden.
            Select Case CType(CShort(mvarDatos.Cab.Estado), CardMovementsData.CardState)
                Case CardMovementsData.CardState.Blocked
                    LabelStatus.BackColor = VerEstado
                    LabelStatus.BackColor1 = VerEstado
                    LabelStatus.BackColor2 = VerEstado
                    LabelStatus.ForeColor = VerEstado_Letra
                    LabelStatus.ForeColor1 = VerEstado_Letra
                    LabelStatus.ForeColor2 = VerEstado
                    LabelStatus.Text = Traducs.Traducs.Traduc(1729)   'BLOQUEADA
                    LabelStatus.Activo = True
                    LabelStatus.Visible = True
                Case CardMovementsData.CardState.Suspended
                    LabelStatus.BackColor = VerCaducidad
                    LabelStatus.BackColor1 = VerCaducidad
                    LabelStatus.BackColor2 = VerCaducidad
                    LabelStatus.ForeColor = VerCaducidad_Letra
                    LabelStatus.ForeColor1 = VerCaducidad_Letra
                    LabelStatus.ForeColor2 = VerCaducidad
                    LabelStatus.Text = Traducs.Traducs.Traduc(4961)
                    LabelStatus.Activo = True
                    LabelStatus.Visible = True
            End Select

            ' An anonymous card reads its expiry date from the header. Any other card reads it
            ' from the customer record found by the card number, and if no customer is found the
            ' card is not expired. A date equal to FechaMinima is taken as having no expiry.
            If CShort(mvarDatos.Cab.Tipo) = 2 Then    'Tarjeta anonima
                If (mvarDatos.Cab.Fecha_CaducidadTarjetaAnonima < DiaCaduca) AndAlso (mvarDatos.Cab.Fecha_CaducidadTarjetaAnonima <> CapaUtil.zSQL.FechaMinima()) Then
                    tarjetaCaducada = True
                End If
            Else
                Dim mCliente As CapaDatos.DsClientes.ClientesRow = CustomerMaintenance.ObtenerCliente(mvarDatos.Cab.Numero)
                If Not mCliente Is Nothing AndAlso (mCliente.Fecha_CaducidadTarjeta < DiaCaduca) AndAlso (mCliente.Fecha_CaducidadTarjeta <> CapaUtil.zSQL.FechaMinima()) Then
                    tarjetaCaducada = True
                End If
            End If

            If tarjetaCaducada Then
                LabelExpired.BackColor = VerEstado
                LabelExpired.BackColor1 = VerEstado
                LabelExpired.BackColor2 = VerEstado
                LabelExpired.ForeColor = VerEstado_Letra
                LabelExpired.ForeColor1 = VerEstado_Letra
                LabelExpired.ForeColor2 = VerEstado
                LabelExpired.Text = Traducs.Traducs.Traduc(17447)   'CADUCADA
                LabelExpired.Activo = True
                LabelExpired.Visible = True
            End If
        End If

        For Each fila As CapaDatos.DsTarjetasPrepago.TarjetasPrepago_MovimientosRow In mvarDatos.Lin(1).Select
            fila("Nombre_Movimiento") = CardMovementsData.MovimientoNombre(CType(CShort(fila.Codigo_Movimiento), CardMovementsData.MovementType), CType(CInt(fila.Tipo_Documento), CapaUtil.ModTiposTpv.TiposDocumento))

            ' These movement codes show a blank amount. Other codes show the absolute value of
            ' entry minus exit; for example entry 0 and exit 12.5 give 12.5, formatted by
            ' bDecPrecioParaTotal.
            If fila.Codigo_Movimiento = 5 OrElse fila.Codigo_Movimiento = 3 OrElse fila.Codigo_Movimiento = 4 _
            OrElse fila.Codigo_Movimiento = 9 OrElse fila.Codigo_Movimiento = 10 Then
                fila("Importe") = ""
            Else
                fila("Importe") = CapaUtil.zDecimales.bDecPrecioParaTotal(Math.Abs(fila.Importe_Entrada - fila.Importe_Salida))
            End If

            ' The series is followed by the number padded to 8 digits, so series "A" and number
            ' 123 give "A00000123". Rows whose document type is 0 or less show a blank.
            If fila.Tipo_Documento > 0 Then
                fila("Documento") = String.Concat(fila.Serie_Documento, fila.Numero_Documento.ToString.PadLeft(8, "0"c))
            Else
                fila("Documento") = ""
            End If
        Next

        ' The grid is bound only after every row's display columns are filled.
        Grid.DataSource = mvarDatos.Lin(1)
    End Sub

End Class
