''' <summary>
''' The back office's main menu: each button opens its screen as a dialog over the menu.
''' </summary>
Public Class MainMenuForm

    ''' <summary>
    ''' Every button handler here works the same way: each click builds a new form, shows it modally
    ''' with the menu as owner, and the Using block disposes it once ShowDialog returns. Nothing
    ''' from one opening carries over to the next.
    ''' </summary>
    Private Sub TransportAgenciesButton_Click(sender As Object, e As EventArgs) Handles TransportAgenciesButton.Click
        Using frm As New AgenciasTransporteForm
            ' ShowDialog blocks this handler until the dialog closes, and the owner menu takes no
            ' input meanwhile, so the menu cannot open a second screen on top.
            frm.ShowDialog(Me)
        End Using
    End Sub

    Private Sub CustomersButton_Click(sender As Object, e As EventArgs) Handles CustomersButton.Click
        Using frm As New CustomerEditForm2
            frm.ShowDialog(Me)
        End Using
    End Sub

    Private Sub ZonesButton_Click(sender As Object, e As EventArgs) Handles ZonesButton.Click
        ' Zones, remittance types, customer types, article types, brands and commercial customers
        ' all open forms from the FormsBasicos namespace. The other buttons use classes referenced
        ' without a prefix.
        Using frm As New FormsBasicos.FormZonas
            frm.ShowDialog(Me)
        End Using
    End Sub

    Private Sub RepresentativesButton_Click(sender As Object, e As EventArgs) Handles RepresentativesButton.Click
        Using frm As New RepresentativeEditForm
            frm.ShowDialog(Me)
        End Using
    End Sub

    Private Sub RemittanceTypesButton_Click(sender As Object, e As EventArgs) Handles RemittanceTypesButton.Click
        Using frm As New FormsBasicos.RemittanceConfigForm
            frm.ShowDialog(Me)
        End Using
    End Sub

    Private Sub CustomerTypesButton_Click(sender As Object, e As EventArgs) Handles CustomerTypesButton.Click
        Using frm As New FormsBasicos.TiposClientesForm
            frm.ShowDialog(Me)
        End Using
    End Sub

    Private Sub OrdersButton_Click(sender As Object, e As EventArgs) Handles OrdersButton.Click
        ' Orders, delivery notes and invoices each open a separate class (DeliveryNoteForm3,
        ' DeliveryNoteForm and DeliveryNoteForm2), so a change to one of these handlers leaves the
        ' other two screens untouched.
        Using frm As New DeliveryNoteForm3
            frm.ShowDialog(Me)
        End Using
    End Sub

    Private Sub RatesButton_Click(sender As Object, e As EventArgs) Handles RatesButton.Click
        Using frm As New TariffForm
            frm.ShowDialog(Me)
        End Using
    End Sub

    Private Sub ArticleTypesButton_Click(sender As Object, e As EventArgs) Handles ArticleTypesButton.Click
        Using frm As New FormsBasicos.ArticleTypesForm
            frm.ShowDialog(Me)
        End Using
    End Sub

    Private Sub BrandsButton_Click(sender As Object, e As EventArgs) Handles BrandsButton.Click
        Using frm As New FormsBasicos.MarcasForm
            frm.ShowDialog(Me)
        End Using
    End Sub

    Private Sub DeliveryNotesButton_Click(sender As Object, e As EventArgs) Handles DeliveryNotesButton.Click
        Using frm As New DeliveryNoteForm
            frm.ShowDialog(Me)
        End Using
    End Sub

    Private Sub QuotesButton_Click(sender As Object, e As EventArgs) Handles QuotesButton.Click
        ' Quotes open BudgetForm, not one of the DeliveryNoteForm classes.
        Using frm As New BudgetForm
            frm.ShowDialog(Me)
        End Using
    End Sub

    Private Sub InvoicesButton_Click(sender As Object, e As EventArgs) Handles InvoicesButton.Click
        Using frm As New DeliveryNoteForm2
            frm.ShowDialog(Me)
        End Using
    End Sub

    Private Sub InvoicingByDateButton_Click(sender As Object, e As EventArgs) Handles InvoicingByDateButton.Click
        ' Invoicing by date and invoicing by selection open different forms (BillingManagementForm
        ' and DeliveryNoteInvoicingForm).
        Using frm As New BillingManagementForm
            frm.ShowDialog(Me)
        End Using
    End Sub

    Private Sub InvoicingBySelectionButton_Click(sender As Object, e As EventArgs) Handles InvoicingBySelectionButton.Click
        Using frm As New DeliveryNoteInvoicingForm
            frm.ShowDialog(Me)
        End Using
    End Sub

    Private Sub PaymentMethodsButton_Click(sender As Object, e As EventArgs) Handles PaymentMethodsButton.Click
        Using frm As New MedioDeCobrosForm
            frm.ShowDialog(Me)
        End Using
    End Sub

    Private Sub RemittancesButton_Click(sender As Object, e As EventArgs) Handles RemittancesButton.Click
        ' Remittances open SepaBatchForm, while remittance types open
        ' FormsBasicos.RemittanceConfigForm. These are two distinct screens behind two buttons.
        Using frm As New SepaBatchForm
            frm.ShowDialog(Me)
        End Using
    End Sub

    Private Sub CollectionsButton_Click(sender As Object, e As EventArgs) Handles CollectionsButton.Click
        Using frm As New CollectionsManagementForm
            frm.ShowDialog(Me)
        End Using
    End Sub

    Private Sub CccButton_Click(sender As Object, e As EventArgs) Handles CccButton.Click
        ' Like the other handlers, this one passes no data to the form and reads nothing back, and
        ' the DialogResult from ShowDialog is ignored.
        Using frm As New CustomerAccountForm
            frm.ShowDialog(Me)
        End Using
    End Sub

    Private Sub ScheduledOrdersButton_Click(sender As Object, e As EventArgs) Handles ScheduledOrdersButton.Click
        Using frm As New PedidosProgramadosForm
            frm.ShowDialog(Me)
        End Using
    End Sub

    Private Sub CommercialCustomersButton_Click(sender As Object, e As EventArgs) Handles CommercialCustomersButton.Click
        Using frm As New FormsBasicos.TradeAccountForm
            frm.ShowDialog(Me)
        End Using
    End Sub

    Private Sub ExitButton_Click(sender As Object, e As EventArgs) Handles ExitButton.Click
        ' This button can only be clicked when no dialog is open over the menu, because any open
        ' dialog blocks the menu's input. Close therefore never runs while one of these screens is
        ' still showing.
        Me.Close()
    End Sub

End Class
