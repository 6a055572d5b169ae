' Form that keeps a zClsFoco instance and the MailDestinatario string, both private.
Partial Public Class MailRecipientsForm

    Private Foco As CapaUtil.zClsFoco
    Private MailDestinatario As String

End Class
