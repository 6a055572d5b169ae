' Shows one page of up to three tickets on the form, each page taken from three consecutive rows
' of _dataTable. The page is chosen by a group index kept in _currentIndex and bounded by
' _groupCount. Each of the three slots has its own reader, labels, header panel and detail
' control. A slot's reader loads the ticket named by its row's Numero_Referencia and Terminal, and
' its header is filled in and resized from that ticket. When the row is past the end of the table
' or the load fails, the reader is cleared and the slot is blanked to its compact layout.
Imports CapaUtil
Imports FormsBasicos
Imports CapaRecursos

Partial Public Class ComandaForm2
    Inherits FormBaseVisual

#Region "Variables Privadas"
#End Region

    ''' <summary>
    ''' Fills the three slots for the requested group, but only when that group differs from the one
    ''' already shown.
    ''' </summary>
    Private Sub ShowTicketGroup(groupIndex As Integer)
        ' Clamps the index into 0.._groupCount-1, so a request for group 5 with _groupCount 3
        ' shows group 2.
        If groupIndex < 0 Then groupIndex = 0
        If groupIndex >= _groupCount Then groupIndex = _groupCount - 1
        ' Re-requesting the current group does nothing, so callers cannot use this to refresh a
        ' page whose data has changed.
        If groupIndex = _currentIndex Then Exit Sub

        _currentIndex = groupIndex
        ' Each group spans three rows, so group 2 covers rows 6, 7 and 8.
        Dim rowIndex As Integer = 3 * _currentIndex

        ' AndAlso stops Leer from being called when the row is past the end of the table; a False
        ' from Leer drops the slot into the blanking branch too.
        If rowIndex < _dataTable.Rows.Count AndAlso CType(_ticketReader1, zMantenimiento).Leer("0", "0", CStr(_dataTable.Rows(rowIndex)("Numero_Referencia")), CStr(_dataTable.Rows(rowIndex)("Terminal"))) Then
            Dim clientName As String = _ticketReader1.Cabecera.Nombre_Cliente.Trim
            Dim subClient As Decimal = _ticketReader1.Cabecera.SubCliente
            ' The sub-client name is appended only when both a client name and a positive
            ' SubCliente exist, giving text such as "A - B"; only this first slot does this.
            If clientName <> "" AndAlso subClient > 0 Then
                Dim subClientName As String = _ticketReader1.Cabecera.Nombre_SubCliente.Trim
                If subClientName <> "" Then clientName = clientName & " - " & subClientName
            End If
            ' In editing mode, a ticket with no client name shows its comment instead.
            If _isEditing AndAlso clientName = "" Then clientName = _ticketReader1.Cabecera.Comentario_Ticket_Aparcado.Trim

            RowLabel30.Text = clientName
            RowLabel28.Text = EmployeeMaintenance.ObtenerNombreEmpleado(_ticketReader1.Cabecera.Empleado_Ultimo)
            RowLabel24.Text = _ticketReader1.Cabecera.Numero_Ticket_Aparcado.ToString
            ' TrimEnd keeps leading spaces; an order note set below replaces this text.
            RowLabel25.Text = _ticketReader1.Cabecera.Nota_Cabecera1.TrimEnd

            ' A positive Taburete shows the "T n" label and narrows the name label to leave room
            ' for it. For example, with RowLabel28 at 200, RowLabel27 at 40 and a width scale of
            ' 1, the name label becomes 157 wide.
            If _ticketReader1.Cabecera.Taburete > 0 Then
                RowLabel27.Text = String.Format("T {0}", _ticketReader1.Cabecera.Taburete.ToString)
                RowLabel27.Visible = True
                RowLabel30.Width = RowLabel28.Width - (RowLabel27.Width + CInt(3 * ClsAutoScale.ProporcionWidth()))
            Else
                RowLabel27.Text = ""
                RowLabel27.Visible = False
                RowLabel30.Width = RowLabel28.Width
            End If

            ' With order info, RowPanel3 is shown and RowPanel10 is narrowed to end at RowPanel3's
            ' left edge so the two do not overlap.
            If _ticketReader1.HasOrderInfo() Then
                RowPanel3.Visible = True
                RowLabel3.Text = _ticketReader1.GetOrderInfoTitle()
                RowLabel2.Text = _ticketReader1.GetOrderInfoDetail()

                ' The format order puts the date, then a line break, then the time, one per line.
                RowLabel1.Text = String.Format("{0}{2}{1}", _ticketReader1.GetOrderDate().ToShortDateString(), _ticketReader1.GetOrderDate().ToShortTimeString(), vbNewLine)

                RowLabel25.Text = _ticketReader1.GetOrderNote()
                RowPanel10.Width = RowPanel3.Left
            Else
                RowPanel3.Visible = False
                RowPanel10.Width = RowPanel2.Width
            End If

            ' A header note or visible order panel needs the taller 74-unit header; the detail
            ' control shrinks by the same 20 units, so header plus detail stays at 260 scaled
            ' units.
            If _ticketReader1.Cabecera.Nota_Cabecera1.Trim <> "" OrElse RowPanel3.Visible Then
                RowPanel2.Height = CInt(74 * ClsAutoScale.ProporcionHeight())
                CType(TicketDetail1, Control).Height = CInt(186 * ClsAutoScale.ProporcionHeight())
            Else
                RowPanel2.Height = CInt(54 * ClsAutoScale.ProporcionHeight())
                CType(TicketDetail1, Control).Height = CInt(206 * ClsAutoScale.ProporcionHeight())
            End If
            ' The detail control sits 2 scaled units below the header, so at a height scale of 1.5
            ' it gets Top = 111 + 3 = 114.
            CType(TicketDetail1, Control).Top = CInt(RowPanel2.Height + 2 * ClsAutoScale.ProporcionHeight())
        Else
            ' Clearing the reader keeps it from holding the ticket of a previously shown group;
            ' the controls are reset to the same layout as a ticket without a note or order info.
            CType(_ticketReader1, zMantenimiento).Limpiar()
            RowLabel30.Text = ""
            RowLabel28.Text = ""
            RowLabel24.Text = ""
            RowLabel27.Text = ""
            RowLabel27.Visible = False
            RowLabel30.Width = RowLabel28.Width
            RowLabel25.Text = ""
            RowPanel10.Width = RowPanel2.Width
            RowPanel3.Visible = False
            RowLabel3.Text = ""
            RowLabel2.Text = ""
            RowLabel1.Text = ""
            RowPanel2.Height = CInt(54 * ClsAutoScale.ProporcionHeight())
            CType(TicketDetail1, Control).Height = CInt(206 * ClsAutoScale.ProporcionHeight())
            CType(TicketDetail1, Control).Top = CInt(RowPanel2.Height + 2 * ClsAutoScale.ProporcionHeight())
        End If

        ' The next row feeds the second slot, whose controls mirror the first slot's.
        rowIndex += 1
        ' The same load test as the first slot, using the second reader and row 3n+1.
        If rowIndex < _dataTable.Rows.Count AndAlso CType(_ticketReader2, zMantenimiento).Leer("0", "0", CStr(_dataTable.Rows(rowIndex)("Numero_Referencia")), CStr(_dataTable.Rows(rowIndex)("Terminal"))) Then
            Dim clientName As String = _ticketReader2.Cabecera.Nombre_Cliente.Trim
            ' No sub-client is appended here, only the editing-mode fallback to the comment.
            If _isEditing AndAlso clientName = "" Then clientName = _ticketReader2.Cabecera.Comentario_Ticket_Aparcado.Trim

            RowLabel23.Text = clientName
            RowLabel21.Text = EmployeeMaintenance.ObtenerNombreEmpleado(_ticketReader2.Cabecera.Empleado_Ultimo)
            RowLabel17.Text = _ticketReader2.Cabecera.Numero_Ticket_Aparcado.ToString
            RowLabel18.Text = _ticketReader2.Cabecera.Nota_Cabecera1.TrimEnd

            ' The same stool-label sizing as the first slot, using RowLabel21's width as the full
            ' width.
            If _ticketReader2.Cabecera.Taburete > 0 Then
                RowLabel20.Text = String.Format("T {0}", _ticketReader2.Cabecera.Taburete.ToString)
                RowLabel20.Visible = True
                RowLabel23.Width = RowLabel21.Width - (RowLabel20.Width + CInt(3 * ClsAutoScale.ProporcionWidth()))
            Else
                RowLabel20.Text = ""
                RowLabel20.Visible = False
                RowLabel23.Width = RowLabel21.Width
            End If

            If _ticketReader2.HasOrderInfo() Then
                RowPanel5.Visible = True
                RowLabel6.Text = _ticketReader2.GetOrderInfoTitle()
                RowLabel5.Text = _ticketReader2.GetOrderInfoDetail()

                RowLabel4.Text = String.Format("{0}{2}{1}", _ticketReader2.GetOrderDate().ToShortDateString(), _ticketReader2.GetOrderDate().ToShortTimeString(), vbNewLine)

                ' Setting the width before the note is independent of the first slot's order,
                ' since the two steps touch different controls.
                RowPanel9.Width = RowPanel5.Left
                RowLabel18.Text = _ticketReader2.GetOrderNote()
            Else
                RowPanel5.Visible = False
                RowPanel9.Width = RowPanel4.Width
            End If

            ' The same 74/54 header choice, paired with a 186/206 detail height.
            If _ticketReader2.Cabecera.Nota_Cabecera1.Trim <> "" OrElse RowPanel5.Visible Then
                RowPanel4.Height = CInt(74 * ClsAutoScale.ProporcionHeight())
                CType(TicketDetail2, Control).Height = CInt(186 * ClsAutoScale.ProporcionHeight())
            Else
                RowPanel4.Height = CInt(54 * ClsAutoScale.ProporcionHeight())
                CType(TicketDetail2, Control).Height = CInt(206 * ClsAutoScale.ProporcionHeight())
            End If
            CType(TicketDetail2, Control).Top = CInt(RowPanel4.Height + 2 * ClsAutoScale.ProporcionHeight())
        Else
            ' Blanks slot two when row 3n+1 is missing or fails to load, for example on the last
            ' group of a table with a row count that is not a multiple of three.
            CType(_ticketReader2, zMantenimiento).Limpiar()
            RowLabel23.Text = ""
            RowLabel21.Text = ""
            RowLabel17.Text = ""
            RowLabel20.Text = ""
            RowLabel20.Visible = False
            RowLabel23.Width = RowLabel21.Width
            RowLabel18.Text = ""
            RowPanel9.Width = RowPanel4.Width
            RowPanel5.Visible = False
            RowLabel6.Text = ""
            RowLabel5.Text = ""
            RowLabel4.Text = ""
            RowPanel4.Height = CInt(54 * ClsAutoScale.ProporcionHeight())
            CType(TicketDetail2, Control).Height = CInt(206 * ClsAutoScale.ProporcionHeight())
            CType(TicketDetail2, Control).Top = CInt(RowPanel4.Height + 2 * ClsAutoScale.ProporcionHeight())
        End If

        ' The third slot uses row 3n+2 with its own reader and controls.
        rowIndex += 1
        If rowIndex < _dataTable.Rows.Count AndAlso CType(_ticketReader3, zMantenimiento).Leer("0", "0", CStr(_dataTable.Rows(rowIndex)("Numero_Referencia")), CStr(_dataTable.Rows(rowIndex)("Terminal"))) Then
            Dim clientName As String = _ticketReader3.Cabecera.Nombre_Cliente.Trim
            If _isEditing AndAlso clientName = "" Then clientName = _ticketReader3.Cabecera.Comentario_Ticket_Aparcado.Trim

            RowLabel16.Text = clientName
            RowLabel14.Text = EmployeeMaintenance.ObtenerNombreEmpleado(_ticketReader3.Cabecera.Empleado_Ultimo)
            RowLabel10.Text = _ticketReader3.Cabecera.Numero_Ticket_Aparcado.ToString
            RowLabel11.Text = _ticketReader3.Cabecera.Nota_Cabecera1.TrimEnd

            ' The same stool-label rule as the other slots, sized against RowLabel14.
            If _ticketReader3.Cabecera.Taburete > 0 Then
                RowLabel13.Text = String.Format("T {0}", _ticketReader3.Cabecera.Taburete.ToString)
                RowLabel13.Visible = True
                RowLabel16.Width = RowLabel14.Width - (RowLabel13.Width + CInt(3 * ClsAutoScale.ProporcionWidth()))
            Else
                RowLabel13.Text = ""
                RowLabel13.Visible = False
                RowLabel16.Width = RowLabel14.Width
            End If

            ' Order info here is shown in RowPanel7, with RowPanel8 narrowed to its left edge.
            If _ticketReader3.HasOrderInfo() Then
                RowPanel7.Visible = True
                RowLabel9.Text = _ticketReader3.GetOrderInfoTitle()
                RowLabel8.Text = _ticketReader3.GetOrderInfoDetail()

                RowLabel7.Text = String.Format("{0}{2}{1}", _ticketReader3.GetOrderDate().ToShortDateString(), _ticketReader3.GetOrderDate().ToShortTimeString(), vbNewLine)
                RowPanel8.Width = RowPanel7.Left
                RowLabel11.Text = _ticketReader3.GetOrderNote()
            Else
                RowPanel7.Visible = False
                RowPanel8.Width = RowPanel6.Width
            End If

            ' The height choice is made after the order panel's visibility is set above, because
            ' that visibility is part of the test.
            If _ticketReader3.Cabecera.Nota_Cabecera1.Trim <> "" OrElse RowPanel7.Visible Then
                RowPanel6.Height = CInt(74 * ClsAutoScale.ProporcionHeight())
                CType(TicketDetail3, Control).Height = CInt(186 * ClsAutoScale.ProporcionHeight())
            Else
                RowPanel6.Height = CInt(54 * ClsAutoScale.ProporcionHeight())
                CType(TicketDetail3, Control).Height = CInt(206 * ClsAutoScale.ProporcionHeight())
            End If
            CType(TicketDetail3, Control).Top = CInt(RowPanel6.Height + 2 * ClsAutoScale.ProporcionHeight())
        Else
            ' Clears the third reader and resets its slot to the compact header and full-width
            ' panel.
            CType(_ticketReader3, zMantenimiento).Limpiar()
            RowLabel16.Text = ""
            RowLabel14.Text = ""
            RowLabel10.Text = ""
            RowLabel13.Text = ""
            RowLabel13.Visible = False
            RowLabel16.Width = RowLabel14.Width
            RowLabel11.Text = ""
            RowPanel8.Width = RowPanel6.Width
            RowPanel7.Visible = False
            RowLabel9.Text = ""
            RowLabel8.Text = ""
            RowLabel7.Text = ""
            RowPanel6.Height = CInt(54 * ClsAutoScale.ProporcionHeight())
            CType(TicketDetail3, Control).Height = CInt(206 * ClsAutoScale.ProporcionHeight())
            CType(TicketDetail3, Control).Top = CInt(RowPanel6.Height + 2 * ClsAutoScale.ProporcionHeight())
        End If
    End Sub

End Class
