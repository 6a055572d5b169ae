''' <summary>
''' Lists every payment method as a web link Tender, or returns ErrorDatos with the adapter's text
''' when the read fails.
''' </summary>
Public Class ReceiptTemplate

    Private _session As SessionContext

    ''' <summary>
    ''' Every payment method (FormasDePago) as a tender (code, description, special kind Tipo_FP):
    ''' ErrorDatos when the read fails.
    ''' </summary>
    Public Function ObtenerFormasPago() As TenderListCommand
        Dim tabla As New DataTable
        Dim ta As New CapaUtil.zTableAdapter
        ' With error dialogs turned off, the adapter only records the error, and ErrorCodigo is
        ' checked right after the read.
        ta.MostrarMensajesError = False
        ta.Fill(tabla, "Codigo, Descripcion, Tipo_FP", "FormasDePago", "", "Codigo")
        If ta.ErrorCodigo <> 0 Then Return New TenderListCommand(TenderListCommand.TenderListKind.ErrorDatos, ta.ErrorDescripcion)
        Dim formas As New List(Of BrabeRo.WebLink_Comandos_InOut.Tender)
        For Each fila As DataRow In tabla.Rows
            ' A null description becomes empty and a null Tipo_FP becomes type 0, so incomplete
            ' rows still give a tender.
            formas.Add(New BrabeRo.WebLink_Comandos_InOut.Tender With {
                .Id = CInt(fila("Codigo")),
                .Name = If(fila.IsNull("Descripcion"), "", CStr(fila("Descripcion"))),
                .Type = If(fila.IsNull("Tipo_FP"), 0, CInt(fila("Tipo_FP")))})
        Next
        Return New TenderListCommand(formas)
    End Function

End Class
